' Plays the same caching role as CachedShipping, but for the Shipping_H report. IsCacheable is
' True, ShareDBLogonInfo is False and CacheTimeOut is the library default, and no setter changes
' them. Each call to CreateReport returns a new Shipping_H instance.
Imports ออกแบบหน
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Global.ออกแบบหน้าจอV2
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedShipping_H
    Inherits Component
    Implements ICachedReport


    Public Sub New()
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            '   Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always False, so report instances do not share database logon details.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
            '   Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            '   Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As Shipping_H

        rpt = New Shipping_H
        ' Copies the component's Site across so the report shares this component's container, or
        ' has none if the component is unsited.
        rpt.Site = Site

        CreateReport = rpt
    End Function

    ''' <summary>
    ''' The key is never filled in, so the method yields Nothing whatever the request holds.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function

End Class
End Namespace
