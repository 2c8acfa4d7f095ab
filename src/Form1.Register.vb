' Keeps a register of books in an Access database under the machine-wide application data folder,
' and lets the user load, search, insert, update and delete rows of Table1 through a DataGridView
' and a set of input fields. Form1_Load points the designer table adapters at that file, sizes the
' form, starts a timer and calls Binding_data, which queries the whole table again and rebinds the
' grid; the write handlers and each timer tick call it too. Clicking a grid row copies its cells
' by position into the fields, and insert and update read those fields back as positional OleDb
' parameters, so the column order in the table, the grid and each parameter list must agree. The
' phase combo decides which grade and subject choices exist, and NEED and TORN are worked out from
' TOTAL, LEARNERS and GOOD and shown with a sign and a colour.
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports ClosedXML.Excel
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Property Table2TableAdapter As Object
    Public Property HboekDataSet1 As Object
    Public Property ReportViewer1 As Object
    Public Property handboekDataSet1 As Object
    ''' <summary>
    ''' CommonApplicationData is a machine-wide folder, so every Windows user of this machine reads
    ''' and writes the same handboek.mdb.
    ''' </summary>
    Dim dbPath As String = Path.Combine(
    Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
    "HSTB\handboek.mdb")
    ''' <summary>
    ''' Built once, when the form instance is created, and used by every direct OleDb command in
    ''' this class. The Microsoft ACE OLEDB 12.0 provider must be installed for any of these
    ''' connections to open.
    ''' </summary>
    Dim connString As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbPath};Persist Security Info=False;"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reloads every row of Table1 into a new DataTable and makes it the grid's DataSource, which
    ''' replaces whatever the grid showed before, including search results. Any failure ends the
    ''' application, so a database that cannot be read at this point stops the program.
    ''' </summary>
    Private Sub Binding_data()
        Try
            Using conn As New OleDbConnection(connString)
                Using cmd As New OleDbCommand("SELECT * FROM Table1", conn)
                    Using da As New OleDbDataAdapter(cmd)
                        Dim dt As New DataTable()
                        da.Fill(dt)
                        ' The connection is opened and closed by Fill itself, so the bound
                        ' DataTable stays usable after the Using blocks dispose the connection.
                        DataGridView1.DataSource = dt
                    End Using
                End Using
            End Using

            ' Ensure date formatting after data load
            If DataGridView1.Columns.Count > 14 Then
                ' Each column index is checked against Count first, so a table with fewer columns
                ' skips the format instead of throwing. The format only changes how date values
                ' are displayed, not what is stored.
                DataGridView1.Columns(14).DefaultCellStyle.Format = "dd/MM/yyyy"
            End If
            If DataGridView1.Columns.Count > 15 Then
                DataGridView1.Columns(15).DefaultCellStyle.Format = "dd/MM/yyyy"
            End If

        Catch ex As Exception
            MessageBox.Show("Error loading data: " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try
    End Sub

    ''' <summary>
    ''' Runs once at startup and must set the adapters' connection strings before any Fill, since
    ''' Fill uses whatever connection string the adapter holds at that moment.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ===== DATASET LOADING WITH FULL PATHS =====
        Try
            ' Builds the same path as the dbPath field, but checks that the file exists before
            ' anything else touches it.
            Dim dbFile As String = IO.Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
            "HSTB", "handboek.mdb")

            ' Verify database exists
            If Not IO.File.Exists(dbFile) Then
                MessageBox.Show($"Database not found at: {dbFile}",
                           "Missing File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Application.Exit()
                ' Application.Exit only requests shutdown and does not leave this method, so
                ' Return is needed to skip the fills that follow.
                Return
            End If

            ' Set dynamic connection strings
            Dim dynamicConnString As String =
            $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbFile};Persist Security Info=False;"

            ' Initialize datasets
            Table1TableAdapter2.Connection.ConnectionString = dynamicConnString
            Table1TableAdapter1.Connection.ConnectionString = dynamicConnString

            ' Fill datasets
            Table1TableAdapter2.Fill(HandboekDataSet3.Table1)
            ' Both typed datasets are filled from the same file; the grid itself is later bound to
            ' a plain DataTable by Binding_data.
            Table1TableAdapter1.Fill(HandboekDataSet.Table1)
        Catch ex As Exception
            MessageBox.Show($"Error loading datasets: {ex.Message}",
                       "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
            Return
        End Try

        ' Size the form relative to the screen
        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height

        ' Apply form size: 80% of screen
        Me.Width = CInt(screenWidth * 0.8)
        ' Example: a working area of 1920 by 1040 gives a form of 1536 by 832.
        Me.Height = CInt(screenHeight * 0.8)

        ' Make sure form fits on small screens
        If Me.Width > screenWidth Then Me.Width = screenWidth
        If Me.Height > screenHeight Then Me.Height = screenHeight

        ' Center the form on screen
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Starting the timer here means Timer1_Tick begins reloading the grid on its interval from
        ' now on.
        Timer1.Start()

        ' Initialize controls
        Binding_data()
        lbldate.Text = DateTime.Now.ToShortDateString()

        ' Configure DataGridView header and cell fonts
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.LightBlue
        DataGridView1.ColumnHeadersDefaultCellStyle.ForeColor = Color.Black
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.ColumnHeadersDefaultCellStyle.Font = Me.Font
        ' Me.Font is copied so the headers and cells follow the form's font instead of the grid's
        ' own defaults.
        DataGridView1.DefaultCellStyle.Font = Me.Font ' Apply font to cell content too

        ' Set date column formats
        If DataGridView1.Columns.Contains("ISSUED") Then
            DataGridView1.Columns("ISSUED").DefaultCellStyle.Format = "dd/MM/yyyy"
        End If

        If DataGridView1.Columns.Contains("RETURN") Then
            DataGridView1.Columns("RETURN").DefaultCellStyle.Format = "dd/MM/yyyy"
        End If

        ' Initialize UI elements
        cmbphase.Items.Clear()
        ' Only these two phases are offered; Cmbphase_SelectedIndexChanged builds the grade and
        ' subject lists from the choice made here.
        cmbphase.Items.AddRange(New String() {"GET", "FET"})
        ' Set DateTimePicker2 to current year, Nov 1 to Dec 31
        Dim currentYear As Integer = DateTime.Now.Year
        DateTimePicker2.MinDate = New DateTime(currentYear, 11, 1)
        DateTimePicker2.MaxDate = New DateTime(currentYear, 12, 31)
        ' The range covers the last two months of the current year. If today falls inside it the
        ' picker shows today, otherwise it starts at the first day of the range, because a Value
        ' outside MinDate and MaxDate would throw.
        DateTimePicker2.Value = If(DateTime.Now >= DateTimePicker2.MinDate AndAlso DateTime.Now <= DateTimePicker2.MaxDate, DateTime.Now, DateTimePicker2.MinDate)

        txtissued.Text = ""
        txtneed.ReadOnly = True
        txttorn.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Rebuilds the grade, subject and class lists every time the phase changes, so stale grades
    ''' from the other phase cannot stay selectable. The same handler runs when code sets
    ''' SelectedIndex to -1, and then it leaves grades and subjects empty and only fills classes.
    ''' </summary>
    Private Sub Cmbphase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbphase.SelectedIndexChanged
        cmbgrade.Items.Clear()
        cmbsubject.Items.Clear()
        cmbclass.Items.Clear()

        If cmbphase.SelectedItem IsNot Nothing Then
            ' Trim and ToUpperInvariant let text such as " fet" still match the "FET" case.
            Dim phase = cmbphase.SelectedItem.ToString().Trim().ToUpperInvariant()

            Select Case phase
                Case "FET"
                    cmbsubject.Items.AddRange(New String() {
                    "Home_Language", "HT-Roman", "HT-Drama", "HT-Poësie",
                    "HL-Language Textbook", "HL-Novel", "HL-Drama", "HL-Poetry",
                    "Woordeboek(Verklarend)", "AET-Taal handboek", "AET-Roman", "AET-Drama", "AET-Poësie",
                    "FAL- Languge Textbook", "FAL-Novel", "FAL-dRAMA", "FAL-Poetry", "Dictionary",
                    "Mathematics", "Mathematics_Literacy", "Life_Orientation",
                    "Accounting", "Agricultural_Sciences", "Dramatic_Art", "Economics",
                    "Engineering_Graphics_and_Design", "Geography", "History", "Consumer_Studies",
                    "Information_Technology", "Languages", "Life_Science", "Music", "Physical_Science",
                    "Religion _Studies", "Visual_Arts", "Civil_Technology", "Computer_Application_Technology",
                    "Dance_Studies", "Electrical_Technology", "Mechanical_Technology", "Tourism"
                })
                    cmbgrade.Items.AddRange(New String() {"GRADE 10", "GRADE 11", "GRADE 12"})

                Case "GET"
                    cmbsubject.Items.AddRange(New String() {
                    "Home_Language", "First_Additional_Language", "Mathematics",
                    "Natural_Sciences", "Social_Sciences",
                    "Technology", "Economic_Management_Sciences", "Life_Orientation",
                    "Creative_Arts"
                })
                    cmbgrade.Items.AddRange(New String() {"GRADE 08", "GRADE 09"})

                Case Else
                    cmbsubject.Items.Clear()
            End Select
        End If

        ' The class list does not depend on phase and is added even when no phase is selected.
        cmbclass.Items.AddRange(New String() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "1", "2", "3", "4", "5"})
        cmbgrade.SelectedIndex = -1
        cmbsubject.SelectedIndex = -1
        ' Resetting all three selections forces the user to choose again after a phase change;
        ' btninsert_Click rejects a grade or subject index of -1.
        cmbclass.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Resets every input back to empty for a new entry or after a save. Setting
    ''' cmbphase.SelectedIndex to -1 raises the phase handler, which empties the grade and subject
    ''' lists.
    ''' </summary>
    Private Sub ClearAllFields()
        txtid.Clear()
        cmbphase.SelectedIndex = -1
        txttitle.Clear()
        txtdistributor.Clear()
        txtisbn.Clear()
        cmbphase.SelectedIndex = -1
        cmbphase.Text = ""
        cmbgrade.SelectedIndex = -1
        cmbgrade.Text = ""
        cmbclass.SelectedIndex = -1
        cmbsubject.SelectedIndex = -1
        txtlearners.Clear()
        txtcycle.Clear()
        txttotal.Clear()
        txtgood.Clear()
        txttorn.Clear()
        txtneed.Clear()
        txtissued.Clear()
        ' Assigning Value raises DateTimePicker1_ValueChanged when the value differs, and that
        ' handler writes the date into txtissued, so txtissued may not stay empty after this
        ' method.
        DateTimePicker1.Value = DateTime.Now
        txtneed.ReadOnly = True
        txttorn.ReadOnly = True
    End Sub

    Private Sub btnDate1_Click(sender As Object, e As EventArgs) Handles btnDate1.Click
        ' Writes the picker date in the current culture's short date format; btninsert_Click later
        ' turns this text back into a date with IsDate and CDate.
        txtissued.Text = DateTimePicker1.Value.ToShortDateString()
    End Sub

    Private Sub btnUpdateReturnDate_Click(sender As Object, e As EventArgs) Handles btnUpdateReturnDate.Click
        ' Date drops the time part, so only the calendar day is stored.
        Dim selectedDate As Date = DateTimePicker2.Value.Date
        ' The statement has no WHERE clause, so every row in Table1 gets the chosen date in its
        ' Return column. OleDb parameters are matched by position, so the "?" name is only a
        ' placeholder.
        Dim updateQuery As String = "UPDATE Table1 SET Return = ?"

        Try
            Using conn As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(updateQuery, conn)
                    cmd.Parameters.AddWithValue("?", selectedDate)
                    conn.Open()
                    Dim rowsAffected As Integer = cmd.ExecuteNonQuery()
                    MessageBox.Show($"{rowsAffected} record(s) updated with ReturnDate = {selectedDate.ToShortDateString()}", "Success")
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Update Failed")
        End Try
        ' Runs even when the update failed, so the grid always shows the table as it is in the
        ' database.
        Binding_data()
    End Sub
    ''' <summary>
    ''' Fills and binds a new DataTable, then calls Binding_data, which queries Table1 again and
    ''' replaces the DataSource just set.
    ''' </summary>
    Private Sub RefreshData()
        ' 🛡️ Safely refresh the database binding
        Try
            Dim dt As New DataTable()

            ' Load fresh data from database
            Using conn As New OleDb.OleDbConnection(connString)
                Using adapter As New OleDb.OleDbDataAdapter("SELECT * FROM Table1", conn)
                    adapter.Fill(dt)
                End Using
            End Using

            ' Ensure the grid isn't null
            If DataGridView1 IsNot Nothing Then
                DataGridView1.DataSource = dt
            End If

        Catch ex As Exception
            MessageBox.Show("❌ Error refreshing data: " & ex.Message, "Refresh Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Binding_data()
    End Sub
    ''' <summary>
    ''' Checks the required fields, rejects an ID that already exists, inserts one row with fifteen
    ''' positional parameters, then reloads the grid and clears the inputs. The RETURN column is not
    ''' part of the insert.
    ''' </summary>
    Private Sub btninsert_Click(sender As Object, e As EventArgs) Handles btninsert.Click
        ' Validation check
        If String.IsNullOrWhiteSpace(txtid.Text) OrElse
       String.IsNullOrWhiteSpace(cmbphase.Text) OrElse
       String.IsNullOrWhiteSpace(txttitle.Text) OrElse
       cmbgrade.SelectedIndex = -1 OrElse
       cmbsubject.SelectedIndex = -1 Then
            MessageBox.Show("Please complete required fields (ID, Phase, Title, Grade, Subject).",
                       "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Data parsing with error handling
        Dim learners = CInt(Val(txtlearners.Text))
        Dim total = CInt(Val(txttotal.Text))
        Dim good = CInt(Val(txtgood.Text))
        Dim torn = CInt(Val(txttorn.Text))
        Dim need = CInt(Val(txtneed.Text))

        ' Safe date handling
        Dim issuedDate As Object = DBNull.Value
        If IsDate(txtissued.Text) Then
            issuedDate = CDate(txtissued.Text)
        End If

        Try
            Using conn As New OleDbConnection(connString)
                ' The connection is opened once and serves both the duplicate check and the
                ' insert.
                conn.Open()

                ' Check for duplicate ID
                Dim checkCmd As New OleDbCommand("SELECT COUNT(*) FROM Table1 WHERE ID=?", conn)
                checkCmd.Parameters.AddWithValue("?", txtid.Text)

                ' COUNT(*) returns 0 or more, so any value above 0 means the ID is taken and
                ' nothing is inserted.
                If Convert.ToInt32(checkCmd.ExecuteScalar()) > 0 Then
                    MessageBox.Show("Record with this ID already exists.", "Duplicate Record",
                               MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Returning inside the Using still disposes the connection.
                    Return
                End If

                ' Insert query with column mapping
                Dim insertQuery As String =
                "INSERT INTO Table1 
            (ID, PHASE, TITLE, DISTRIBUTOR, ISBN, GRADE, CLASSNAME, CYCLE, SUBJECT,
             LEARNERS, TOTAL, GOOD, TORN, NEED, ISSUED)
            VALUES
            (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

                Using cmd As New OleDbCommand(insertQuery, conn)
                    ' Add parameters in exact table column order
                    cmd.Parameters.AddWithValue("?", txtid.Text)          ' ID
                    cmd.Parameters.AddWithValue("?", cmbphase.Text)       ' PHASE
                    cmd.Parameters.AddWithValue("?", txttitle.Text)       ' TITLE
                    cmd.Parameters.AddWithValue("?", txtdistributor.Text) ' DISTRIBUTOR
                    cmd.Parameters.AddWithValue("?", txtisbn.Text)        ' ISBN
                    cmd.Parameters.AddWithValue("?", cmbgrade.Text)       ' GRADE
                    cmd.Parameters.AddWithValue("?", cmbclass.Text)       ' CLASSNAME
                    cmd.Parameters.AddWithValue("?", txtcycle.Text)      ' CYCLE
                    cmd.Parameters.AddWithValue("?", cmbsubject.Text)     ' SUBJECT
                    ' These five are sent as Integer values, already rounded from the text by
                    ' CInt(Val(...)).
                    cmd.Parameters.AddWithValue("?", learners)            ' LEARNERS
                    cmd.Parameters.AddWithValue("?", total)               ' TOTAL
                    cmd.Parameters.AddWithValue("?", good)                ' GOOD
                    cmd.Parameters.AddWithValue("?", torn)                ' TORN
                    cmd.Parameters.AddWithValue("?", need)                ' NEED
                    cmd.Parameters.AddWithValue("?", issuedDate)          ' ISSUED

                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Success feedback
            MessageBox.Show("Record inserted successfully.", "Success",
                       MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Refresh and clear
            Binding_data()
            ' ClearAllFields runs only after a successful insert, so on an error the entered
            ' values stay on screen to correct.
            ClearAllFields()

        Catch ex As Exception
            MessageBox.Show("Error inserting record: " & ex.Message, "Database Error",
                       MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Both CellContentClick and CellClick are wired, so a click on a cell's content runs this
    ''' twice with the same row. RowIndex -1 is the header row, which the range check skips.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick, DataGridView1.CellClick
        ' Add validation to prevent errors
        If e.RowIndex >= 0 AndAlso e.RowIndex < DataGridView1.Rows.Count Then
            txtneed.ReadOnly = False ' Allow editing of NEED
            txttorn.ReadOnly = False ' Allow editing of TORN
            ' The cells are read by index, so this mapping depends on Table1's column order as
            ' returned by SELECT *.
            Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)

            ' Safely extract values with null checks
            txtid.Text = row.Cells(0).Value?.ToString()          ' ID
            ' PHASE is set before GRADE, SUBJECT and CLASSNAME. When the text matches a list item
            ' the phase selection changes and its handler rebuilds and resets those lists, which
            ' would wipe values written before it.
            cmbphase.Text = row.Cells(1).Value?.ToString()       ' PHASE
            txttitle.Text = row.Cells(2).Value?.ToString()       ' TITLE
            txtdistributor.Text = row.Cells(3).Value?.ToString() ' DISTRIBUTOR
            txtisbn.Text = row.Cells(4).Value?.ToString()        ' ISBN
            cmbgrade.Text = row.Cells(5).Value?.ToString()       ' GRADE
            txtcycle.Text = row.Cells(7).Value?.ToString()     ' CYCLE
            cmbclass.Text = row.Cells(6).Value?.ToString()      ' CLASSNAME
            txtlearners.Text = row.Cells(9).Value?.ToString()    ' LEARNERS
            cmbsubject.Text = row.Cells(8).Value?.ToString()     ' SUBJECT
            txttotal.Text = row.Cells(10).Value?.ToString()       ' TOTAL
            txtgood.Text = row.Cells(11).Value?.ToString()        ' GOOD
            txttorn.Text = row.Cells(12).Value?.ToString()        ' TORN
            txtneed.Text = row.Cells(13).Value?.ToString()        ' NEED
            ' IsDate fails for DBNull and empty cells, which leaves the field blank. The
            ' yyyy-MM-dd text can be read back by Date.TryParse and IsDate in the update and
            ' insert handlers.
            If IsDate(row.Cells(14).Value) Then
                txtissued.Text = Format(CDate(row.Cells(14).Value), "yyyy-MM-dd")
            Else
                txtissued.Text = ""
            End If

            ' NEED and TORN are read-only again
            txtneed.ReadOnly = True ' Make NEED read-only
            txttorn.ReadOnly = True ' Make TORN read-only
        End If
    End Sub
    ''' <summary>
    ''' Deletes every row whose ID equals the text in txtid, then reloads the grid and resets the
    ''' inputs. There is no confirmation and no Try block, so a database error here is not caught by
    ''' this handler.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If String.IsNullOrWhiteSpace(txtid.Text) Then
            MessageBox.Show("Please select a record to delete.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        Using conn As New OleDb.OleDbConnection(connString)
            Dim cmd As New OleDb.OleDbCommand("DELETE FROM Table1 WHERE ID=?", conn)
            cmd.Parameters.AddWithValue("?", txtid.Text)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Binding_data()
        MessageBox.Show("Record deleted successfully.", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ClearAllFields()
        ' Setting the picker raises ValueChanged, which fills txtissued, so txtissued is cleared
        ' on the next line after it.
        DateTimePicker1.Value = New Date(2025, 1, 1) 'Reset DateTimePick to a consistent date
        txtissued.Text = "" ' Clear ISSUED date
        cmbsubject.Text = "" ' Clear subject selection
        cmbclass.Text = "" ' Clear class selection
        Binding_data() ' Reload data to reflect the deletion
    End Sub

    ''' <summary>
    ''' Prepares the form for a new record. The subject and class item lists are also emptied, so
    ''' they stay empty until a phase is chosen again.
    ''' </summary>
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ' Clear fields with proper reset
        ClearAllFields()

        ' Reset combo boxes to neutral state
        DateTimePicker1.Value = New Date(2025, 1, 1)
        ' Cleared after the picker assignment above, whose ValueChanged handler would otherwise
        ' leave a date in the field.
        txtissued.Text = ""

        cmbsubject.Items.Clear()
        cmbsubject.Text = ""
        cmbclass.Items.Clear()
        cmbclass.Text = ""
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Exit the application
        If MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' If user clicks Yes, exit the application
            Application.Exit()
        End If
    End Sub
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' Show Form2 (Form1 remains open)
        Form2.Show()
    End Sub

    Private Sub lbldate_Click(sender As Object, e As EventArgs) Handles lbldate.Click

    End Sub

    Private Sub btnexcel_Click(sender As Object, e As EventArgs) Handles btnexcel.Click
        ' Only hides this form, so its data, timer and fields stay alive while Form4 is shown.
        Me.Hide()
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Each tick reloads the whole table through Binding_data, which replaces any filtered result
    ''' left by btnSearch_Click and any unsaved edits made in the grid.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Refresh the data grid view on each tick
        Binding_data() ' Call your function to refresh the data
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Using conn As New OleDb.OleDbConnection(connString)
            ' The same text is bound twice because OleDb markers are positional, one for TITLE and
            ' one for GRADE.
            Using cmd As New OleDb.OleDbCommand("SELECT * FROM Table1 WHERE TITLE LIKE ? OR GRADE LIKE ?", conn)
                ' Wrapping the text in % makes a substring match: "10" finds "GRADE 10" and any
                ' title containing 10. An empty search box becomes "%%" and matches rows where
                ' TITLE or GRADE is not null.
                cmd.Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
                cmd.Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
                Using da As New OleDb.OleDbDataAdapter(cmd)
                    Dim dt As New DataTable()
                    da.Fill(dt)
                    ' Update the DataGridView with search results
                    DataGridView1.DataSource = dt
                End Using
            End Using
        End Using
        txtSearch.Text = "" ' Clear search box after searching
    End Sub

    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Me.Hide()
        ' Like btnexcel_Click, this hides the form rather than closing it.
        Form5.Show()
    End Sub
    ''' <summary>
    ''' Writes every input field back to the row whose ID matches txtid, then reloads the grid and
    ''' clears the inputs. NEED and TORN are stored from the values already in their text boxes;
    ''' they are not recalculated here.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If String.IsNullOrWhiteSpace(txtid.Text) Then
            MessageBox.Show("Please select a record to update.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' Enable read-only controls for calculation
        txtneed.ReadOnly = False
        txttorn.ReadOnly = False

        ' 1. Update NEED/TORN with proper rounding
        Dim currentNeed As Integer = CInt(Val(txtneed.Text))
        Dim currentTorn As Integer = CInt(Val(txttorn.Text))

        If currentNeed >= 0 Then
            ' Shows the sign-prefixed form in the box, while the integer itself is what goes into
            ' the database below.
            txtneed.Text = "+" & currentNeed.ToString()
        Else
            txtneed.Text = currentNeed.ToString()
        End If

        If currentTorn >= 0 Then
            txttorn.Text = "+" & currentTorn.ToString()
        Else
            txttorn.Text = currentTorn.ToString()
        End If


        ' SQL update command
        Dim updateQuery As String = "UPDATE Table1 SET " &
                           "PHASE = ?, " &
                           "TITLE = ?, " &
                           "DISTRIBUTOR = ?, " &
                           "ISBN = ?, " &
                           "GRADE = ?, " &
                           "CLASSNAME = ?, " &
                           "SUBJECT = ?, " &
                           "LEARNERS = ?, " &
                           "CYCLE = ?, " &
                           "TOTAL = ?, " &
                           "GOOD = ?, " &
                           "TORN = ?, " &
                           "NEED = ?, " &
                           "ISSUED = ? " &
                           "WHERE ID = ?"

        Try
            Using conn As New OleDbConnection(connString)
                Using cmd As New OleDbCommand(updateQuery, conn)
                    cmd.Parameters.AddWithValue("?", cmbphase.Text)
                    cmd.Parameters.AddWithValue("?", txttitle.Text)
                    cmd.Parameters.AddWithValue("?", txtdistributor.Text)
                    cmd.Parameters.AddWithValue("?", txtisbn.Text)
                    cmd.Parameters.AddWithValue("?", cmbgrade.Text)
                    cmd.Parameters.AddWithValue("?", cmbclass.Text)
                    cmd.Parameters.AddWithValue("?", cmbsubject.Text)
                    ' Val returns a Double, so LEARNERS, TOTAL and GOOD are sent as Double
                    ' parameters here, unlike the Integer values used by the insert.
                    cmd.Parameters.AddWithValue("?", Val(txtlearners.Text))
                    cmd.Parameters.AddWithValue("?", txtcycle.Text)
                    cmd.Parameters.AddWithValue("?", Val(txttotal.Text))
                    cmd.Parameters.AddWithValue("?", Val(txtgood.Text))
                    cmd.Parameters.AddWithValue("?", currentTorn)
                    cmd.Parameters.AddWithValue("?", currentNeed)

                    ' ISSUED date handling
                    Dim issuedDate As Date
                    ' TryParse uses the current culture. Unparseable or empty text stores DBNull
                    ' instead of failing the whole update.
                    If Date.TryParse(txtissued.Text, issuedDate) Then
                        cmd.Parameters.AddWithValue("?", issuedDate)
                    Else
                        cmd.Parameters.AddWithValue("?", DBNull.Value)
                    End If

                    cmd.Parameters.AddWithValue("?", txtid.Text)

                    conn.Open()
                    ' rowsAffected is 0 when no row has that ID; the message still reports success
                    ' with the count.
                    Dim rowsAffected As Integer = cmd.ExecuteNonQuery()
                    MessageBox.Show($"{rowsAffected} record(s) updated successfully.", "Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using
            End Using
        Catch ex As Exception
            ' The stack trace is shown in the box and also written to the debug output.
            MessageBox.Show($"Error: {ex.Message}{vbCrLf}{ex.StackTrace}", "Update Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Debug.WriteLine($"Error: {ex.Message}{vbCrLf}{ex.StackTrace}")
        End Try

        ' These run even after a failed update, so the entered values are cleared either way.
        Binding_data()
        ClearAllFields()
        ' Restore NEED and TORN as read-only
        txtneed.ReadOnly = True
        txttorn.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Works out NEED as TOTAL minus LEARNERS and TORN as TOTAL minus GOOD, and writes them with a
    ''' sign and a colour. Example: total 40, learners 35, good 38 gives need "+5" and torn "+2" in
    ''' green; learners 45 gives need "-5" in red.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Enable read-only controls for calculation
        txtneed.ReadOnly = False
        txttorn.ReadOnly = False

        ' Check if the learners, good, and total textboxes are empty or not numeric
        Dim learners As Integer = 0
        Dim good As Integer = 0
        Dim total As Integer = 0
        Dim parsedValue As Integer = 0

        ' Use TryParse for conversion and handle empty cases
        Dim learnersText As String = txtlearners.Text
        ' Integer.TryParse rejects decimals and letters, so "12.5" or "" count as 0 here, unlike
        ' Val in the update and insert handlers. The value is then parsed a second time from the
        ' same text, which cannot fail once TryParse has succeeded.
        If Integer.TryParse(learnersText, parsedValue) Then
            learners = Integer.Parse(txtlearners.Text)
        Else
            learners = 0 ' Set to 0 if empty or not a number
        End If

        Dim goodText As String = txtgood.Text
        parsedValue = 0
        If Integer.TryParse(goodText, parsedValue) Then
            good = Integer.Parse(txtgood.Text)
        Else
            good = 0 ' Set to 0 if empty or not a number
        End If

        Dim totalText As String = txttotal.Text
        parsedValue = 0
        If Integer.TryParse(totalText, parsedValue) Then
            total = Integer.Parse(txttotal.Text)
        Else
            total = 0 ' Set to 0 if empty or not a number
        End If

        ' Calculate the values
        Dim need As Integer = total - learners
        Dim torn As Integer = total - good

        ' Zero counts as non-negative and is shown as "+0" in green.
        If need >= 0 Then
            txtneed.Text = "+" & need.ToString()
            txtneed.ForeColor = Color.Green
        Else
            txtneed.Text = need.ToString()
            txtneed.ForeColor = Color.Red
        End If


        If torn >= 0 Then
            txttorn.Text = "+" & torn.ToString()
            txttorn.ForeColor = Color.Green
        Else
            txttorn.Text = torn.ToString()
            txttorn.ForeColor = Color.Red
        End If

        ' Restore NEED and TORN as read only
        txtneed.ReadOnly = True
        txttorn.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Shows NEED cells with a sign and a colour without changing the bound data. Example: 3
    ''' becomes "+3" in green and -2 stays "-2" in red. DBNull and text that is not a number are
    ''' left as they are.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If DataGridView1.Columns(e.ColumnIndex).Name = "NEED" Then
            If e.Value IsNot Nothing AndAlso IsNumeric(e.Value) Then
                Dim need As Integer = Convert.ToInt32(e.Value)
                If need >= 0 Then
                    e.Value = "+" & need.ToString()
                    e.CellStyle.ForeColor = Color.Green
                Else
                    e.Value = need.ToString()
                    e.CellStyle.ForeColor = Color.Red
                End If
                ' Marks the cell as formatted so the grid uses the new string as it is instead of
                ' applying its own format to it.
                e.FormattingApplied = True
            End If
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        If MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' If user clicks Yes, exit the application
            Application.Exit()
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("THIS APPLICATION WAS WRITTEN BY JT SAMPLEMAN", "About", MessageBoxButtons.OK)
    End Sub
    ''' <summary>
    ''' Keeps txtissued in step with the picker; every code path that assigns DateTimePicker1.Value
    ''' also rewrites txtissued through this handler.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        txtissued.Text = DateTimePicker1.Value.ToShortDateString()
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Form8 is shown before this form is hidden, so one of the two windows is always visible.
        Form8.Show()
        Hide()

    End Sub

    ''' <summary>
    ''' Reloads the grid from the database file, building its own table adapter and connection from
    ''' the path. It binds the grid to the typed Table1 rather than to the DataTable used by
    ''' Binding_data. Binding_data, called by each timer tick, later replaces that binding with a
    ''' new DataTable.
    ''' </summary>
    Public Sub LoadRestoredDatabase()
        Try
            ' ✅ Path to restored .mdb
            Dim dbFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")

            If Not File.Exists(dbFile) Then
                MessageBox.Show("❌ Restored database not found at: " & dbFile, "File Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Refresh the dataset
            If HandboekDataSet Is Nothing Then
                HandboekDataSet = New handboekDataSet()
            End If

            ' Clearing first stops the new Fill from adding rows beside the old ones.
            HandboekDataSet.Table1.Clear()

            ' Fill the dataset from restored file
            Dim tableAdapter As New handboekDataSetTableAdapters.Table1TableAdapter()
            ' A new connection is created for this adapter, so a file replaced on disk is read
            ' fresh and not through a connection that is already open.
            tableAdapter.Connection = New Data.OleDb.OleDbConnection(
            "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbFile & ";Persist Security Info=False;")
            tableAdapter.Fill(HandboekDataSet.Table1)

            ' Refresh the DataGridView
            If Me.Controls.ContainsKey("DataGridView1") Then
                DataGridView1.DataSource = HandboekDataSet.Table1
            End If

            MessageBox.Show("✅ Restored database loaded successfully!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("❌ Error while reloading database: " & ex.Message, "Reload Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
