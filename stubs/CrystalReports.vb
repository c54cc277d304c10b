' Stand-in for Crystal Reports (not served here; a report renderer): the report types that
' studentResume uses, and a viewer that shows the report's data as plain text rows.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Friend DataSource As DataSet

        Public ReadOnly Property ReportDefinition As New ReportDefinition

        Public Sub SetDataSource(dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits TextBox

        Private source As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                Dim lines As New List(Of String)
                ' Only a ReportDocument given a dataset through SetDataSource shows anything here.
                ' Any other source, such as a report file path, which the real viewer would load
                ' and render, leaves the box empty.
                Dim data = TryCast(value, ReportDocument)?.DataSource
                If data IsNot Nothing Then
                    For Each table As DataTable In data.Tables
                        For Each row As DataRow In table.Rows
                            For Each column As DataColumn In table.Columns
                                lines.Add(column.ColumnName & ": " & row(column).ToString())
                            Next
                            lines.Add("")
                        Next
                    Next
                End If
                Text = String.Join(Environment.NewLine, lines)
            End Set
        End Property
    End Class

End Namespace
