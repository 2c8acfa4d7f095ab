Imports TEXTBOOK

''' <summary>Form5 and Form6, the backups of the textbook and learner databases.</summary>
Public Class BackupTests
    Private Shared Function ItemsOf(list As CheckedListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub BacksUpListsRemovesAndRestoresTheTextbookDatabase()
        OnUi(Sub()
                 If Directory.Exists("C:\Backup") Then Directory.Delete("C:\Backup", True)
                 Textbooks("INSERT INTO Table1 (ID, TITLE) VALUES ('T1', 'Kept in the backup')")
                 Using dialogs As New Dialogs()
                     Dim backup As New Form5()
                     backup.Show()
                     Assert.Equal("The directory does not exist: C:\Backup", dialogs.Last)
                     backup.btnBackups.PerformClick()
                     Assert.Equal({"The directory does not exist: C:\Backup", "The directory does not exist: C:\Backup"}, dialogs.Said)
                     backup.btnMakeNewFolder.PerformClick()
                     Assert.Equal("Folder created successfully", dialogs.Last)

                     backup.btnBackup.PerformClick()
                     Assert.Equal("Please enter a backup name.", dialogs.Last)
                     backup.TextBox1.Text = "term1"
                     backup.btnBackup.PerformClick()
                     Assert.StartsWith("✅ Backup created successfully as term1_", dialogs.Last)

                     File.Copy(Path.Combine(DataFolder, "hboek.mdb"), Path.Combine("C:\Backup", "learners.mdb"))
                     backup.btnBackups.PerformClick()
                     Dim saved As String = ItemsOf(backup.CheckedListBox1).Single(Function(n) n.StartsWith("term1_"))
                     Assert.Contains("learners.mdb", ItemsOf(backup.CheckedListBox1))

                     backup.CheckedListBox1.SelectedItem = "learners.mdb"
                     backup.btnRestore.PerformClick()
                     Assert.Equal("❌ Wrong backup file: 'Table1' not found.", dialogs.Last)

                     backup.CheckedListBox1.SetItemChecked(backup.CheckedListBox1.Items.IndexOf("learners.mdb"), True)
                     backup.btnRemove.PerformClick()
                     Assert.False(File.Exists(Path.Combine("C:\Backup", "learners.mdb")))
                     Assert.DoesNotContain("learners.mdb", ItemsOf(backup.CheckedListBox1))

                     Textbooks("DELETE FROM Table1; INSERT INTO Table1 (ID, TITLE) VALUES ('T2', 'Added later')")
                     backup.btnHome.PerformClick()
                     Dim register = Shown(Of Form1)()
                     register.Timer1.Stop()
                     Assert.Equal("T2", register.DataGridView1.Rows(0).Cells(0).Value)
                     backup.CheckedListBox1.SelectedItem = saved
                     backup.btnRestore.PerformClick()
                     Assert.Equal({"✅ Backup file has been restored successfully.", "✅ Restored database loaded successfully!"}, dialogs.Said.Skip(dialogs.Said.Count - 2))
                     Assert.Equal({"Kept in the backup"}, Textbooks("SELECT TITLE FROM Table1").Select(Function(r) r(0)))
                     Assert.Equal({"T1"}, register.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
                     Assert.Same(register, Shown(Of Form1)())
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub BacksUpListsRemovesAndRestoresTheLearnerDatabase()
        OnUi(Sub()
                 If Directory.Exists("C:\Backup\LEARNERS") Then Directory.Delete("C:\Backup\LEARNERS", True)
                 Learners("INSERT INTO Table2 (ID, LEARNER) VALUES ('L1', 'Kept in the backup')")
                 Using dialogs As New Dialogs()
                     Dim backup As New Form6()
                     backup.Show()
                     backup.btnBackups.PerformClick()
                     Assert.Equal("The directory does not exist: C:\Backup\LEARNERS", dialogs.Last)
                     backup.btnMakeNewFolder.PerformClick()
                     Assert.Equal("Folder created successfully", dialogs.Last)

                     backup.btnBackup.PerformClick()
                     Assert.Equal("Please enter a backup name.", dialogs.Last)
                     backup.txtBackup.Text = "term1"
                     backup.btnBackup.PerformClick()
                     Assert.StartsWith("✅ Backup created successfully as term1_", dialogs.Last)

                     Sql(Path.Combine("C:\Backup\LEARNERS", "textbooks.mdb"), "CREATE TABLE Table1 (ID TEXT)")
                     backup.btnBackups.PerformClick()
                     Dim saved As String = ItemsOf(backup.CheckedListBox1).Single(Function(n) n.StartsWith("term1_"))

                     backup.CheckedListBox1.SelectedItem = "textbooks.mdb"
                     backup.btnRestore.PerformClick()
                     Assert.Equal("❌ Wrong backup file: 'Table2' not found.", dialogs.Last)
                     Assert.Equal(1, Learners("SELECT COUNT(*) FROM Table2").Single()(0))

                     backup.CheckedListBox1.SetItemChecked(backup.CheckedListBox1.Items.IndexOf("textbooks.mdb"), True)
                     backup.btnRemove.PerformClick()
                     Assert.Equal({saved}, ItemsOf(backup.CheckedListBox1).Where(Function(n) n <> "hboek.mdb"))

                     Learners("DELETE FROM Table2")
                     backup.CheckedListBox1.SelectedItem = saved
                     backup.btnRestore.PerformClick()
                     Assert.Equal("✅ Backup file has been restored to HSTB\hboek.mdb successfully.", dialogs.Last)
                     Assert.Equal({"Kept in the backup"}, Learners("SELECT LEARNER FROM Table2").Select(Function(r) r(0)))
                 End Using
             End Sub)
    End Sub
End Class
