''' <summary>
''' The reports menu: the MDI form that the report screens are shown in and go back to.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Setting MdiParent before Show makes the report open inside this form's client area. Activate
    ''' then brings it to the front if it is already open behind another report.
    ''' </summary>
    Private Sub ShowReport(report As Form)
        report.MdiParent = Me
        report.Show()
        report.Activate()
    End Sub

    Private Sub Raport1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Raport1ToolStripMenuItem.Click
        ShowReport(Raport1)
    End Sub

    Private Sub Raport2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Raport2ToolStripMenuItem.Click
        ShowReport(Raport2)
    End Sub

    Private Sub Form7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Form7ToolStripMenuItem.Click
        ShowReport(Form7)
    End Sub

    Private Sub INVENTORYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles INVENTORYToolStripMenuItem.Click
        ShowReport(INVENTORY)
    End Sub

    ''' <summary>
    ''' Form1 is shown before this form closes, so a window stays on screen during the switch.
    ''' </summary>
    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        ' Only a Yes answer exits. Application.Exit closes every open form, including the report
        ' windows inside this one.
        If MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub
End Class
