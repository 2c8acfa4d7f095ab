' Shows a local report of the Table2 rows from hboek.mdb, with a school name from a second file,
' handboek.mdb, passed in as a report parameter. Both files are read from the HSTB folder under
' the common application data folder. On load, the form fills the data, binds it, sets the
' parameter and refreshes the viewer. The back menu item reopens Form10.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms
Public Class cemis

    Public Property HboekDataSet As Object
    ''' <summary>
    ''' Returns the first SchoolName in handboek.mdb's Table2. It returns an empty string when there
    ''' is no row, when the value is null, or when any error occurs, and an error is also shown in a
    ''' message box.
    ''' </summary>
    Public Function GetSchoolName() As String
        Dim schoolName As String = ""
        Try
            Dim dbPath As String = Path.Combine(
                        Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
                        "HSTB", "handboek.mdb"
                    )
            Dim connStr As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath

            Using conn As New OleDb.OleDbConnection(connStr)
                conn.Open()
                Dim cmd As New OleDb.OleDbCommand("SELECT TOP 1 SchoolName FROM Table2", conn)
                Dim result As Object = cmd.ExecuteScalar()
                If result IsNot Nothing Then
                    schoolName = result.ToString()
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return schoolName
    End Function

    Private Sub cemis_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim dbPath As String = Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
            "HSTB", "hboek.mdb"
        )
            ' Only hboek.mdb is checked here, so a missing handboek.mdb shows up later as
            ' GetSchoolName's error box.
            If Not File.Exists(dbPath) Then
                MessageBox.Show("❌ Database not found at: " & dbPath, "File Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim connStr As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath};Persist Security Info=False;"

            ' ✅ Load data into DataTable
            Dim adp As New hboekDataSetTableAdapters.Table2TableAdapter()
            ' Points the adapter at the file checked above before Fill opens it.
            adp.Connection = New OleDbConnection(connStr)
            Dim ds As New hboekDataSet()
            adp.Fill(ds.Table2)

            ' ✅ Bind DataTable directly
            Dim rds As New ReportDataSource("DataSet1", ds.Tables("Table2"))
            ' Clearing first leaves exactly one source, and the name DataSet1 must match the
            ' dataset name in the report definition.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)


            ' ✅ Get school name from DB
            Dim schoolName As String = GetSchoolName()

            ' ✅ Pass schoolName as report parameter SchoolName
            Dim schoolNameParam As New ReportParameter("SchoolName", schoolName)
            ' If the report declares no SchoolName parameter, this throws and the Catch below
            ' reports it.
            ReportViewer1.LocalReport.SetParameters(schoolNameParam)

            ' ✅ Refresh report
            ReportViewer1.RefreshReport()
            ReportViewer1.RefreshReport()


        Catch ex As Exception
            MessageBox.Show("❌ Error loading report: " & ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Hides the form rather than closing it, so the bound report is kept and Load does not run
    ''' again when this form is shown.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Form10.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The form is closed, so Load runs again and reads the rows anew when it is shown later.
    ''' </summary>
    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click

        Form10.Show()
        Me.Close()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
