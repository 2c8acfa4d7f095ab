' Shows a local report listing every row of Table1 from an Access file in the common application
' data folder, with a school name from Table2 of the same file passed as a report parameter. On
' load, the form reads the rows, rebinds the viewer to Report1.rdlc next to the executable, sets
' the parameter and refreshes. It then sizes itself to 80% of the primary screen's working area.
' Menu items return to Form2 or exit after confirmation.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.IO
Public Class Raport1
    Private Function GetLatestData() As DataTable
        Dim dataTable As New DataTable()
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\handboek.mdb")
        Dim query As String = "SELECT * FROM Table1"
        Using conn As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath)
            Using adapter As New OleDbDataAdapter(query, conn)
                ' Fill opens and closes the connection itself, so no Open call is needed here.
                adapter.Fill(dataTable)
            End Using
        End Using
        Return dataTable
    End Function
    Private Sub Raport1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim data As DataTable = GetLatestData()

        ' Reset drops any earlier report definition, so the path, data source and parameter below
        ' are all applied again.
        ReportViewer1.Reset()
        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ReportViewer1.LocalReport.ReportPath = Path.Combine(Application.StartupPath, "Report1.rdlc")
        ReportViewer1.LocalReport.DataSources.Clear()
        ' The name "DataSet1" must match the dataset name declared inside Report1.rdlc.
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", data))

        Dim schoolName As String = GetSchoolName()
        Dim reportParam As New ReportParameter("SchoolName", schoolName)
        ReportViewer1.LocalReport.SetParameters(reportParam)

        Me.ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()

        Dim screenSize As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' A 1920x1040 working area gives 1536x832; the Double product is rounded when assigned to
        ' the Integer size.
        Me.Width = screenSize.Width * 0.8
        Me.Height = screenSize.Height * 0.8
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub
    Public Function GetSchoolName() As String
        Dim schoolName As String = ""
        Try
            Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
            Dim connectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath
            Using conn As New OleDbConnection(connectionString)
                conn.Open()
                Dim command As New OleDbCommand("SELECT TOP 1 SchoolName FROM Table2", conn)
                ' ExecuteScalar returns the first column of the first row, or Nothing when Table2
                ' is empty; a DBNull value turns into an empty string through ToString.
                Dim result = command.ExecuteScalar()
                If result IsNot Nothing Then
                    schoolName = result.ToString()
                End If
            End Using
        Catch ex As Exception
            ' After any failure the empty name is returned, so the report still renders with a
            ' blank SchoolName.
            MessageBox.Show(ex.Message)
        End Try

        Return schoolName
    End Function
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        Dim dialog As DialogResult
        dialog = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only Yes ends the application; No leaves the form open.
        If dialog = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

End Class
