' Looks up the rows of Table2 whose Cemis column equals a number typed by the user and shows them
' in the form's report viewer. The click handler validates the input and queries through
' GetDataForReport. If no rows match, it stops with a message. Otherwise it binds the rows as
' "DataSet1", sets the CemisNumber parameter and then the SchoolName parameter, which is read from
' handboek.mdb, and refreshes the viewer. The Home and Back buttons show Form10 and hide this form
' rather than closing it.
Imports System.IO
Imports System.Data.OleDb

Public Class Form12

    Private Sub btnGenerateReport_Click(sender As Object, e As EventArgs) Handles btnGenerateReport.Click
        ' Trimming makes whitespace-only input empty, so the next check rejects it, and " 123 " is
        ' looked up as "123".
        Dim cemisNumber As String = txtCemisNumber.Text.Trim()

        If String.IsNullOrEmpty(cemisNumber) Then
            MessageBox.Show("Please enter a valid Cemis number.")
            Return
        End If

        ' Fetch data from the database
        Dim dataTable As DataTable = GetDataForReport(cemisNumber)

        ' GetDataForReport always returns a table, so an empty result shows up as zero rows rather
        ' than Nothing.
        If dataTable.Rows.Count = 0 Then
            MessageBox.Show("No data found for the specified Cemis number.")
            Return
        End If

        ' Set report parameters
        Dim paramCemisNumber As New Microsoft.Reporting.WinForms.ReportParameter("CemisNumber", cemisNumber)

        ' Set up the data sources and parameters
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dataTable))
        ' Each SetParameters call updates only the parameters it is given, so CemisNumber keeps
        ' its value when SchoolName is set below.
        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {paramCemisNumber})

        ' Set the SchoolName parameter
        Dim schoolName As String = GetSchoolName()
        Dim schoolNameParam As New Microsoft.Reporting.WinForms.ReportParameter("SchoolName", schoolName)
        ReportViewer1.LocalReport.SetParameters(schoolNameParam)
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' The connection string names hboek.mdb, while GetSchoolName reads handboek.mdb. The two
    ''' values come from different files.
    ''' </summary>
    Private Function GetDataForReport(cemisNumber As String) As DataTable
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")
        Dim connectionString As String = String.Format("Provider=Microsoft.ACE.OLEDB.12.0;Data Source={0};Persist Security Info=False;", dbPath)
        Dim dataTable As New DataTable()

        ' OLE DB binds parameters by position, not by name, so the single placeholder takes the
        ' single value added below.
        Dim query As String = "SELECT * FROM Table2 WHERE Cemis = @CemisNumber"

        Using connection As New OleDbConnection(connectionString)
            Using command As New OleDbCommand(query, connection)
                ' The number is sent as a parameter value rather than joined into the SQL text, so
                ' quotes in the input do not alter the query.
                command.Parameters.AddWithValue("@CemisNumber", cemisNumber)

                connection.Open()
                Using reader As OleDbDataReader = command.ExecuteReader()
                    ' Load builds the table's columns from the reader's schema and copies every
                    ' matching row.
                    dataTable.Load(reader)
                End Using
                connection.Close()
            End Using
        End Using

        Return dataTable
    End Function
    Private Sub btnGenerateReport_MouseEnter(sender As Object, e As EventArgs) Handles btnGenerateReport.MouseEnter
        ' Highlights the button while the pointer is over it. MouseLeave restores the standard
        ' control colour.
        btnGenerateReport.BackColor = Color.Yellow
    End Sub

    Private Sub btnGenerateReport_MouseLeave(sender As Object, e As EventArgs) Handles btnGenerateReport.MouseLeave
        btnGenerateReport.BackColor = SystemColors.Control ' Default button color
    End Sub

    Private Sub btnhome_Click(sender As Object, e As EventArgs) Handles btnhome.Click
        Form10.Show()
        ' Hide keeps this instance, with its typed number and rendered report, alive while Form10
        ' is shown.
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Any failure shows the message and returns "", so the click handler still sets SchoolName, to
    ''' an empty value.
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
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal ' Ensure the form can be resized
        ' Each side becomes 80% of the primary screen's working area, rounded by CInt. A working
        ' area of 1280x720 gives 1024x576.
        Me.Width = CInt(Screen.PrimaryScreen.WorkingArea.Width * 0.8)
        Me.Height = CInt(Screen.PrimaryScreen.WorkingArea.Height * 0.8)

        ' Center the form on the screen
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub
    ''' <summary>
    ''' This does the same as the Home button: it keeps the instance alive and returns to Form10.
    ''' </summary>
    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form10.Show()
        Me.Hide()
    End Sub
End Class
