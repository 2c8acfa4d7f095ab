' Loads every row of Table2 from an Access database in the common application data folder and
' shows it in a local RDLC report. On load, the form fetches the rows, points the viewer at
' Report11.rdlc beside the executable and binds the table as "DataSet1". It sets the SchoolName
' parameter from the first row of Table2 in a second file, handboek.mdb, refreshes the viewer,
' then sizes the window. The Back menu returns to Form10 and closes this form.
Imports System.IO
Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class Form11
    ''' <summary>
    ''' Fill opens and closes the connection itself, so no explicit Open is needed. A database error
    ''' is not caught here and reaches the Load handler.
    ''' </summary>
    Private Function GetLatestData() As DataTable
        Dim dataTable As New DataTable()
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")
        Dim query As String = "SELECT * FROM Table2"

        Using connection As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath)
            Using adapter As New OleDbDataAdapter(query, connection)
                adapter.Fill(dataTable)
            End Using
        End Using

        Return dataTable
    End Function
    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. An empty Table2 gives Nothing and a
    ''' DBNull gives an empty string, so the result is "" in both cases. Errors are shown in a
    ''' message box and also return "", so the report still renders.
    ''' </summary>
    Public Function GetSchoolName() As String
        Dim schoolName As String = ""
        Try
            ' Determine the path to the database dynamically from ProgramData folder
            Dim databasePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & databasePath

            Using connection As New OleDbConnection(connectionString)
                connection.Open()
                Dim query As String = "SELECT TOP 1 SchoolName FROM Table2"
                Dim command As New OleDbCommand(query, connection)
                Dim result As Object = command.ExecuteScalar()
                If result IsNot Nothing Then
                    schoolName = result.ToString()
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return schoolName
    End Function
    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Get the latest data
        Dim latestData As DataTable = GetLatestData()

        ' Set the report path and data source
        ReportViewer1.Reset()
        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ReportViewer1.LocalReport.ReportPath = Path.Combine(Application.StartupPath, "Report11.rdlc")

        ' Add the DataTable as a data source
        ReportViewer1.LocalReport.DataSources.Clear()
        ' The name passed here has to match the dataset name used inside Report11.rdlc, or the
        ' report finds no data.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", latestData))
        Dim schoolName As String = GetSchoolName()
        Dim schoolNameParam As New Microsoft.Reporting.WinForms.ReportParameter("SchoolName", schoolName)
        ReportViewer1.LocalReport.SetParameters(schoolNameParam)
        ' Refresh the report viewer to show the report
        ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()

        ' For example, a 1920x1040 working area gives a 1536x832 window, because CInt rounds 0.8
        ' times each side to the nearest integer.
        Dim maxSize As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Width = CInt(maxSize.Width * 0.8) ' 80% of screen width
        Me.Height = CInt(maxSize.Height * 0.8) ' 80% of screen height

        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form10.Show()
        Me.Close()
    End Sub
End Class
