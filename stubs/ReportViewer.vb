' Plain stand-in for Microsoft's report viewer (Microsoft.Reporting.WinForms), a report renderer
' that is not served for this platform. No report definition (.rdlc) is read: RefreshReport shows
' the report's name, each parameter's value and the rows of each data source in a read-only grid.
' Only the members that TEXTBOOK calls are here.
Imports System.Collections.ObjectModel
Imports System.Windows.Forms

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ReportParameter
        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        Public Property Value As String
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        ' A DataTable, or a BindingSource over one.
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        ' The parameters set so far, by name; a later value for a name replaces the earlier one.
        Friend ReadOnly Property Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters({parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each parameter In parameters
                Me.Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
                Me.Parameters.Add(parameter)
            Next
        End Sub
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport()
        Public ReadOnly Property ServerReport As New ServerReport()

        Public Sub Reset()
            _LocalReport = New LocalReport()
            Controls.Clear()
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            Dim lines As New List(Of String) From {If(LocalReport.ReportPath, LocalReport.ReportEmbeddedResource)}
            lines.AddRange(LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value))
            For Each source In LocalReport.DataSources
                Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = source.Value}
                Controls.Add(grid)
            Next
            Controls.Add(New Label With {.Dock = DockStyle.Top, .AutoSize = True, .Text = String.Join(Environment.NewLine, lines)})
        End Sub
    End Class

End Namespace
