' Builds a filtered textbook report from an Access database and shows it in a ReportViewer. The
' phase, grade and class combo boxes supply the filters. Changing the phase rebuilds the grade and
' class lists, and every selection change re-checks whether the generate button may be enabled.
' Clicking generate reads the trimmed combo text and fetches matching Table1 rows through
' GetFilteredData. It then takes one school name from Table2 and hands the rows and filter values
' to the local report. Each query opens its own connection to the same handboek.mdb under the
' common application data folder.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class Form7
    ''' <summary>
    ''' Returns the SchoolName of the first row Table2 yields. If the table is empty, ExecuteScalar
    ''' returns Nothing and the result stays an empty string. If anything fails, the message is
    ''' shown first and an empty string is returned.
    ''' </summary>
    Public Function GetSchoolName() As String
        Dim schoolName As String = ""

        Try
            ' This path is built the same way in GetFilteredData, so both must change together if
            ' the database moves.
            Dim mdbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & mdbPath

            Using conn As New OleDbConnection(connectionString)
                conn.Open()
                Dim cmd As New OleDbCommand("SELECT TOP 1 SchoolName FROM Table2", conn)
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

    ''' <summary>
    ''' The lists start with every option, and the generate button stays disabled until
    ''' ValidateSelections finds a selection in all three boxes. Sizing uses the working area, so a
    ''' 1920 by 1040 area gives a 1536 by 832 form.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Populate ComboBoxes
        cmbphase.Items.AddRange(New String() {"ALL", "GET", "FET"})
        cmbgrade.Items.AddRange(New String() {"ALL", "GRADE 08", "GRADE 09", "GRADE 10", "GRADE 11", "GRADE 12"})
        cmbclassname.Items.AddRange(New String() {"ALL", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "1", "2", "3", "4", "5"})

        ' Disable the population button by default
        btnGenerateReport.Enabled = False
        ' Set the form to 80% of the primary screen's width and height
        Me.Width = CInt(Screen.PrimaryScreen.WorkingArea.Width * 0.8)
        Me.Height = CInt(Screen.PrimaryScreen.WorkingArea.Height * 0.8)

        ' Center the form
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub
    ''' <summary>
    ''' Clearing the items drops the current selections. The SelectedIndex = 0 assignments below
    ''' then raise the grade and class handlers, so ValidateSelections also runs from there.
    ''' Choosing GET, for example, leaves grade holding ALL, GRADE 08 and GRADE 09.
    ''' </summary>
    Private Sub cmbphase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbphase.SelectedIndexChanged
        ' Clear previous items in grade and class combo boxes
        cmbgrade.Items.Clear()
        cmbclassname.Items.Clear()
        ' If "ALL" is selected in phase, populate both grade and class with only "ALL"
        If cmbphase.Text.ToUpper() = "ALL" Then
            cmbgrade.Items.Add("ALL")
            cmbclassname.Items.Add("ALL")
            cmbgrade.SelectedIndex = 0
            cmbclassname.SelectedIndex = 0
        Else
            ' Add "ALL" for grade first
            cmbgrade.Items.Add("ALL")

            ' Populate based on selected phase
            Select Case cmbphase.Text.Trim.ToUpperInvariant
                ' The phase text is trimmed and upper-cased first, so a typed " get" still lands
                ' here.
                Case "GET"
                    cmbgrade.Items.AddRange(New String() {"GRADE 08", "GRADE 09"})
                Case "FET"
                    cmbgrade.Items.AddRange(New String() {"GRADE 10", "GRADE 11", "GRADE 12 "})
            End Select

            ' Populate ComboBox2 (Classname) with all options
            cmbclassname.Items.AddRange(New String() {"ALL", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "1", "2", "3", "4", "5"})
        End If

        ' Reset selection
        cmbgrade.SelectedIndex = 0 ' Select "ALL" in the grade combo box
        cmbclassname.SelectedIndex = 0 ' Select "ALL" in the class combo box

        ' Revalidate selections
        ValidateSelections()
    End Sub

    ''' <summary>
    ''' Grade and class changes only re-evaluate the button; they do not narrow each other's lists.
    ''' </summary>
    Private Sub cmbgrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbgrade.SelectedIndexChanged
        ValidateSelections()
    End Sub

    Private Sub cmbclass_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbclassname.SelectedIndexChanged
        ValidateSelections()
    End Sub
    ''' <summary>
    ''' Filters come from each box's Text rather than its selected item, and the same trimmed
    ''' strings feed both the query and the report parameters.
    ''' </summary>
    Private Sub btnGenerateReport_Click(sender As Object, e As EventArgs) Handles btnGenerateReport.Click
        Dim selectedPhase As String = cmbphase.Text.Trim()
        Dim selectedGrade As String = cmbgrade.Text.Trim()
        Dim selectedClassname As String = cmbclassname.Text.Trim()

        ' ========== Fetch data ==========
        Dim textbooks As DataTable
        Try
            textbooks = GetFilteredData(selectedPhase, selectedGrade, selectedClassname)
        Catch ex As Exception
            ' The null-conditional leaves the second line blank when there is no inner exception.
            MessageBox.Show(ex.Message & vbCrLf & ex.InnerException?.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        ' ========== Check for data ==========
        If textbooks.Rows.Count = 0 Then
            MessageBox.Show("No data found for the selected filters.", "No Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' An empty name from a failed lookup is still passed to the report as SchoolName.
        Dim schoolName As String = GetSchoolName()

        ' ========== Setup report ==========
        ReportViewer1.Reset()
        ReportViewer1.LocalReport.ReportPath = "Report6.rdlc"

        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", textbooks))

        ' Pass multiple parameters
        Dim parameters As New List(Of ReportParameter) From {
        New ReportParameter("PHASE", selectedPhase),
        New ReportParameter("GRADE", selectedGrade),
        New ReportParameter("CLASSNAME", selectedClassname),
            New ReportParameter("SchoolName", schoolName)
    }
        ReportViewer1.LocalReport.SetParameters(parameters)
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Starting from WHERE 1=1 lets each filter append an AND clause, with ALL skipping its filter.
    ''' For PHASE "FET", GRADE "ALL" and CLASSNAME "b", the query gets UCASE(PHASE) = ? and
    ''' UCASE(CLASSNAME) = ? with values "FET" and "B". Both sides are upper-cased, so matching
    ''' ignores case.
    ''' </summary>
    Private Function GetFilteredData(PHASE As String, GRADE As String, CLASSNAME As String) As DataTable
        Dim textbooks As New DataTable()
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
        Dim connStr As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath}"

        Dim query As String = "SELECT * FROM Table1 WHERE 1=1"
        Dim parameters As New List(Of Object)

        If PHASE.ToUpper() <> "ALL" Then
            query &= " AND UCASE(PHASE) = ?"
            parameters.Add(PHASE.ToUpper())
        End If

        If GRADE.ToUpper() <> "ALL" Then
            query &= " AND UCASE(GRADE) = ?"
            parameters.Add(GRADE.ToUpper())
        End If

        If CLASSNAME.ToUpper() <> "ALL" Then
            query &= " AND UCASE(CLASSNAME) = ?"
            parameters.Add(CLASSNAME.ToUpper())
        End If

        ' Add ORDER BY clause to sort results by GRADE and CLASSNAME
        query &= " ORDER BY GRADE ASC, CLASSNAME ASC"

        Try
            Using conn As New OleDbConnection(connStr)
                Using cmd As New OleDbCommand(query, conn)
                    ' OleDb binds ? placeholders by position, so values must be added in the same
                    ' order the clauses were appended. The "?" name plays no part in the matching.
                    For Each param In parameters
                        cmd.Parameters.AddWithValue("?", param)
                    Next
                    Using adapter As New OleDbDataAdapter(cmd)
                        adapter.Fill(textbooks)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any failure reaches the caller as this message, with the original exception kept as
            ' InnerException.
            Throw New ApplicationException("Error fetching filtered data.", ex)
        End Try

        Return textbooks
    End Function

    ''' <summary>
    ''' A box whose text was typed without picking a list item keeps index -1, which keeps the
    ''' button disabled.
    ''' </summary>
    Private Sub ValidateSelections()
        ' Re-enable the population button if valid selections are present
        btnGenerateReport.Enabled = cmbphase.SelectedIndex <> -1 AndAlso cmbgrade.SelectedIndex <> -1 AndAlso cmbclassname.SelectedIndex <> -1
    End Sub
    ' When EXIT menu item is clicked
    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            ' Application.Exit closes every open form, not just this one.
            Application.Exit()
        End If
    End Sub
    ' When BACK menu item is clicked (for going back to the MDI form)
    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        ' Form2 is reached through its default instance, so the same Form2 object is shown again.
        Form2.Show() ' Show the MDI form
        Me.Close() ' Close the child form
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Only the displayed text changes here; the item lists are left as they are.
        cmbphase.Text = " SELECT PHASE "
        cmbgrade.Text = " SELECT GRADE "
        cmbclassname.Text = " SELECT CLASSNAME "
    End Sub
End Class
