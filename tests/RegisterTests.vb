Imports System.Reflection
Imports System.Text
Imports TEXTBOOK

''' <summary>Form1, the textbook register and its buttons to the other screens.</summary>
Public Class RegisterTests
    ''' <summary>
    ''' Seeds one school row and two textbook rows that differ in phase, grade, subject, class and
    ''' cycle. T1 has TOTAL 28 for 30 learners with 25 good, so TORN is +3 and NEED is -2; T2 has 25
    ''' for 20 with 25 good, so TORN is +0 and NEED is +5. Both are stored as signed text, the same
    ''' form the calculate button writes.
    ''' </summary>
    Private Shared Sub Seed()
        Textbooks("INSERT INTO Table2 (SchoolName) VALUES ('Greenfield High');
            INSERT INTO Table1 (ID, PHASE, TITLE, GRADE, CLASSNAME, CYCLE, SUBJECT, LEARNERS, TOTAL, GOOD, TORN, NEED) VALUES
            ('T1', 'GET', 'Maths Today', 'GRADE 08', 'A', '2025', 'Mathematics', '30', '28', '25', '+3', '-2'),
            ('T2', 'FET', 'Words at Work', 'GRADE 10', 'B', '2026', 'Home_Language', '20', '25', '25', '+0', '+5')")
    End Sub

    ''' <summary>
    ''' Seeds before the form is constructed, so T1 and T2 already exist when it loads; rows added
    ''' later reach the grid only through the timer or a button that reloads.
    ''' </summary>
    Private Shared Function OpenRegister() As Form1
        Seed()
        Dim register As New Form1()
        register.Show()
        Return register
    End Function

    Private Shared Sub ClickRow(register As Form1, row As Integer)
        ' OnCellClick is protected, so reflection invokes it to raise the grid's CellClick as a
        ' user click on column 0 of the given row would, without needing real mouse input.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(register.DataGridView1, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Function GridIds(register As Form1) As String()
        ' Reads column 0 of each grid row as the record ID, in grid order, so assertions check
        ' both which records are shown and their order.
        Return register.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Fills every field the insert button requires, plus cycle and counts, and leaves TORN, NEED
    ''' and the issue date untouched.
    ''' </summary>
    Private Shared Sub FillRecord(register As Form1, id As String)
        register.txtid.Text = id
        ' Phase is chosen first because choosing a phase refills the grade, class and subject
        ' lists that the next three lines pick from.
        register.cmbphase.SelectedItem = "GET"
        register.cmbgrade.SelectedItem = "GRADE 09"
        register.cmbclass.SelectedItem = "C"
        register.cmbsubject.SelectedItem = "Mathematics"
        register.txttitle.Text = "Numbers"
        register.txtcycle.Text = "2027"
        register.txtlearners.Text = "12"
        register.txttotal.Text = "15"
        register.txtgood.Text = "14"
    End Sub

    <Fact>
    Public Sub ShowsTheRecordsAndReloadsThemOnEachTick()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Assert.Equal({"T1", "T2"}, GridIds(register))
                 Assert.Equal(2, register.HandboekDataSet.Table1.Count)
                 ' T3 is inserted straight into the database, so only a reload driven by the timer
                 ' can bring it into the grid.
                 Textbooks("INSERT INTO Table1 (ID, TITLE) VALUES ('T3', 'Atlas')")
                 ' Shortens the timer to 100 ms so WaitFor sees the reload quickly instead of
                 ' depending on the form's own interval.
                 register.Timer1.Interval = 100
                 WaitFor(Function() register.DataGridView1.Rows.Count = 3)
                 ' RETURN dates are formatted day/month/year explicitly, whatever the machine's
                 ' culture.
                 Assert.Equal("dd/MM/yyyy", register.DataGridView1.Columns("RETURN").DefaultCellStyle.Format)
             End Sub)
    End Sub

    <Fact>
    Public Sub APhaseFillsTheGradeSubjectAndClassLists()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 register.cmbphase.SelectedItem = "FET"
                 Assert.Equal({"GRADE 10", "GRADE 11", "GRADE 12"}, register.cmbgrade.Items.Cast(Of String)())
                 Assert.Contains("Mathematics_Literacy", register.cmbsubject.Items.Cast(Of String)())
                 ' For FET the class list holds 15 entries.
                 Assert.Equal(15, register.cmbclass.Items.Count)
                 register.cmbphase.SelectedItem = "GET"
                 ' Switching back to GET replaces the grade list and drops Mathematics_Literacy,
                 ' so the lists are rebuilt on every phase change rather than appended to.
                 Assert.Equal({"GRADE 08", "GRADE 09"}, register.cmbgrade.Items.Cast(Of String)())
                 Assert.DoesNotContain("Mathematics_Literacy", register.cmbsubject.Items.Cast(Of String)())
             End Sub)
    End Sub

    <Fact>
    Public Sub InsertsARecordAndRefusesMissingFieldsAndADuplicateID()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Using dialogs As New Dialogs()
                     register.txtid.Text = "T9"
                     ' With only the ID set, the required-field check refuses the insert before
                     ' anything is written.
                     register.btninsert.PerformClick()
                     Assert.Equal("Please complete required fields (ID, Phase, Title, Grade, Subject).", dialogs.Last)

                     FillRecord(register, "T9")
                     register.btninsert.PerformClick()
                     Assert.Equal("Record inserted successfully.", dialogs.Last)
                     ' The stored row must match the fields column by column, in the order
                     ' selected here.
                     Assert.Equal({"T9", "GET", "Numbers", "GRADE 09", "C", "2027", "Mathematics", "12", "15", "14"},
                                  Textbooks("SELECT ID, PHASE, TITLE, GRADE, CLASSNAME, CYCLE, SUBJECT, LEARNERS, TOTAL, GOOD FROM Table1 WHERE ID = 'T9'").Single())
                     Assert.Contains("T9", GridIds(register))
                     ' A successful insert adds the record to the grid and clears the fields.
                     Assert.Equal("", register.txtid.Text)

                     ' T1 already exists from Seed, so a second insert with that ID is refused and
                     ' the table still holds exactly one T1 row.
                     FillRecord(register, "T1")
                     register.btninsert.PerformClick()
                     Assert.Equal("Record with this ID already exists.", dialogs.Last)
                     Assert.Equal(1, Textbooks("SELECT COUNT(*) FROM Table1 WHERE ID = 'T1'").Single()(0))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ClickingARowFillsTheFields()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 ' Row index 1 is T2 because the grid keeps the seeded order. Every field, TORN
                 ' and NEED included, is filled from the clicked row, and the combo boxes are read
                 ' through Text.
                 ClickRow(register, 1)
                 Assert.Equal({"T2", "FET", "Words at Work", "GRADE 10", "B", "2026", "Home_Language", "20", "25", "25", "+0", "+5"},
                              {register.txtid.Text, register.cmbphase.Text, register.txttitle.Text, register.cmbgrade.Text, register.cmbclass.Text, register.txtcycle.Text,
                               register.cmbsubject.Text, register.txtlearners.Text, register.txttotal.Text, register.txtgood.Text, register.txttorn.Text, register.txtneed.Text})
             End Sub)
    End Sub

    <Fact>
    Public Sub UpdatesTheRecordInTheFieldsAndAsksForAnID()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Using dialogs As New Dialogs()
                     ' No row has been clicked yet, so the ID field is empty and the update is
                     ' refused.
                     register.btnUpdate.PerformClick()
                     Assert.Equal("Please select a record to update.", dialogs.Last)

                     ' Clicking row 0 loads T1 into the fields. Only the title and total are then
                     ' changed.
                     ClickRow(register, 0)
                     register.txttitle.Text = "Maths Tomorrow"
                     register.txttotal.Text = "40"
                     register.btnUpdate.PerformClick()
                     Assert.Equal("1 record(s) updated successfully.", dialogs.Last)
                     ' PHASE still reads GET, so the update writes the unchanged fields back
                     ' rather than blanking them.
                     Assert.Equal({"Maths Tomorrow", "40", "GET"}, Textbooks("SELECT TITLE, TOTAL, PHASE FROM Table1 WHERE ID = 'T1'").Single())
                     Assert.Equal("", register.txtid.Text)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub DeletesTheRecordInTheFieldsAndAsksForAnID()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Using dialogs As New Dialogs()
                     register.btnDelete.PerformClick()
                     Assert.Equal("Please select a record to delete.", dialogs.Last)

                     ClickRow(register, 0)
                     register.btnDelete.PerformClick()
                     Assert.Equal("Record deleted successfully.", dialogs.Last)
                     ' After T1 is deleted, both the table and the grid hold only T2, so a delete
                     ' also reloads the grid.
                     Assert.Equal({"T2"}, Textbooks("SELECT ID FROM Table1").Select(Function(r) r(0)))
                     Assert.Equal({"T2"}, GridIds(register))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub NewClearsTheFields()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 ClickRow(register, 0)
                 ' Clicking row 0 first puts text into the fields, so the assertions show that New
                 ' clears text boxes and the phase combo that were actually filled.
                 register.btnNew.PerformClick()
                 Assert.All({register.txtid, register.txttitle, register.txtcycle, register.txttotal, register.txtneed, register.txtissued}, Sub(box) Assert.Equal("", box.Text))
                 Assert.Equal("", register.cmbphase.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CalculatesNeedAndTorn()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 register.txttotal.Text = "30"
                 register.txtlearners.Text = "25"
                 register.txtgood.Text = "27"
                 register.Button1.PerformClick()
                 ' Worked case: NEED = total - learners = 30 - 25 = +5, and TORN = total - good =
                 ' 30 - 27 = +3. Both carry an explicit sign.
                 Assert.Equal(("+5", "+3"), (register.txtneed.Text, register.txttorn.Text))

                 ' A shortage shows negative, and text that is not a whole number counts as 0.
                 register.txtlearners.Text = "35"
                 register.txtgood.Text = "many"
                 register.Button1.PerformClick()
                 ' Learners 35 gives NEED = 30 - 35 = -5. Good 'many' counts as 0, so TORN = 30 -
                 ' 0 = +30.
                 Assert.Equal(("-5", "+30"), (register.txtneed.Text, register.txttorn.Text))
                 ' A negative NEED turns its text red.
                 Assert.Equal(Color.Red, register.txtneed.ForeColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub SearchesByTitleOrGrade()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 ' The lower-case 'words' finds the title 'Words at Work', so matching ignores
                 ' case.
                 register.txtSearch.Text = "words"
                 register.btnSearch.PerformClick()
                 Assert.Equal({"T2"}, GridIds(register))
                 ' 'GRADE 08' matches T1's grade rather than any title, so the search covers both
                 ' columns.
                 register.txtSearch.Text = "GRADE 08"
                 register.btnSearch.PerformClick()
                 Assert.Equal({"T1"}, GridIds(register))
                 ' The search box is emptied after the search runs.
                 Assert.Equal("", register.txtSearch.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub PutsTheIssueDateIntoItsField()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 ' Setting the picker's value alone fills txtissued. Its text is the current
                 ' culture's short date, so the expected text is built with ToShortDateString too.
                 register.DateTimePicker1.Value = New Date(2026, 3, 9)
                 Assert.Equal(New Date(2026, 3, 9).ToShortDateString(), register.txtissued.Text)
                 register.txtissued.Text = ""
                 ' With the box cleared, btnDate1 copies the picker's date into it again.
                 register.btnDate1.PerformClick()
                 Assert.Equal(New Date(2026, 3, 9).ToShortDateString(), register.txtissued.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SetsTheReturnDateOfEveryRecord()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Using dialogs As New Dialogs()
                     ' Only the date part is taken, because the message and the RETURN cells both
                     ' carry no time of day.
                     Dim day As Date = register.DateTimePicker2.Value.Date
                     register.btnUpdateReturnDate.PerformClick()
                     ' The message reports 2 records, both seeded rows, so the date is applied to
                     ' every record and not only to a selected one.
                     Assert.Equal($"2 record(s) updated with ReturnDate = {day.ToShortDateString()}", dialogs.Last)
                     Assert.Equal({day, day}, register.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("RETURN").Value))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ResetDeletesAllRecordsOnlyAfterYes()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 ' The first confirmation is answered No and the second Yes.
                 Using dialogs As New Dialogs(DialogResult.No, DialogResult.Yes)
                     register.btnReset.PerformClick()
                     ' After No, both rows remain.
                     Assert.Equal(2, Textbooks("SELECT COUNT(*) FROM Table1").Single()(0))
                     register.btnReset.PerformClick()
                     ' Skip(2) passes over the two confirmation prompts. What is left is exactly
                     ' the deleted count followed by the closing notice, so the No answer raised
                     ' nothing besides its prompt.
                     Assert.Equal({"2 record(s) deleted from the database.", "All records have been deleted."}, dialogs.Said.Skip(2))
                     Assert.Empty(Textbooks("SELECT * FROM Table1"))
                     Assert.Empty(GridIds(register))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub DeletesTheRecordsOfOneCycle()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Using dialogs As New Dialogs()
                     ' A cycle of spaces only is refused like an empty one.
                     register.txtDeleteCycle.Text = "  "
                     register.btnDeleteCycle.PerformClick()
                     Assert.Equal("Please enter a cycle.", dialogs.Last)

                     register.txtDeleteCycle.Text = "2025"
                     register.btnDeleteCycle.PerformClick()
                     ' Only T1 belongs to cycle 2025.
                     Assert.Equal("1 record(s) deleted.", dialogs.Last)
                     Assert.Equal({"T2"}, Textbooks("SELECT ID FROM Table1").Select(Function(r) r(0)))
                     Assert.Equal("", register.txtDeleteCycle.Text)

                     ' Stops the timer so that, once the database file is deleted on the next
                     ' line, only the button's delete touches the database.
                     register.Timer1.Stop()
                     File.Delete(Path.Combine(DataFolder, "handboek.mdb"))
                     register.txtDeleteCycle.Text = "2026"
                     register.btnDeleteCycle.PerformClick()
                     ' The failure is reported with the error prefix, and the box keeps its text
                     ' so the cycle can be retried.
                     Assert.Equal("Error deleting records: handboek.mdb not found", dialogs.Last)
                     Assert.Equal("2026", register.txtDeleteCycle.Text)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ExportsTheHomeLanguageAndMathematicsReport()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Dim pdf As String = Path.Combine(Path.GetTempPath(), "textbook-report.pdf")
                 ' Removes any earlier report so the assertions read a file written by this run.
                 File.Delete(pdf)
                 ' Given a path, Dialogs answers the save dialog with it.
                 Using dialogs As New Dialogs(pdf)
                     register.btnExport.PerformClick()
                     Assert.Equal("Report exported successfully.", dialogs.Last)
                 End Using
                 Dim text As String = PdfText(pdf)
                 ' Home Language holds only T2, with 25 books, and Mathematics only T1, with 28.
                 ' The shortage -2 is T1's NEED, and 53 = 28 + 25 is the grand total.
                 For Each expected In {"Home Language and Mathematics Textbook Report", "Greenfield High", "Home Language", "Mathematics", "GRADE 08", "Total Textbooks: 28", "Total Shortage: -2", "Total Textbooks: 53"}
                     ' Text drawn on a page appears as PDF literal strings in parentheses, so each
                     ' phrase is matched together with its brackets.
                     Assert.Contains("(" & expected & ")", text)
                 Next

                 ' The folder does not exist, so writing the report fails and the error message is
                 ' shown with its prefix.
                 Using dialogs As New Dialogs(Path.Combine(Path.GetTempPath(), "no-such-folder", "report.pdf"))
                     register.btnExport.PerformClick()
                     Assert.StartsWith("Error exporting report: ", dialogs.Last)
                 End Using
             End Sub)
    End Sub

    ''' <summary>The text drawing operators of every page of a PDF, where the strings stand as written.</summary>
    Friend Shared Function PdfText(file As String) As String
        Dim reader As New Global.iTextSharp.text.pdf.PdfReader(file)
        ' iTextSharp numbers pages from 1. Each page's raw content bytes are decoded with
        ' single-byte code page 1252, one character per byte, and the pages are joined with line
        ' feeds.
        Return String.Join(vbLf, Enumerable.Range(1, reader.NumberOfPages).Select(Function(page) Encoding.GetEncoding(1252).GetString(reader.GetPageContent(page))))
    End Function

    <Fact>
    Public Sub ExitsAfterYesAndShowsAbout()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 ' The About box gets OK, the first exit prompt No, and the second exit prompt
                 ' Yes.
                 Using dialogs As New Dialogs(DialogResult.OK, DialogResult.No, DialogResult.Yes)
                     register.AboutToolStripMenuItem.PerformClick()
                     Assert.Equal("THIS APPLICATION WAS WRITTEN BY JT SAMPLEMAN", dialogs.Last)
                     register.Button3.PerformClick()
                     Assert.Equal("Are you sure you want to exit system", dialogs.Last)
                     ' Answering No keeps the form open.
                     Assert.False(register.IsDisposed)
                     register.ExitToolStripMenuItem.PerformClick()
                     ' The menu exit asks again, which makes three dialogs in all; after Yes every
                     ' open form closes.
                     Assert.Equal(3, dialogs.Said.Count)
                     WaitFor(Function() Application.OpenForms.Count = 0)
                 End Using
                 ' Application.Exit leaves a quit for the thread's next message loop, which an empty one takes.
                 Using loopTaker As New Form()
                     loopTaker.ShowDialog()
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ItsButtonsOpenTheReportsExcelBackupAndLearnerScreens()
        OnUi(Sub()
                 Dim register = OpenRegister()
                 Using New Dialogs()
                     register.btnReport.PerformClick()
                     ' The report button opens Form2.
                     Assert.NotNull(Shown(Of Form2)())
                     register.btnexcel.PerformClick()
                     Assert.NotNull(Shown(Of Form4)())
                     ' btnexcel opens Form4 and hides the register, so the register is shown again
                     ' before the next button.
                     Assert.False(register.Visible)
                     register.Show()
                     register.btnBackup.PerformClick()
                     Assert.NotNull(Shown(Of Form5)())
                     ' The register is shown again after btnBackup as well, before Button2 opens
                     ' Form8.
                     register.Show()
                     register.Button2.PerformClick()
                     Assert.NotNull(Shown(Of Form8)())
                 End Using
             End Sub)
    End Sub
End Class
