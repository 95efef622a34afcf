Imports ออกแบบหน
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' Report class that loads the embedded sell_H.rpt resource; its name, generator flag and
''' resource path are fixed, and their setters discard any assigned value.
''' </summary>
Public Class sell_H
    Inherits ReportClass

    Public Sub New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "sell_H.rpt"
        End Get
        Set
            '   Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            '   Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "ออกแบบหน้าจอV2.sell_H.rpt"
        End Get
        Set
            '   Do nothing
        End Set
    End Property

End Class
End Namespace
