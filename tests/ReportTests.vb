Imports Microsoft.Reporting.WinForms
Imports TEXTBOOK

''' <summary>The report screens: Form2's textbook reports and Form10's learner reports.</summary>
Public Class ReportTests
    Private Shared Sub Seed()
        ' T2 is inserted before T1, and the learners as L2, L1, L3, so a report that keeps
        ' insertion order can be told apart from one that sorts by ID.
        Textbooks("INSERT INTO Table2 (SchoolName) VALUES ('Greenfield High');
            INSERT INTO Table1 (ID, PHASE, TITLE, GRADE, CLASSNAME, CYCLE) VALUES
            ('T2', 'FET', 'Words at Work', 'GRADE 10', 'B', '2026'), ('T1', 'GET', 'Maths Today', 'GRADE 08', 'A', '2025')")
        ' Two learners share CEMIS C100 and two are in GRADE 08, which gives the CEMIS search and
        ' the grade sorting more than one match.
        Learners("INSERT INTO Table2 (ID, LEARNER, GRADE, CLASSNAME, CEMIS) VALUES
            ('L2', 'Ben Jones', 'GRADE 09', 'A', 'C200'), ('L1', 'Ann Smith', 'GRADE 08', 'B', 'C100'), ('L3', 'Cara Lee', 'GRADE 08', 'A', 'C100')")
    End Sub

    ''' <summary>What the viewer shows: its heading lines, and the first column of its rows.</summary>
    Private Shared Function Shown(viewer As ReportViewer) As (Heading As String, Rows As String())
        ' Single() requires the viewer to hold exactly one label and one grid. The label carries
        ' all heading lines, so tests check parts of it with Contains.
        Dim heading = viewer.Controls.OfType(Of Label)().Single().Text
        Dim grid = viewer.Controls.OfType(Of DataGridView)().Single()
        Return (heading, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
    End Function

    Private Shared Function OpenReports() As Form2
        Seed()
        Dim reports As New Form2()
        reports.Show()
        Return reports
    End Function

    <Fact>
    Public Sub Raport1ShowsAllTextbooksWithTheSchoolName()
        OnUi(Sub()
                 OpenReports().Raport1ToolStripMenuItem.PerformClick()
                 Dim report = Harness.Shown(Of Raport1)()
                 ' Raport1 opens as an MDI child of Form2.
                 Assert.IsType(Of Form2)(report.MdiParent)
                 Dim view = Shown(report.ReportViewer1)
                 Assert.Contains("SchoolName: Greenfield High", view.Heading)
                 ' Rows keep insertion order, T2 then T1, instead of being sorted by ID.
                 Assert.Equal({"T2", "T1"}, view.Rows)
             End Sub)
    End Sub

    <Fact>
    Public Sub Raport2ShowsAllTextbooksWithTheSchoolName()
        OnUi(Sub()
                 Dim reports = OpenReports()
                 reports.Raport2ToolStripMenuItem.PerformClick()
                 Dim view = Shown(Harness.Shown(Of Raport2)().ReportViewer1)
                 Assert.Contains("SchoolName: Greenfield High", view.Heading)
                 Assert.Equal({"T2", "T1"}, view.Rows)
                 Harness.Shown(Of Raport2)().BACKToolStripMenuItem.PerformClick()
                 ' T3 is added after the report was closed with BACK. Reopening Raport2 lists it,
                 ' so the report reads the database each time it opens.
                 Textbooks("INSERT INTO Table1 (ID, TITLE) VALUES ('T3', 'Atlas')")
                 reports.Raport2ToolStripMenuItem.PerformClick()
                 Assert.Equal({"T2", "T1", "T3"}, Shown(Harness.Shown(Of Raport2)().ReportViewer1).Rows)
             End Sub)
    End Sub

    <Fact>
    Public Sub Form7ReportsTextbooksByPhaseGradeAndClass()
        OnUi(Sub()
                 OpenReports().Form7ToolStripMenuItem.PerformClick()
                 Dim report = Harness.Shown(Of Form7)()
                 Using dialogs As New Dialogs()
                     report.cmbphase.SelectedItem = "FET"
                     report.cmbgrade.SelectedItem = "GRADE 11"
                     report.btnGenerateReport.PerformClick()
                     ' No seeded row is FET Grade 11, so a message is shown instead of a report.
                     Assert.Equal("No data found for the selected filters.", dialogs.Last)

                     report.cmbphase.SelectedItem = "GET"
                     report.cmbgrade.SelectedItem = "GRADE 08"
                     ' Phase GET, grade 08 and class A together match only T1.
                     report.cmbclassname.SelectedItem = "A"
                     report.btnGenerateReport.PerformClick()
                     Dim view = Shown(report.ReportViewer1)
                     Assert.Equal({"T1"}, view.Rows)
                     Assert.Contains("SchoolName: Greenfield High", view.Heading)
                     Assert.Contains("GRADE: GRADE 08", view.Heading)

                     ' With the database file gone, the same click reports the fetch error.
                     File.Delete(Path.Combine(DataFolder, "handboek.mdb"))
                     report.btnGenerateReport.PerformClick()
                     Assert.StartsWith("Error fetching filtered data.", dialogs.Last)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub InventoryReportsTheTextbooksOfOneCycle()
        OnUi(Sub()
                 OpenReports().INVENTORYToolStripMenuItem.PerformClick()
                 Dim report = Harness.Shown(Of INVENTORY)()
                 Using dialogs As New Dialogs()
                     report.cmbCycle.SelectedItem = "2030"
                     report.btnGenerate.PerformClick()
                     ' No seeded row has cycle 2030.
                     Assert.Equal("No data found for the selected cycle.", dialogs.Last)

                     report.cmbCycle.SelectedItem = "2026"
                     report.btnGenerate.PerformClick()
                     Dim view = Shown(report.ReportViewer1)
                     ' Only T2 belongs to cycle 2026, and the heading names the cycle.
                     Assert.Equal({"T2"}, view.Rows)
                     Assert.Contains("CYCLE: 2026", view.Heading)
                     Assert.Contains("SchoolName: Greenfield High", view.Heading)

                     File.Delete(Path.Combine(DataFolder, "handboek.mdb"))
                     report.btnGenerate.PerformClick()
                     Assert.StartsWith("Error loading data: ", dialogs.Last)
                 End Using
             End Sub)
    End Sub

    ''' <summary>
    ''' Seeds, opens Form10, ticks the radio button the caller picks and loads the report, so every
    ''' learner report is reached the same way.
    ''' </summary>
    Private Shared Function OpenLearnerReport(choice As Func(Of Form10, RadioButton)) As Form10
        Seed()
        Dim reports As New Form10()
        reports.Show()
        choice(reports).Checked = True
        reports.btnLoadReport.PerformClick()
        Return reports
    End Function

    <Fact>
    Public Sub Form10ReportsAllLearnersOnOpening()
        OnUi(Sub()
                 Seed()
                 Dim reports As New Form10()
                 reports.Show()
                 ' Form10 lists all learners in insertion order as soon as it is shown, without a
                 ' button press.
                 Assert.Equal({"L2", "L1", "L3"}, Shown(reports.ReportViewer1).Rows)
             End Sub)
    End Sub

    <Fact>
    Public Sub TextbooksPerClassReportsLearnersByGradeAndClass()
        OnUi(Sub()
                 OpenLearnerReport(Function(f) f.RadioButton1)
                 Dim view = Shown(Harness.Shown(Of Reportlearner)().ReportViewer1)
                 ' Rows are ordered by grade, then class: L3 (GRADE 08, A), L1 (GRADE 08, B), L2
                 ' (GRADE 09, A).
                 Assert.Equal({"L3", "L1", "L2"}, view.Rows)
                 Assert.Contains("SchoolName: Greenfield High", view.Heading)
             End Sub)
    End Sub

    <Fact>
    Public Sub Form11ReportsTheLearnersTextbooksIssuedAndReturned()
        OnUi(Sub()
                 OpenLearnerReport(Function(f) f.RadioButton2)
                 Dim view = Shown(Harness.Shown(Of Form11)().ReportViewer1)
                 ' Rows keep insertion order.
                 Assert.Equal({"L2", "L1", "L3"}, view.Rows)
                 Assert.Contains("SchoolName: Greenfield High", view.Heading)
             End Sub)
    End Sub

    <Fact>
    Public Sub CemisReportsTitlesAndTotalsPerClass()
        OnUi(Sub()
                 OpenLearnerReport(Function(f) f.RadioButton3)
                 Dim view = Shown(Harness.Shown(Of cemis)().ReportViewer1)
                 Assert.Equal({"L2", "L1", "L3"}, view.Rows)
                 Assert.Contains("SchoolName: Greenfield High", view.Heading)
                 Harness.Shown(Of cemis)().BACKToolStripMenuItem.PerformClick()
                 ' L4 is added after the report was closed with BACK. Form10 is still open, so the
                 ' same radio button and load reopen cemis, and L4 now appears.
                 Learners("INSERT INTO Table2 (ID, LEARNER) VALUES ('L4', 'Dan Brown')")
                 Dim reports = Harness.Shown(Of Form10)()
                 reports.RadioButton3.Checked = True
                 reports.btnLoadReport.PerformClick()
                 Assert.Equal({"L2", "L1", "L3", "L4"}, Shown(Harness.Shown(Of cemis)().ReportViewer1).Rows)
             End Sub)
    End Sub

    <Fact>
    Public Sub Form12SearchesByCemisNumber()
        OnUi(Sub()
                 OpenLearnerReport(Function(f) f.RadioButton4)
                 Dim search = Harness.Shown(Of Form12)()
                 Using dialogs As New Dialogs()
                     search.btnGenerateReport.PerformClick()
                     ' An empty CEMIS box is refused before any query runs.
                     Assert.Equal("Please enter a valid Cemis number.", dialogs.Last)
                     search.txtCemisNumber.Text = "C999"
                     search.btnGenerateReport.PerformClick()
                     Assert.Equal("No data found for the specified Cemis number.", dialogs.Last)

                     ' The surrounding spaces are trimmed, so ' C100 ' finds L1 and L3 in
                     ' insertion order, and the heading shows the trimmed number.
                     search.txtCemisNumber.Text = " C100 "
                     search.btnGenerateReport.PerformClick()
                     Dim view = Shown(search.ReportViewer1)
                     Assert.Equal({"L1", "L3"}, view.Rows)
                     Assert.Contains("CemisNumber: C100", view.Heading)
                     Assert.Contains("SchoolName: Greenfield High", view.Heading)
                 End Using
             End Sub)
    End Sub
End Class
