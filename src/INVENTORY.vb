' Shows an inventory report for a chosen cycle year in a ReportViewer, using an RDLC definition
' embedded in the assembly. On Generate, it reads rows from Table1 of an Access database in the
' common application data folder, filtered by cycle and sorted by grade then class name. It also
' reads a school name from Table2, and these become the report's data source and parameters. Menu
' items return to Form2 or exit after confirmation.
Imports Microsoft.Reporting.WinForms
Imports System.Data
Imports System.Data.OleDb
Imports System.IO

Public Class INVENTORY
    ''' <summary>
    ''' Returns SchoolName from the row TOP 1 yields. If there is no row or any error occurs, it
    ''' returns an empty string, and errors show their message first.
    ''' </summary>
    Function GetSchoolName() As String
        Dim value As String = ""
        Try
            Dim dbPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath
            Using conn As New OleDbConnection(connectionString)
                conn.Open()
                Dim cmd As New OleDbCommand("SELECT TOP 1 SchoolName FROM Table2", conn)
                Dim result = cmd.ExecuteScalar()
                If result IsNot Nothing Then
                    value = result.ToString()
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return value
    End Function
    Private Sub INVENTORY_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbCycle.Items.Clear()
        ' Add years dynamically (starting year and the next 49 years)
        Dim firstYear As Integer = 2025
        ' Adds 50 year entries, from firstYear through firstYear + 49, for example 2025 through
        ' 2074; index 0 then selects the first year.
        For i As Integer = firstYear To firstYear + 49
            cmbCycle.Items.Add(i.ToString())
        Next

        ' Set default selection
        cmbCycle.SelectedIndex = 0

        ' Set dropdown list to accommodate longer strings
        cmbCycle.DropDownStyle = ComboBoxStyle.DropDownList
        cmbCycle.DropDownWidth = 120 ' Set a better width

        Dim workingArea = Screen.PrimaryScreen.WorkingArea

        ' Sizes the form to 80% of the primary screen's working area, so a 1920x1040 area gives a
        ' 1536x832 form.
        Me.Width = CInt(workingArea.Width * 0.8)
        Me.Height = CInt(workingArea.Height * 0.8)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Me.Close()
        Form2.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        ' The same trimmed text drives both the row filter and the CYCLE report parameter.
        Dim selectedCycle As String = cmbCycle.Text.Trim()
        Dim filteredData As DataTable
        Try
            filteredData = GetFilteredData(selectedCycle)
        Catch ex As Exception
            MessageBox.Show("Error loading data: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' Returning here, before ReportViewer1.Reset, leaves any previously rendered report on
        ' screen.
        If filteredData Is Nothing OrElse filteredData.Rows.Count = 0 Then
            MessageBox.Show("No data found for the selected cycle.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim schoolName As String = GetSchoolName()

        ' Reset and configure report
        ReportViewer1.Reset()
        ReportViewer1.LocalReport.ReportEmbeddedResource = "TEXTBOOK.INVENTORY.rdlc"
        ReportViewer1.LocalReport.DataSources.Clear()
        ' "DataSet1" and the parameter names SchoolName and CYCLE must match the names declared in
        ' the embedded report definition.
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", filteredData))

        ' Pass parameters to the report
        Dim schname As New ReportParameter("SchoolName", schoolName)
        Dim years As New ReportParameter("CYCLE", selectedCycle)
        Dim parameters As ReportParameter() = {years, schname}

        ' Set parameters and refresh the report
        ReportViewer1.LocalReport.SetParameters(parameters)
        ReportViewer1.RefreshReport()
    End Sub
    Private Function GetFilteredData(CYCLE As String) As DataTable
        Dim dt As New DataTable()

        Dim folderPath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
        Dim dbPath = System.IO.Path.Combine(folderPath, "HSTB", "handboek.mdb")
        Dim source As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath}"
        ' "WHERE 1=1" lets the optional cycle condition be appended with a plain " AND ..."
        ' whether or not it is used.
        Dim query As String = "SELECT * FROM Table1 WHERE 1=1"

        Using conn As New OleDb.OleDbConnection(source)
            Using cm As New OleDb.OleDbCommand()
                cm.Connection = conn

                ' Match CYCLE ignoring case ("All" in any case matches every cycle)
                If CYCLE.ToUpper() <> "ALL" Then
                    ' Upper-casing both the column and the value makes the match case-insensitive.
                    ' OleDb binds "?" placeholders by position, so the name "?" passed to
                    ' AddWithValue has no effect.
                    query += " AND UCASE(CYCLE) = ?"
                    cm.Parameters.AddWithValue("?", CYCLE.ToUpper())
                End If

                ' Add sorting to the query
                query += " ORDER BY GRADE ASC, CLASSNAME ASC"

                cm.CommandText = query

                Using da As New OleDb.OleDbDataAdapter(cm)
                    ' Fill opens the closed connection itself and closes it again afterwards.
                    da.Fill(dt)
                End Using
            End Using
        End Using

        Return dt
    End Function

End Class
