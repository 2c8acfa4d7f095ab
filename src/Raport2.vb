' Loads every row of Table1 from the Access database under the common application data folder and
' shows them in a local RDLC report. The first SchoolName from Table2 is passed as the report's
' SchoolName parameter. On load the form sets the report file and parameter, binds the table,
' refreshes, then sizes itself to 80% of the primary screen's working area. Menu items either exit
' after confirmation or close this form and show Form2.
Imports System.IO
Imports System.Data.OleDb
Public Class Raport2
    Private Function GetLatestData() As DataTable
        Dim dataTable As New DataTable()
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\handboek.mdb")
        Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath
        Dim query As String = "SELECT * FROM Table1"

        Using connection As New OleDbConnection(connectionString)
            Using adapter As New OleDbDataAdapter(query, connection)
                ' Fill opens and closes the connection itself; with no rows the report still
                ' renders, just without data.
                adapter.Fill(dataTable)
            End Using
        End Using

        Return dataTable
    End Function
    Private Sub Raport2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dataTable As DataTable = GetLatestData()
        ReportViewer1.Reset()
        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ReportViewer1.LocalReport.ReportPath = Path.Combine(Application.StartupPath, "Report2.rdlc")
        Dim schoolName As String = GetSchoolName()
        Dim reportParam As New Microsoft.Reporting.WinForms.ReportParameter("SchoolName", schoolName)
        ' The report path must be set first, because parameters are matched against the definition
        ' loaded from it.
        ReportViewer1.LocalReport.SetParameters(reportParam)
        ReportViewer1.RefreshReport()
        ReportViewer1.LocalReport.DataSources.Clear()
        ' The name DataSet1 must match the dataset name declared in Report2.rdlc, or the report
        ' cannot find its data.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dataTable))
        ReportViewer1.RefreshReport()
        Dim screenBounds As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' For example, a 1920 by 1040 working area gives a 1536 by 832 form.
        Me.Width = CInt(screenBounds.Width * 0.8)
        Me.Height = CInt(screenBounds.Height * 0.8)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Public Function GetSchoolName() As String
        Dim schoolName As String = ""
        Try
            Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath

            Using connection As New OleDbConnection(connectionString)
                connection.Open()
                Dim query As String = "SELECT TOP 1 SchoolName FROM Table2"
                Dim command As New OleDbCommand(query, connection)
                Dim result As Object = command.ExecuteScalar()
                ' ExecuteScalar returns Nothing when Table2 has no rows, so the empty name is
                ' kept.
                If result IsNot Nothing Then
                    schoolName = result.ToString()
                End If
            End Using
        Catch ex As Exception
            ' After an error the empty name is still returned, so the report opens without a
            ' school name.
            MessageBox.Show(ex.Message)
        End Try

        Return schoolName
    End Function
    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        ' Closing disposes this form, so the next opening loads the rows and school name again.
        Me.Close()
        Form2.Show()
    End Sub
End Class
