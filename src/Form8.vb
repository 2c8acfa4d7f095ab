' Keeps a register of textbooks issued to learners in Table2 of an Access database, using a data
' grid plus a set of entry fields, and can export the list to PDF. Each database action opens its
' own short-lived OleDb connection, shows a message box on error instead of throwing, and then
' reloads the grid. Picking a phase fills the grade and subject choices. Insert writes one row per
' checked subject inside a transaction. Timer1 reloads the grid every five seconds. A search
' pauses Timer1, and searchTimer restarts it ten seconds later. The grid's column positions are
' tied to the entry fields, so Table2's column order matters.
Imports System.Data.OleDb
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class Form8
    ''' <summary>
    ''' Database file in the all-users application data folder. Only Binding_data and
    ''' btnreturnall_Click use it, through connString; the other methods rebuild the same path and
    ''' string locally.
    ''' </summary>
    Private ReadOnly dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")
    ''' <summary>
    ''' ACE OLE DB 12.0 connection string. The ACE provider must be installed on the machine for any
    ''' query in this form to open.
    ''' </summary>
    Private ReadOnly connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath};Persist Security Info=False;"
    ''' <summary>
    ''' Offered in CheckedListBox1 when the phase is exactly "IP". Each checked entry becomes one
    ''' inserted row. The shown code only reads this list and the two below it.
    ''' </summary>
    Private IPSubjects As New List(Of String) From {"Home_Language", "HL-READER", "DICTIONARY", "First_Additional_Language", "FAL-READER", "Mathematics", "N_S&T", "Social_Sciences", "LS_Creative_Arts", "LS_Physical_Education", "LS_P_S_W"}
    ''' <summary>
    ''' Offered in CheckedListBox1 when the phase is exactly "SP".
    ''' </summary>
    Private SPSubjects As New List(Of String) From {"Home_Language", "HL-READER", "First_Additional_Language", "FAL-READER", "DICTIONARY", "Mathematics", "Natural_Sciences", "Social_Science", "Technology", "E_M_S", "Life_Orientation", "Creative_Arts"}
    ''' <summary>
    ''' Offered in CheckedListBox1 when the phase is exactly "FP".
    ''' </summary>
    Private FPSubjects As New List(Of String) From {"Home_Language", "HL-READER", "First_Additional_Language", "FAL-Reader", "Mathematics", "LS_Beginning_Knowledge", "LS_Creative_Arts", "LS_Physical_Education", "LS_P_S_W"}

    ''' <summary>
    ''' Replaces the grid's source with a fresh DataTable holding every Table2 row, which also
    ''' discards any search result on screen. Insert, delete, update, reset, bulk return, CellClick
    ''' and ClearSearchResults all call it. Errors are shown rather than thrown, so callers carry
    ''' on.
    ''' </summary>
    Private Sub Binding_data()

        Try
            Using connection As New OleDbConnection(connString)
                Using command As New OleDbCommand("SELECT * FROM Table2", connection)
                    Using dataadapter As New OleDbDataAdapter(command)
                        Dim datatables As New DataTable()
                        ' The connection is opened explicitly here. Fill would also open and close
                        ' a closed connection by itself, as LoadData relies on.
                        connection.Open()
                        dataadapter.Fill(datatables)
                        DataGridView1.DataSource = datatables
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error loading data: " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Application.Exit closes every open form of the program, not only this one, once the user
    ''' answers Yes.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        If MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub


    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the designer dataset. LoadData at the end of this method then replaces the grid's
        ' source with its own table.
        Me.Table2TableAdapter.Fill(Me.HboekDataSet.Table2)

        ' Each tick calls Timer1_Tick, which skips the reload while the form is hidden or a cell
        ' is in edit mode.
        Timer1.Interval = 5000 ' 5 seconds
        Timer1.Start()

        cmbPhase.Items.Clear()
        ' FillPhaseLists gives grade and subject lists only to GET and FET. FP, IP and SP get
        ' their subjects through cmbPhase_SelectedIndexChanged, in CheckedListBox1.
        cmbPhase.Items.AddRange(New String() {"GET", "FET", "FP", "IP", "SP"})

        ' Resets the entry fields. The twelve Q fields become "0", so an immediate insert passes
        ' the 0-or-1 check.
        ClearAllFields()
        Me.WindowState = FormWindowState.Maximized
        ' Shows issue dates with the day first, then the month, then a four-digit year.
        If DataGridView1.Columns.Contains("ISSUED") Then
            DataGridView1.Columns("ISSUED").DefaultCellStyle.Format = "dd/MM/yyyy"
        End If

        If DataGridView1.Columns.Contains("RETURN") Then
            DataGridView1.Columns("RETURN").DefaultCellStyle.Format = "dd/MM/yyyy"
        End If

        LoadData()

        Dim screenBounds = Screen.PrimaryScreen.WorkingArea
        ' Sizes the form to 80% of the working area. For example, a 1920 by 1040 area gives a 1536
        ' by 832 form.
        Me.Width = screenBounds.Width * 0.8
        Me.Height = screenBounds.Height * 0.8

        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub
    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Form6.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the grade, subject and class lists whenever the phase changes. It clears all three
    ''' first, so repeated changes never pile up duplicate items.
    ''' </summary>
    Private Sub FillPhaseLists(sender As Object, e As EventArgs) Handles cmbPhase.SelectedIndexChanged
        cmbGrade.Items.Clear()
        cmbSubject.Items.Clear()
        cmbClassname.Items.Clear()

        If cmbPhase.SelectedItem IsNot Nothing Then
            ' Trimming and upper-casing let text such as " fet" still match "FET".
            Select Case cmbPhase.SelectedItem.ToString().Trim().ToUpperInvariant()

                Case "FET"
                    cmbSubject.Items.AddRange(New String() {
                        "HT-Taalhandboek", "HT-Roman", "HT-Drama", "HT-Poësie",
                        "HL-Language Textbook", "HL-Novel", "HL-Drama", "HL-Poetry",
                        "Woordeboek(Verklarend)",
                        "AET-Taal handboek", "AET-Roman", "AET-Drama", "AET-Poësie",
                        "FAL- Languge Textbook", "FAL-Novel", "FAL-dRAMA", "FAL-Poetry",
                        "Dictionary",
                        "Mathematics", "Mathematics_Literacy", "Life_Orientation",
                        "Accounting", "Agricultural_Sciences", "Dramatic_Art",
                        "Economics", "Engineering_Graphics_and_Design", "Geography",
                        "History", "Consumer_Studies", "Information_Technology",
                        "Languages", "Life_Science", "Music", "Physical_Science",
                        "Religion _Studies", "Visual_Arts", "Civil_Technology",
                        "Computer_Application_Technology", "Dance_Studies",
                        "Electrical_Technology", "Mechanical_Technology", "Tourism"
                    })
                    cmbGrade.Items.AddRange(New String() {"GRADE 10", "GRADE 11", "GRADE 12"})

                Case "GET"
                    cmbSubject.Items.AddRange(New String() {
                        "Home_Language", "First_Additional_Language", "Mathematics",
                        "Natural_Sciences", "Social_Sciences", "Technology",
                        "Economic_Management_Sciences", "Life_Orientation", "Creative_Arts"
                    })
                    cmbGrade.Items.AddRange(New String() {"GRADE 08", "GRADE 09"})

                ' FP, IP, SP and any other phase leave cmbSubject and cmbGrade empty.
                Case Else
                    cmbSubject.Items.Clear()
            End Select
        End If
        ' The class letters A to J are added for every phase, and also when no phase is selected,
        ' because this line sits outside the If.
        cmbClassname.Items.AddRange({"A", "B", "C", "D", "E", "F", "G", "H", "I", "J"})
        cmbGrade.SelectedIndex = -1
        cmbSubject.SelectedIndex = -1
        cmbClassname.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Puts every entry field back to its empty or default state. Load, New, Delete, Update, Reset
    ''' and a successful Insert call it.
    ''' </summary>
    Private Sub ClearAllFields()
        txtid.Clear()
        ' When a phase was selected, setting -1 raises SelectedIndexChanged. That runs both phase
        ' handlers, which empty the grade and subject lists and CheckedListBox1.
        cmbPhase.SelectedIndex = -1
        txtLearner.Clear()
        txtCemis.Clear()
        txtTextbook.Clear()

        cmbGrade.SelectedIndex = -1
        cmbGrade.Text = ""

        cmbSubject.SelectedIndex = -1
        cmbSubject.Text = ""

        cmbClassname.SelectedIndex = -1
        ' Emptied here too, because no SelectedIndexChanged fires when the phase index was already
        ' -1.
        CheckedListBox1.Items.Clear()

        cmbClassname.Text = ""

        txtNUM.Text = ""
        ' Q fields reset to "0" instead of blank, because both btninsert_Click and the grid's
        ' validation accept only "0" or "1".
        txtQ1.Text = "0"
        txtLQ1.Text = "0"
        txtDQ1.Text = "0"
        txtQ2.Text = "0"
        txtLQ2.Text = "0"
        txtDQ2.Text = "0"
        txtQ3.Text = "0"
        txtLQ3.Text = "0"
        txtDQ3.Text = "0"
        txtQ4.Text = "0"
        txtLQ4.Text = "0"
        txtDQ4.Text = "0"

        ' Blank date boxes fail DateTime.TryParse in insert and update, so they are stored as
        ' DBNull.
        txtissued.Text = ""
        txtreturn.Text = ""

    End Sub
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ClearAllFields()
    End Sub
    ''' <summary>
    ''' Deletes the one Table2 row whose ID equals txtid exactly, after a non-blank check.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If String.IsNullOrWhiteSpace(txtid.Text) Then
            MessageBox.Show("Please select a record to delete.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim hboekPath As String = System.IO.Path.Combine(
        Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")

        Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={hboekPath};Persist Security Info=False;"
        ' OleDb binds "?" placeholders by position, not by name.
        Dim deleteQuery As String = "DELETE FROM Table2 WHERE ID = ?"

        Try
            Using conn As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(deleteQuery, conn)
                    ' The ID is matched exactly and untrimmed. Deleting "15" leaves the "15-1" and
                    ' "15-2" rows that a multi-subject insert creates.
                    cmd.Parameters.AddWithValue("?", txtid.Text)
                    conn.Open()
                    Dim rowsAffected As Integer = cmd.ExecuteNonQuery()
                    conn.Close()

                    If rowsAffected > 0 Then
                        MessageBox.Show("Record deleted successfully.", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("No record found with the given ID.", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End Using
            End Using
            ' Reached only when the delete ran without an exception. The grid is loaded twice
            ' here, once by Binding_data and once by LoadData.
            Binding_data()
            ClearAllFields()
            LoadData()
        Catch ex As Exception
            MessageBox.Show("Error deleting record: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hides instead of closing. While hidden, Timer1 ticks reload nothing because Visible is
    ''' False.
    ''' </summary>
    Private Sub btnexcel_Click(sender As Object, e As EventArgs) Handles btnexcel.Click
        Form9.Show()
        Me.Hide()
    End Sub
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Form10.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Same full reload as Binding_data, but Fill opens and closes the connection itself. Timer1
    ''' and the form's load and delete/update paths call it.
    ''' </summary>
    Private Sub LoadData()
        Dim path As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")
        Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={path};Persist Security Info=False;"
        Dim query As String = "SELECT * FROM Table2"
        Try
            Using con As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(query, con)
                    Using da As New OleDbDataAdapter(cmd)
                        Dim dt As New DataTable()
                        da.Fill(dt)
                        DataGridView1.DataSource = dt
                    End Using
                End Using
            End Using
        Catch ex As Exception
        MessageBox.Show("❌ Error loading data: " & ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Shows Form1 and closes this form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Every 5 seconds the grid gets a fresh copy of all rows. A search stops it until
    ''' searchTimer's 10 seconds run out. While this form is hidden or a cell is being edited, a
    ''' tick reloads nothing, and the next tick after that reloads again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Not Visible OrElse DataGridView1.IsCurrentCellInEditMode Then Exit Sub
        LoadData()
    End Sub
    ''' <summary>
    ''' Stops only the five-second refresh. ClearSearchResults starts it again.
    ''' </summary>
    Private Sub StopTimer()
        Timer1.Stop()

    End Sub
    ''' <summary>
    ''' Refuses any value other than 0 or 1 in the grid's Q1 to DQ4 columns before the cell can be
    ''' left.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim colIndex As Integer = e.ColumnIndex
        ' When FormattedValue is Nothing, input is Nothing, which VB compares as "". A blank cell
        ' is therefore refused like any other value.
        Dim input As String = e.FormattedValue?.ToString().Trim()

        ' Indexes 9 to 20 are the Q1 to DQ4 positions, per the mapping in DataGridView1_CellClick.
        ' They depend on the column order that SELECT * returns.
        If colIndex >= 9 AndAlso colIndex <= 20 Then
            If input <> "0" AndAlso input <> "1" Then
                MessageBox.Show("Only 0 or 1 is allowed in this field. It cannot be left blank.", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.LightPink
                ' Cancelling keeps the user in the cell until a valid value is typed. The pink
                ' colour stays until CellValidated sets it back to white.
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Raised only after validation passes, so it clears the pink left by a refused value.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        If e.ColumnIndex >= 9 AndAlso e.ColumnIndex <= 20 Then
            DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' The grid reuses one TextBox editing control across cells. Removing before adding keeps
    ''' exactly one NumericKeyPress subscription, instead of one more for each edit of a column 9 to
    ''' 20 cell.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim textBox As TextBox = TryCast(e.Control, TextBox)
        If textBox IsNot Nothing AndAlso DataGridView1.CurrentCell.ColumnIndex >= 9 AndAlso DataGridView1.CurrentCell.ColumnIndex <= 20 Then
            RemoveHandler textBox.KeyPress, AddressOf NumericKeyPress
            AddHandler textBox.KeyPress, AddressOf NumericKeyPress
        End If
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs)
        ' Every key except backspace, 0 and 1 is swallowed.
        If Not (e.KeyChar = ControlChars.Back OrElse e.KeyChar = "0"c OrElse e.KeyChar = "1"c) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Writes one Table2 row per checked subject. All rows share the entry fields and differ only
    ''' in ID and SUBJECT.
    ''' </summary>
    Private Sub btninsert_Click(sender As Object, e As EventArgs) Handles btninsert.Click

        If String.IsNullOrWhiteSpace(txtid.Text) Then
            MessageBox.Show("⚠️ Please enter an ID before inserting.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim hasInvalidInput As Boolean = False
        ' Each box is reset to white before it is checked, so only the boxes that are currently
        ' wrong end up pink. Text that reaches a box without passing its KeyPress filter is still
        ' caught here.
        Dim txtFields = {txtQ1, txtLQ1, txtDQ1, txtQ2, txtLQ2, txtDQ2,
                     txtQ3, txtLQ3, txtDQ3, txtQ4, txtLQ4, txtDQ4}

        For Each txt As TextBox In txtFields
            txt.BackColor = Color.White
            Dim value As String = txt.Text.Trim()
            If Not (value = "0" OrElse value = "1") Then
                txt.BackColor = Color.LightPink
                hasInvalidInput = True
            End If
        Next

        If hasInvalidInput Then
            MessageBox.Show("❌ Please enter only 0 or 1 in the Q1–Q4, LQ1–LQ4, and DQ1–DQ4 fields.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")

        Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath};Persist Security Info=False;"

        Try
            Using conn As New OleDbConnection(connString)
                ' The connection opens before the subject check. Exit Sub still closes it, because
                ' it is inside the Using.
                conn.Open()

                If CheckedListBox1.CheckedItems.Count = 0 Then
                    MessageBox.Show("⚠️ Please select at least one subject.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' Rows are written in one transaction. If one insert fails, closing the connection
                ' undoes the rows written before it, and the catch reports the error.
                Dim transaction As OleDbTransaction = conn.BeginTransaction()
                ' Iterates in CheckedItems order, which follows the list's display order, not the
                ' order the boxes were ticked.
                For i As Integer = 0 To CheckedListBox1.CheckedItems.Count - 1
                    Dim subject As String = CheckedListBox1.CheckedItems(i)?.ToString()

                    If String.IsNullOrEmpty(subject) Then
                        MessageBox.Show("❌ Invalid subject selected. Please try again.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                    Dim baseID As String = txtid.Text.Trim()
                    ' For example, ID "15" with three checked subjects gives "15", "15-1" and
                    ' "15-2".
                    Dim uniqueID As String = If(i = 0, baseID, $"{baseID}-{i}")
                    ' 23 placeholders in column order. The names given to AddWithValue below are
                    ' not matched against the SQL; only their order counts.
                    Dim insertQuery As String = "INSERT INTO Table2 (ID, LEARNER, PHASE,GRADE, CLASSNAME, SUBJECT, CEMIS, TEXTBOOK, NUM, Q1, LQ1, DQ1, Q2, LQ2, DQ2, Q3, LQ3, DQ3, Q4, LQ4, DQ4, ISSUED, RETURN) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                    ' The transaction must be passed to the command. OleDb refuses to run a
                    ' command on a connection with a pending transaction unless the command is
                    ' enlisted in it.
                    Using cmd As New OleDbCommand(insertQuery, conn, transaction)
                        cmd.Parameters.AddWithValue("ID", uniqueID)
                        cmd.Parameters.AddWithValue("LEARNER", txtLearner.Text)
                        cmd.Parameters.AddWithValue("PHASE", cmbPhase.Text)
                        cmd.Parameters.AddWithValue("GRADE", cmbGrade.Text)
                        cmd.Parameters.AddWithValue("CLASSNAME", cmbClassname.Text)

                        cmd.Parameters.AddWithValue("SUBJECT", subject)
                        cmd.Parameters.AddWithValue("CEMIS", txtCemis.Text)
                        cmd.Parameters.AddWithValue("TEXTBOOK", txtTextbook.Text)
                        cmd.Parameters.AddWithValue("NUM", txtNUM.Text)
                        ' Q values are sent as text here, while btnUpdate_Click sends Val numbers.
                        ' The provider converts either one to the column's type.
                        cmd.Parameters.AddWithValue("Q1", txtQ1.Text)
                        cmd.Parameters.AddWithValue("LQ1", txtLQ1.Text)
                        cmd.Parameters.AddWithValue("DQ1", txtDQ1.Text)
                        cmd.Parameters.AddWithValue("Q2", txtQ2.Text)
                        cmd.Parameters.AddWithValue("LQ2", txtLQ2.Text)
                        cmd.Parameters.AddWithValue("DQ2", txtDQ2.Text)
                        cmd.Parameters.AddWithValue("Q3", txtQ3.Text)
                        cmd.Parameters.AddWithValue("LQ3", txtLQ3.Text)
                        cmd.Parameters.AddWithValue("DQ3", txtDQ3.Text)
                        cmd.Parameters.AddWithValue("Q4", txtQ4.Text)
                        cmd.Parameters.AddWithValue("LQ4", txtLQ4.Text)
                        cmd.Parameters.AddWithValue("DQ4", txtDQ4.Text)
                        Dim issuedDate As DateTime
                        ' Parsed with the current culture, the same culture ToShortDateString used
                        ' when btnissued_Click filled the box, so picker dates read back
                        ' correctly.
                        If DateTime.TryParse(txtissued.Text, issuedDate) Then
                            cmd.Parameters.AddWithValue("ISSUED", issuedDate)
                        Else
                            cmd.Parameters.AddWithValue("ISSUED", DBNull.Value)
                        End If

                        Dim returnDate As DateTime
                        If DateTime.TryParse(txtreturn.Text, returnDate) Then
                            cmd.Parameters.AddWithValue("RETURN", returnDate)
                        Else
                            cmd.Parameters.AddWithValue("RETURN", DBNull.Value)
                        End If
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                ' Committed only after every subject's row has been written.
                transaction.Commit()
                MessageBox.Show("✅ Records inserted successfully.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        Catch ex As Exception
            MessageBox.Show("❌ Error inserting record: " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Nothing was written, so the typed values stay on screen for correction.
            Exit Sub
        End Try
        ' Runs only after a successful commit, because the Catch exits first.
        Binding_data()
        ClearAllFields()
    End Sub
    ''' <summary>
    ''' Filters Table2 by grade and/or class. Phase, subject and the other fields are ignored.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim dbPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")

        Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath};Persist Security Info=False;"

        ' "1=1" lets every filter start with " AND". Grade "GRADE 10" plus class "B" gives "SELECT
        ' * FROM Table2 WHERE 1=1 AND GRADE = ? AND CLASSNAME = ?".
        Dim query As String = "SELECT * FROM Table2 WHERE 1=1"


        Dim parameters As New List(Of OleDbParameter)()

        If Not String.IsNullOrWhiteSpace(cmbGrade.Text) Then
            query &= " AND GRADE = ?"
            parameters.Add(New OleDbParameter() With {.OleDbType = OleDbType.VarWChar, .Value = cmbGrade.Text.Trim()})
        End If

        If Not String.IsNullOrWhiteSpace(cmbClassname.Text) Then
            query &= " AND CLASSNAME = ?"
            parameters.Add(New OleDbParameter() With {.OleDbType = OleDbType.VarWChar, .Value = cmbClassname.Text.Trim()})
        End If

        ' With neither filter set, the search is refused instead of returning the whole table.
        If parameters.Count = 0 Then
            MessageBox.Show("Please select at least Grade or Class before searching.", "Input Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Try
            Using conn As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(query, conn)
                    ' Parameters were added in the same order as their "?" placeholders, which is
                    ' what positional binding needs.
                    cmd.Parameters.AddRange(parameters.ToArray())

                    Using da As New OleDbDataAdapter(cmd)
                        Dim dt As New DataTable()
                        da.Fill(dt)
                        DataGridView1.DataSource = dt

                        ' An empty result still becomes the grid's source, so the grid stays empty
                        ' until searchTimer brings the full list back.
                        If dt.Rows.Count = 0 Then
                            MessageBox.Show("No records found matching the selected criteria.", "No Results", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End Using
                End Using
            End Using
            ' Removing first keeps a single subscription when the user searches again within ten
            ' seconds. Otherwise ClearSearchResults would run once for each extra subscription.
            RemoveHandler searchTimer.Tick, AddressOf ClearSearchResults
            AddHandler searchTimer.Tick, AddressOf ClearSearchResults
            ' 10000 ms is ten seconds.
            searchTimer.Interval = 10000
            ' Timer1 is paused so its five-second reload does not overwrite the filtered rows.
            StopTimer()
            searchTimer.Start()
        Catch ex As Exception
            ' On error, Timer1 keeps running and searchTimer is not started.
            MessageBox.Show("❌ Error searching: " & ex.Message, "Search Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Ends a search's display period. It runs once, then detaches itself, so the next search must
    ''' subscribe again.
    ''' </summary>
    Private Sub ClearSearchResults(sender As Object, e As EventArgs)
        searchTimer.Stop()
        RemoveHandler searchTimer.Tick, AddressOf ClearSearchResults
        Binding_data()
        Timer1.Start()

    End Sub
    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form1.Show()
        Me.Close()
    End Sub
    Private Sub btnissued_Click(sender As Object, e As EventArgs) Handles btnissued.Click
        ' Writes the picker date in the current culture's short format, which insert and update
        ' parse back with DateTime.TryParse.
        txtissued.Text = DateTimePicker1.Value.ToShortDateString()
    End Sub
    Private Sub btnreturn_Click(sender As Object, e As EventArgs) Handles btnreturn.Click
        txtreturn.Text = DateTimePicker2.Value.ToShortDateString()
    End Sub
    ''' <summary>
    ''' Sets the return date on every Table2 row that has none yet, across all learners, not only
    ''' the selected one.
    ''' </summary>
    Private Sub btnreturnall_Click(sender As Object, e As EventArgs) Handles btnreturnall.Click
        ' .Date drops the time, so the stored value is midnight of the picked day.
        Dim newDate As DateTime = DateTimePicker2.Value.Date
        ' Rows that already have a return date keep it. For example, 12 rows of which 4 have a
        ' NULL Return gives 4 updated rows.
        Dim query As String = "UPDATE Table2 SET [Return] = ? WHERE [Return] IS NULL"

        Try
            Using con As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(query, con)
                    cmd.Parameters.AddWithValue("?", newDate)
                    con.Open()
                    Dim rows = cmd.ExecuteNonQuery()
                    MessageBox.Show($"{rows} record(s) updated with ReturnDate = {newDate.ToShortDateString()}", "Success")
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Update Failed")
        End Try
        ' Reloads whether the update succeeded or failed.
        Binding_data()
        If DataGridView1.Columns.Contains("Return") Then
            ' The year-first format here differs from the day-first format Form8_Load gives the
            ' RETURN column.
            DataGridView1.Columns("Return").DefaultCellStyle.Format = "yyyy/MM/dd"
        End If

    End Sub
    ''' <summary>
    ''' Copies the clicked row into the entry fields, so Update and Delete act on that row's ID.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Clicking a column header gives RowIndex -1, which this check rejects.
        If e.RowIndex < 0 OrElse e.RowIndex >= DataGridView1.Rows.Count Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)

        ' Cells are read by position, in Table2's column order. ?. turns a Nothing value into
        ' Nothing, which the TextBox shows as empty.
        txtid.Text = row.Cells(0).Value?.ToString()
        txtLearner.Text = row.Cells(1).Value?.ToString()
        cmbPhase.Text = row.Cells(2).Value?.ToString()
        cmbGrade.Text = row.Cells(3).Value?.ToString()
        cmbClassname.Text = row.Cells(4).Value?.ToString()
        cmbSubject.Text = row.Cells(5).Value?.ToString()
        txtCemis.Text = row.Cells(6).Value?.ToString()
        txtTextbook.Text = row.Cells(7).Value?.ToString()

        txtNUM.Text = row.Cells(8).Value?.ToString()

        txtQ1.Text = row.Cells(9).Value?.ToString()
        txtLQ1.Text = row.Cells(10).Value?.ToString()
        txtDQ1.Text = row.Cells(11).Value?.ToString()
        txtQ2.Text = row.Cells(12).Value?.ToString()
        txtLQ2.Text = row.Cells(13).Value?.ToString()
        txtDQ2.Text = row.Cells(14).Value?.ToString()

        txtQ3.Text = row.Cells(15).Value?.ToString()
        txtLQ3.Text = row.Cells(16).Value?.ToString()
        txtDQ3.Text = row.Cells(17).Value?.ToString()
        txtQ4.Text = row.Cells(18).Value?.ToString()
        txtLQ4.Text = row.Cells(19).Value?.ToString()
        txtDQ4.Text = row.Cells(20).Value?.ToString()


        ' The DBNull check comes first, because CDate on DBNull throws.
        If Not IsDBNull(row.Cells(21).Value) Then
            txtissued.Text = CDate(row.Cells(21).Value).ToShortDateString()
        Else
            txtissued.Text = ""
        End If

        If Not IsDBNull(row.Cells(22).Value) Then
            txtreturn.Text = CDate(row.Cells(22).Value).ToShortDateString()
        Else
            txtreturn.Text = ""
        End If
        ' The fields are copied before this reload replaces the grid's data source. While a
        ' search result is shown, it stays until searchTimer brings the full list back.
        If Not searchTimer.Enabled Then Binding_data()

    End Sub
    ''' <summary>
    ''' Same key rule as NumericKeyPress for the twelve entry boxes, with a beep when a key is
    ''' refused.
    ''' </summary>
    Private Sub OnlyAllow0or1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtQ1.KeyPress, txtQ2.KeyPress, txtQ3.KeyPress, txtQ4.KeyPress,
                                                                                    txtLQ1.KeyPress, txtLQ2.KeyPress, txtLQ3.KeyPress, txtLQ4.KeyPress,
                                                                                    txtDQ1.KeyPress, txtDQ2.KeyPress, txtDQ3.KeyPress, txtDQ4.KeyPress

        ' Delete and the arrow keys do not raise KeyPress, so they still work.
        If Not (e.KeyChar = ControlChars.Back OrElse e.KeyChar = "0"c OrElse e.KeyChar = "1"c) Then
            e.Handled = True
            System.Media.SystemSounds.Beep.Play()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites every column of the row with ID equal to the trimmed txtid, using the entry
    ''' fields.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If String.IsNullOrWhiteSpace(txtid.Text) Then
            MessageBox.Show("❗Please enter a valid ID to update.", "Missing ID", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' 22 SET placeholders followed by the ID. RETURN and ISSUED are bracketed as in
        ' btnreturnall_Click.
        Dim updateQuery As String = "UPDATE Table2 SET LEARNER = ?, PHASE = ?, GRADE = ?, CLASSNAME = ?, SUBJECT = ?, CEMIS = ?, TEXTBOOK = ?, " &
                            "NUM = ?, Q1 = ?, LQ1 = ?, DQ1 = ?, Q2 = ?, LQ2 = ?, DQ2 = ?, Q3 = ?, LQ3 = ?, DQ3 = ?, " &
                            "Q4 = ?, LQ4 = ?, DQ4 = ?, [ISSUED] = ?, [RETURN] = ? " &
                            "WHERE ID = ?"
        Dim path = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")

        Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={path};Persist Security Info=False;"

        Try
            Using conn As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(updateQuery, conn)

                    ' Text fields are trimmed here, unlike in btninsert_Click.
                    cmd.Parameters.AddWithValue("?", txtLearner.Text.Trim())
                    cmd.Parameters.AddWithValue("?", cmbPhase.Text.Trim())
                    cmd.Parameters.AddWithValue("?", cmbGrade.Text.Trim())
                    cmd.Parameters.AddWithValue("?", cmbClassname.Text.Trim())
                    cmd.Parameters.AddWithValue("?", cmbSubject.Text.Trim())
                    cmd.Parameters.AddWithValue("?", txtCemis.Text.Trim())
                    cmd.Parameters.AddWithValue("?", txtTextbook.Text.Trim())
                    cmd.Parameters.AddWithValue("?", txtNUM.Text.Trim())

                    ' Val returns a Double: Val("1") is 1, and Val("") is 0, so an empty box is
                    ' saved as 0.
                    cmd.Parameters.AddWithValue("?", Val(txtQ1.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtLQ1.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtDQ1.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtQ2.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtLQ2.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtDQ2.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtQ3.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtLQ3.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtDQ3.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtQ4.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtLQ4.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtDQ4.Text))
                    Dim issuedDate As Date
                    If Date.TryParse(txtissued.Text, issuedDate) Then
                        cmd.Parameters.AddWithValue("?", issuedDate)
                    Else
                        cmd.Parameters.AddWithValue("?", DBNull.Value)
                    End If

                    Dim returnDate As Date
                    If Date.TryParse(txtreturn.Text, returnDate) Then
                        cmd.Parameters.AddWithValue("?", returnDate)
                    Else
                        cmd.Parameters.AddWithValue("?", DBNull.Value)
                    End If

                    ' Added last because the WHERE placeholder comes after all 22 SET
                    ' placeholders.
                    cmd.Parameters.AddWithValue("?", txtid.Text.Trim())

                    conn.Open()
                    Dim rowsUpdated As Integer = cmd.ExecuteNonQuery()
                    conn.Close()

                    If rowsUpdated > 0 Then
                        MessageBox.Show($"{rowsUpdated} record(s) updated successfully.", "✅ Update Successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("⚠ No record was updated. Please check if the ID exists.", "Update Not Applied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("❌ Update failed: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Outside the Try, so the fields are cleared and the grid reloaded even after a failure
        ' message.
        Binding_data()
        ClearAllFields()
        LoadData()
    End Sub

    ''' <summary>
    ''' This runs on the same event as FillPhaseLists.
    ''' </summary>
    Private Sub cmbPhase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPhase.SelectedIndexChanged
        If cmbPhase.SelectedItem IsNot Nothing Then
            Dim selectedPhase As String = cmbPhase.SelectedItem.ToString()
            CheckedListBox1.Items.Clear()
            ' The phase text is matched exactly and case-sensitively, without the trim and
            ' upper-casing the other handler applies. GET and FET offer the subjects that the
            ' other handler, which runs first, has put in cmbSubject.
            If selectedPhase = "IP" Then
                CheckedListBox1.Items.AddRange(IPSubjects.ToArray())
            ElseIf selectedPhase = "FP" Then
                CheckedListBox1.Items.AddRange(FPSubjects.ToArray())

            ElseIf selectedPhase = "SP" Then
                CheckedListBox1.Items.AddRange(SPSubjects.ToArray())
            Else
                CheckedListBox1.Items.AddRange(cmbSubject.Items.Cast(Of Object)().ToArray())
            End If
        Else
            CheckedListBox1.Items.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then removes every Table2 row.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        Dim result = MessageBox.Show("This will reset everything. Are you sure?", "Confirm Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If result = DialogResult.Yes Then
            DeleteAllRecords()
            MessageBox.Show("All records have been deleted.", "Reset Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' The DELETE has no WHERE, so every Table2 row in hboek.mdb is removed. It asks nothing
    ''' itself, so it belongs behind btnReset_Click's Yes.
    ''' </summary>
    Private Sub DeleteAllRecords()
        Dim path = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")

        Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={path};Persist Security Info=False;"

        Dim deleteQuery As String = "DELETE FROM Table2"

        Try
            Using con As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(deleteQuery, con)
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            Binding_data()
            ClearAllFields()
            LoadData()

        Catch ex As Exception
            MessageBox.Show("Error deleting all records: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the SchoolName from the first row of Table2 in handboek.mdb. It returns "" when
    ''' there are no rows, the value is NULL, or the read fails.
    ''' </summary>
    Public Function GetSchoolName() As String
        Dim schoolName As String = ""

        Try
            ' Reads handboek.mdb, a different file from the hboek.mdb every other method here
            ' uses.
            Dim path1 As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\handboek.mdb")
            Dim connString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & path1
            Using conn As New OleDb.OleDbConnection(connString)
                conn.Open()
                Dim cmd As New OleDb.OleDbCommand("SELECT TOP 1 SchoolName FROM Table2", conn)
                ' ExecuteScalar returns the first column of the first row, or Nothing when no row
                ' comes back.
                Dim result = cmd.ExecuteScalar()
                If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                    schoolName = result.ToString()
                End If
            End Using
        Catch ex As Exception
            ' The error is shown and "" is returned, so btnExport_Click continues with an empty
            ' school line.
            MessageBox.Show("Error reading School Name: " & ex.Message)
        End Try

        Return schoolName
    End Function

    ''' <summary>
    ''' Writes the grid's rows to a PDF file the user picks. A cancelled dialog writes nothing.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim sfd As New SaveFileDialog()
        sfd.Filter = "PDF File|*.pdf"
        sfd.FileName = "Learners_List.pdf"
        If sfd.ShowDialog() = DialogResult.OK Then
            ' A4 rotated to landscape, with 20-point margins on all sides.
            Dim doc As New Document(PageSize.A4.Rotate(), 20, 20, 20, 20)
            Try
                Using stream As New FileStream(sfd.FileName, FileMode.Create)
                    PdfWriter.GetInstance(doc, stream)
                    doc.Open()

                    Dim headerFont = FontFactory.GetFont("Helvetica-Bold", 16)
                    Dim headerPara As New Paragraph("Learner List Report", headerFont)
                    headerPara.Alignment = Element.ALIGN_CENTER
                    doc.Add(headerPara)

                    Dim schoolName As String = GetSchoolName()
                    Dim schoolNameFont = FontFactory.GetFont("Helvetica-Bold", 12)
                    Dim schoolParagraph As New Paragraph(schoolName, schoolNameFont)
                    schoolParagraph.Alignment = Element.ALIGN_CENTER
                    doc.Add(schoolParagraph)

                    doc.Add(New Paragraph("Generated: " & DateTime.Now.ToString()))
                    doc.Add(New Paragraph(" "))

                    ' Six columns. AddCell fills left to right and starts a new row after every
                    ' sixth cell, so the header takes six calls and each learner row takes six.
                    Dim table As New PdfPTable(6)
                    table.WidthPercentage = 100
                    table.AddCell("ID")
                    table.AddCell("Learner")
                    table.AddCell("Phase")
                    table.AddCell("Grade")
                    table.AddCell("ClassName")
                    table.AddCell("CEMIS")

                    ' Exports whatever the grid shows at that moment. Within ten seconds of a
                    ' search, that is the search result. The new-row placeholder is skipped.
                    For Each row As DataGridViewRow In DataGridView1.Rows
                        If Not row.IsNewRow Then
                            table.AddCell(row.Cells(0).Value.ToString())
                            table.AddCell(row.Cells(1).Value.ToString())
                            table.AddCell(row.Cells(2).Value.ToString())
                            table.AddCell(row.Cells(3).Value.ToString())
                            table.AddCell(row.Cells(4).Value.ToString())
                            ' Cell 6 is CEMIS. Cell 5, the subject, is left out of the report.
                            table.AddCell(row.Cells(6).Value.ToString())
                        End If
                    Next

                    doc.Add(table)
                    ' Closing the document writes the end of the PDF before the Using disposes the
                    ' stream.
                    doc.Close()
                End Using
                MessageBox.Show("Learner list exported successfully!", "Export Complete")
            Catch ex As Exception
                MessageBox.Show("Error exporting learner list: " & ex.Message, "Export Error")
            End Try
        End If
    End Sub
End Class
