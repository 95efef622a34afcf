' Stand-in for the Crystal Reports runtime (a report renderer that can't be had here): only the
' members that the program calls. No .rpt file is ever opened or rendered; the viewer shows as
' plain text which report it was handed and the parameter values that reached it.
Imports System.ComponentModel

Namespace CrystalDecisions.Shared
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

    Public Interface IParameterField
    End Interface
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New List(Of CrystalDecisions.Shared.IParameterField)
    End Class

    Public Class ReportDocument
        Inherits Component

        Private loadedName As String = ""
        Private ReadOnly parameterValues As New Dictionary(Of String, Object)

        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition

        ''' <summary>Keeps the file name at the end of the path; the file itself is not opened.</summary>
        Public Sub Load(filename As String)
            loadedName = filename.Substring(filename.LastIndexOfAny({"\"c, "/"c}) + 1)
        End Sub

        Public Sub SetParameterValue(name As String, val As Object)
            parameterValues(name) = val
        End Sub

        Protected Overridable ReadOnly Property Title As String
            Get
                Return loadedName
            End Get
        End Property

        ''' <summary>The report's name, then one line for each parameter: name = value.</summary>
        Public Function Describe() As String
            Dim lines As New List(Of String) From {Title}
            For Each parameter In parameterValues
                lines.Add(parameter.Key & " = " & Convert.ToString(parameter.Value))
            Next
            Return String.Join(Environment.NewLine, lines)
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        Protected Overrides ReadOnly Property Title As String
            Get
                Return ResourceName
            End Get
        End Property
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
    End Interface
End Namespace

Namespace CrystalDecisions.Windows.Forms
    ''' <summary>Shows the report it is handed as plain, read-only text.</summary>
    Public Class CrystalReportViewer
        Inherits TextBox

        Private source As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                Refresh()
            End Set
        End Property

        Public Overrides Sub Refresh()
            Dim report = TryCast(source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Text = If(report Is Nothing, "", report.Describe())
            MyBase.Refresh()
        End Sub
    End Class
End Namespace
