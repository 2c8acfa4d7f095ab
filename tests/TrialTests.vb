Imports TEXTBOOK

''' <summary>Form3, the trial and school screen the program starts with.</summary>
Public Class TrialTests
    <Fact>
    Public Sub RegistersTheSchoolNameAndUpdatesIt()
        OnUi(Sub()
                 Using dialogs As New Dialogs()
                     ' With no school row seeded, showing Form3 asks for a school name and leaves
                     ' btnStart disabled.
                     Dim screen As New Form3()
                     screen.Show()
                     Assert.Equal("Please enter your school name to start the trial.", dialogs.Last)
                     Assert.False(screen.btnStart.Enabled)

                     screen.btnInsert.PerformClick()
                     Assert.Equal("Please enter a school name.", dialogs.Last)

                     screen.txtSchoolName.Text = "Greenfield High"
                     ' Saving the first school enables btnStart.
                     screen.btnInsert.PerformClick()
                     Assert.Equal("School saved successfully. Trial started.", dialogs.Last)
                     Assert.True(screen.btnStart.Enabled)

                     screen.txtSchoolName.Text = "Hillside High"
                     ' A second save replaces the single school row instead of adding another.
                     screen.btnInsert.PerformClick()
                     Assert.Equal("School updated successfully.", dialogs.Last)
                     Assert.Equal({"Hillside High"}, Textbooks("SELECT SchoolName FROM Table2").Select(Function(r) r(0)))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub StartsThroughTheTrialAndClosesOnAWrongKey()
        OnUi(Sub()
                 ' Trial begins at 2, and each successful start lowers it by one.
                 Global.TEXTBOOK.My.MySettings.Default.Tend = "No"
                 Global.TEXTBOOK.My.MySettings.Default.Trial = 2
                 Using dialogs As New Dialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK, "NOT-A-KEY", DialogResult.OK)
                     Dim screen As New Form3()
                     screen.Show()
                     ' btnStart is enabled by hand so the click reaches the school-name check.
                     screen.btnStart.Enabled = True
                     screen.btnStart.PerformClick()
                     Assert.Equal("You must enter a school name first.", dialogs.Last)
                     Assert.Null(Shown(Of Form1)())

                     Textbooks("INSERT INTO Table2 (SchoolName) VALUES ('Greenfield High')")
                     ' With a school saved, the start lowers Trial from 2 to 1, shows the value in
                     ' Label2, opens Form1 and hides Form3, all without a dialog.
                     screen.btnStart.PerformClick()
                     Assert.Equal(1, Global.TEXTBOOK.My.MySettings.Default.Trial)
                     Assert.Equal("1", screen.Label2.Text)
                     Assert.NotNull(Shown(Of Form1)())
                     Assert.False(screen.Visible)

                     screen.Show()
                     ' Trial goes from 1 to 0 and the trial expires. The key prompt receives
                     ' 'NOT-A-KEY', so the screen is disposed and Tend stays No.
                     screen.btnStart.PerformClick()
                     Assert.Equal(0, Global.TEXTBOOK.My.MySettings.Default.Trial)
                     ' Skip(2) passes over the opening name prompt and the 'school name first'
                     ' message.
                     Assert.Equal({"Your trial has expired. Please obtain a valid key.", "Please enter your activation key", "Invalid Key. Application will close."}, dialogs.Said.Skip(2))
                     Assert.Equal("No", Global.TEXTBOOK.My.MySettings.Default.Tend)
                     Assert.True(screen.IsDisposed)
                 End Using
             End Sub)
    End Sub
End Class
