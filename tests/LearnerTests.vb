Imports System.Reflection
Imports TEXTBOOK

''' <summary>Form8, the learner register and its buttons to the other screens.</summary>
Public Class LearnerTests
    Private Shared Function OpenLearners() As Form8
        Textbooks("INSERT INTO Table2 (SchoolName) VALUES ('Greenfield High')")
        Learners("INSERT INTO Table2 (ID, LEARNER, PHASE, GRADE, CLASSNAME, SUBJECT, CEMIS, Q1, LQ1, DQ1, ISSUED, [RETURN]) VALUES
            ('L1', 'Ann Smith', 'GET', 'GRADE 08', 'A', 'Mathematics', 'C100', '1', '0', '0', '2025-02-03 00:00:00', NULL),
            ('L2', 'Ben Jones', 'GET', 'GRADE 09', 'A', 'Mathematics', 'C200', '0', '0', '0', NULL, '2025-11-28 00:00:00'),
            ('L3', 'Cara Lee', 'GET', 'GRADE 08', 'B', 'Mathematics', 'C300', '0', '0', '0', NULL, NULL)")
        Dim screen As New Form8()
        screen.Show()
        screen.Timer1.Stop()
        Return screen
    End Function

    Private Shared Function GridIds(screen As Form8) As String()
        Return screen.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    Private Shared Sub Raise(grid As DataGridView, eventName As String, args As EventArgs)
        GetType(DataGridView).GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(grid, {args})
    End Sub

    <Fact>
    Public Sub ShowsTheLearnerRecords()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Assert.Equal({"L1", "L2", "L3"}, GridIds(screen))
                 Assert.Equal("Ann Smith", screen.DataGridView1.Rows(0).Cells(1).Value)
                 Assert.Equal(3, screen.HboekDataSet.Table2.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub InsertsOneRowPerCheckedSubjectAndRefusesBadInput()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Using dialogs As New Dialogs()
                     screen.btninsert.PerformClick()
                     Assert.Equal("⚠️ Please enter an ID before inserting.", dialogs.Last)

                     screen.cmbPhase.SelectedItem = "GET"
                     Assert.Contains("Mathematics", screen.CheckedListBox1.Items.Cast(Of String)())
                     screen.txtid.Text = "105"
                     screen.txtLearner.Text = "Dan Brown"
                     screen.cmbPhase.SelectedItem = "SP"
                     Assert.Contains("Natural_Sciences", screen.CheckedListBox1.Items.Cast(Of String)())
                     screen.btninsert.PerformClick()
                     Assert.Equal("⚠️ Please select at least one subject.", dialogs.Last)

                     screen.CheckedListBox1.SetItemChecked(0, True)
                     screen.CheckedListBox1.SetItemChecked(5, True)
                     screen.txtQ1.Text = "1"
                     screen.txtLQ2.Text = "2"
                     screen.btninsert.PerformClick()
                     Assert.Equal("❌ Please enter only 0 or 1 in the Q1–Q4, LQ1–LQ4, and DQ1–DQ4 fields.", dialogs.Last)
                     Assert.Equal(Color.LightPink, screen.txtLQ2.BackColor)

                     screen.txtLQ2.Text = "0"
                     screen.btninsert.PerformClick()
                     Assert.Equal("✅ Records inserted successfully.", dialogs.Last)

                     Learners("INSERT INTO Table2 (ID) VALUES ('106-1')")
                     screen.txtid.Text = "106"
                     screen.cmbPhase.SelectedItem = "FP"
                     screen.CheckedListBox1.SetItemChecked(0, True)
                     screen.CheckedListBox1.SetItemChecked(4, True)
                     screen.btninsert.PerformClick()
                     Assert.StartsWith("❌ Error inserting record: ", dialogs.Last)
                     Assert.Equal("106", screen.txtid.Text)
                 End Using
                 Assert.Equal({({"105", "Dan Brown", "SP", "Home_Language", "1"}), ({"105-1", "Dan Brown", "SP", "Mathematics", "1"})},
                              Learners("SELECT ID, LEARNER, PHASE, SUBJECT, Q1 FROM Table2 WHERE LEARNER = 'Dan Brown' ORDER BY ID"))
                 Assert.Empty(Learners("SELECT ID FROM Table2 WHERE ID = '106'"))
                 Assert.Equal(5, screen.DataGridView1.Rows.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub ARowFillsTheFieldsToUpdateDeleteOrClear()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Using dialogs As New Dialogs()
                     Raise(screen.DataGridView1, "CellClick", New DataGridViewCellEventArgs(0, 0))
                     Assert.Equal({"L1", "Ann Smith", "GRADE 08", "A", "C100", "1", New Date(2025, 2, 3).ToShortDateString(), ""},
                                  {screen.txtid.Text, screen.txtLearner.Text, screen.cmbGrade.Text, screen.cmbClassname.Text, screen.txtCemis.Text, screen.txtQ1.Text, screen.txtissued.Text, screen.txtreturn.Text})

                     screen.txtLearner.Text = "Ann Smith-Jones"
                     screen.btnUpdate.PerformClick()
                     Assert.Equal("1 record(s) updated successfully.", dialogs.Last)
                     Assert.Equal("Ann Smith-Jones", Learners("SELECT LEARNER FROM Table2 WHERE ID = 'L1'").Single()(0))
                     Assert.Equal("", screen.txtid.Text)

                     screen.txtid.Text = "L9"
                     screen.btnDelete.PerformClick()
                     Assert.Equal("No record found with the given ID.", dialogs.Last)
                     screen.txtid.Text = "L2"
                     screen.btnDelete.PerformClick()
                     Assert.Equal("Record deleted successfully.", dialogs.Last)
                     Assert.Equal({"L1", "L3"}, GridIds(screen))

                     Raise(screen.DataGridView1, "CellClick", New DataGridViewCellEventArgs(0, 1))
                     screen.btnNew.PerformClick()
                     Assert.Equal({"", "", "", "0"}, {screen.txtid.Text, screen.txtLearner.Text, screen.txtCemis.Text, screen.txtQ1.Text})
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub SearchesByGradeAndClassAndShowsAllAgainAfterTenSeconds()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Using dialogs As New Dialogs()
                     screen.btnSearch.PerformClick()
                     Assert.Equal("Please select at least Grade or Class before searching.", dialogs.Last)

                     screen.cmbGrade.Text = "GRADE 08"
                     screen.btnSearch.PerformClick()
                     Assert.Equal({"L1", "L3"}, GridIds(screen))
                     screen.cmbClassname.Text = "B"
                     screen.Timer1.Start()
                     screen.btnSearch.PerformClick()
                     Assert.Equal({"L3"}, GridIds(screen))
                     Assert.Equal(10000, screen.searchTimer.Interval)
                     Assert.False(screen.Timer1.Enabled)
                 End Using
                 screen.searchTimer.Interval = 100
                 WaitFor(Function() GridIds(screen).Length = 3)
                 Assert.True(screen.Timer1.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub PutsIssuedAndReturnedDatesAndReturnsAllOpenRecords()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 screen.DateTimePicker1.Value = New Date(2026, 1, 15)
                 screen.DateTimePicker2.Value = New Date(2026, 11, 30)
                 screen.btnissued.PerformClick()
                 screen.btnreturn.PerformClick()
                 Assert.Equal({New Date(2026, 1, 15).ToShortDateString(), New Date(2026, 11, 30).ToShortDateString()}, {screen.txtissued.Text, screen.txtreturn.Text})

                 Using dialogs As New Dialogs()
                     screen.btnreturnall.PerformClick()
                     Assert.Equal($"2 record(s) updated with ReturnDate = {New Date(2026, 11, 30).ToShortDateString()}", dialogs.Last)
                 End Using
                 Assert.Equal({New Date(2026, 11, 30), New Date(2025, 11, 28), New Date(2026, 11, 30)},
                              screen.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(22).Value))
             End Sub)
    End Sub

    <Fact>
    Public Sub ResetDeletesAllLearnerRecordsAfterYes()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Using dialogs As New Dialogs(DialogResult.No, DialogResult.Yes)
                     screen.btnReset.PerformClick()
                     Assert.Equal(3, screen.DataGridView1.Rows.Count)
                     screen.btnReset.PerformClick()
                     Assert.Equal("All records have been deleted.", dialogs.Last)
                 End Using
                 Assert.Empty(Learners("SELECT * FROM Table2"))
                 Assert.Empty(GridIds(screen))
             End Sub)
    End Sub

    <Fact>
    Public Sub ExportsTheLearnerListPdf()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Dim pdf As String = Path.Combine(Path.GetTempPath(), "learner-list.pdf")
                 File.Delete(pdf)
                 Using dialogs As New Dialogs(pdf)
                     screen.btnExport.PerformClick()
                     Assert.Equal("Learner list exported successfully!", dialogs.Last)
                 End Using
                 Dim text As String = RegisterTests.PdfText(pdf)
                 For Each expected In {"Learner List Report", "Greenfield High", "Ann Smith", "Cara Lee", "C300"}
                     Assert.Contains("(" & expected & ")", text)
                 Next

                 Using dialogs As New Dialogs(Path.Combine(Path.GetTempPath(), "no-such-folder", "learners.pdf"))
                     screen.btnExport.PerformClick()
                     Assert.StartsWith("Error exporting learner list: ", dialogs.Last)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub GridCellsQ1ToDQ4TakeOnly0Or1()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Dim validating = GetType(DataGridViewCellValidatingEventArgs).GetConstructors(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Single()
                 Using dialogs As New Dialogs()
                     Dim refused = CType(validating.Invoke({12, 0, "2"}), DataGridViewCellValidatingEventArgs)
                     Raise(screen.DataGridView1, "CellValidating", refused)
                     Assert.True(refused.Cancel)
                     Assert.Equal("Only 0 or 1 is allowed in this field. It cannot be left blank.", dialogs.Last)

                     For Each allowed In {CType(validating.Invoke({12, 0, "1"}), DataGridViewCellValidatingEventArgs), CType(validating.Invoke({1, 0, "Ann"}), DataGridViewCellValidatingEventArgs)}
                         Raise(screen.DataGridView1, "CellValidating", allowed)
                         Assert.False(allowed.Cancel)
                     Next
                     Assert.Single(dialogs.Said)

                     ' A tick keeps a cell that is being edited, and reloads nothing while the screen is hidden.
                     Dim tick = Sub() GetType(Form8).GetMethod("Timer1_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(screen, {Nothing, EventArgs.Empty})
                     screen.DataGridView1.CurrentCell = screen.DataGridView1.Rows(0).Cells(9)
                     screen.DataGridView1.BeginEdit(True)
                     tick()
                     Assert.True(screen.DataGridView1.IsCurrentCellInEditMode)
                     screen.DataGridView1.EndEdit()
                     screen.Hide()
                     Learners("INSERT INTO Table2 (ID) VALUES ('L4')")
                     tick()
                     Assert.Equal(3, screen.DataGridView1.Rows.Count)
                     screen.Show()
                     tick()
                     Assert.Equal(4, screen.DataGridView1.Rows.Count)
                     Assert.Single(dialogs.Said)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ItsButtonsOpenTheExcelReportsBackupAndTextbookScreens()
        OnUi(Sub()
                 Dim screen = OpenLearners()
                 Using New Dialogs()
                     screen.btnexcel.PerformClick()
                     Assert.NotNull(Shown(Of Form9)())
                     Assert.False(screen.Visible)
                     screen.Show()
                     screen.btnReport.PerformClick()
                     Assert.NotNull(Shown(Of Form10)())
                     screen.Show()
                     screen.btnBackup.PerformClick()
                     Assert.NotNull(Shown(Of Form6)())
                     screen.Button1.PerformClick()
                     Assert.NotNull(Shown(Of Form1)())
                     Assert.True(screen.IsDisposed)
                 End Using
             End Sub)
    End Sub
End Class
