Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class Reportlearner
    ''' <summary>
    ''' The textbooks each class holds: every learner record, grouped by grade and class.
    ''' </summary>
    Private Function GetLatestData() As DataTable
        Dim dataTable As New DataTable()
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")
        ' Sorting by GRADE and then CLASSNAME hands the rows to the report already in grade and
        ' class order.
        Dim query As String = "SELECT * FROM Table2 ORDER BY GRADE ASC, CLASSNAME ASC"

        ' No Open call is needed because Fill opens the closed connection and closes it again. A
        ' failure such as a missing file is not caught here and passes out of the Load handler.
        Using connection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath)
            Using adapter As New OleDbDataAdapter(query, connection)
                adapter.Fill(dataTable)
            End Using
        End Using

        Return dataTable
    End Function

    Private Sub Reportlearner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The source name "DataSet1" has to match the dataset name in the report definition.
        ' Clearing first keeps a second load from adding a duplicate source.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", GetLatestData()))
        ' The school name is read the same way as on the other learner reports.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter("SchoolName", Form11.GetSchoolName()))
        ReportViewer1.RefreshReport()

        ' The form takes 80 percent of the primary screen's working area. For example, a 1920 by
        ' 1025 working area gives 1536 by 820.
        Me.Width = CInt(Screen.PrimaryScreen.WorkingArea.Width * 0.8)
        Me.Height = CInt(Screen.PrimaryScreen.WorkingArea.Height * 0.8)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form10.Show()
        Me.Close()
    End Sub
End Class
