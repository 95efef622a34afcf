' Wraps the embedded report Shipping_H.rpt as a typed ReportClass. ResourceName and
' FullResourceName tell ReportClass which embedded .rpt to load, and their setters ignore
' assignments. The Section1 to Section5 accessors and Parameter_time reach into the loaded
' definition by position. Renumbering sections or parameters in the .rpt therefore silently shifts
' what each accessor returns.
Imports ออกแบบหน
Imports System.ComponentModel
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Namespace Global.ออกแบบหน้าจอV2
Public Class Shipping_H
    Inherits ReportClass

    Public Sub New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            ' This is the bare file name. FullResourceName below adds the namespace prefix, and
            ' both must name the same .rpt.
            Return "Shipping_H.rpt"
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
            ' This is the namespace-qualified name of the embedded report resource. If it no
            ' longer matches the resource, the report definition cannot be found.
            Return "ออกแบบหน้าจอV2.Shipping_H.rpt"
        End Get
        Set
            '   Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The attributes keep these accessors out of the property grid and out of designer-generated
    ''' code. Each reads the definition live by index, so SectionN is index N-1. A report with fewer
    ''' sections throws when that accessor is read.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_time() As CrystalDecisions.Shared.IParameterField
        Get
            ' Picks the first parameter field by position, not by the name "time". It therefore
            ' depends on the parameter order stored in the report.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
End Namespace
