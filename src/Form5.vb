' Windows Forms screen that keeps copies of an Access database file in a fixed backup folder.
' Backup copies the live database from the common application data folder into that folder, then
' renames it with the user's name plus a timestamp. The list button fills the checked list with
' the folder's file names, and Remove and Restore read those names back. Restore checks that the
' chosen file opens through the ACE OLE DB provider and holds a table named Table1, copies the
' current database aside, overwrites it and calls Form1.LoadRestoredDatabase. The remaining
' handlers navigate to Form1 or confirm before exiting.
Imports System.Data.OleDb
Imports System.IO
Public Class Form5
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim startPath As String = "C:\Backup"
        If Directory.Exists(startPath) Then
            Dim files() As String = Directory.GetFiles(startPath)

        Else
            MessageBox.Show("The directory does not exist: " & startPath)
        End If

        ' Implicit conversion to Integer rounds the scaled size, so a working area 1920 by 1040
        ' gives a form 1536 by 832.
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width * 0.8
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height * 0.8
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub


    ''' <summary>
    ''' Form1 is shown without hiding or closing this form, so both stay open.
    ''' </summary>
    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        Form1.Show()
    End Sub

    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Try
            ' Restore overwrites this same path, so backup and restore must build it identically.
            Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb") ' הנתיב למסד הנתונים המקורי
            Dim backupFolder As String = "C:\Backup" ' תיקיית הגיבוי

            If Not Directory.Exists(backupFolder) Then Directory.CreateDirectory(backupFolder)

            Dim inputName As String = TextBox1.Text.Trim()
            ' Trim runs first, so a name of only spaces is rejected, though the folder may already
            ' have been created above.
            If String.IsNullOrWhiteSpace(inputName) Then
                MessageBox.Show("Please enter a backup name.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim fileName = Path.GetFileName(dbPath)
            Dim tempPath = Path.Combine(backupFolder, fileName)
            ' The copy first lands under the database's own file name, overwriting any file of
            ' that name already in the backup folder, and is renamed below.
            File.Copy(dbPath, tempPath, True)

            ' Hyphens and an underscore separate the parts because colons are not allowed in
            ' Windows file names; a name of weekly becomes weekly_, then the date and time, then
            ' .mdb.
            Dim timestamp As String = DateTime.Now.ToString("yyyy-MM-dd_HH-mm-ss")
            Dim backupName As String = String.Format("{0}_{1}.mdb", inputName, timestamp)
            Dim finalPath As String = Path.Combine(backupFolder, backupName)

            ' File.Move throws if the target exists, which happens only when the same name is used
            ' twice within one second.
            If File.Exists(finalPath) Then File.Delete(finalPath)
            File.Move(tempPath, finalPath)

            MessageBox.Show("✅ Backup created successfully as " & backupName, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBox1.Text = ""
        Catch ex As Exception
            ' Nothing is rolled back, so a failed rename leaves the temporary copy in the backup
            ' folder.
            MessageBox.Show("❌ Error during backup: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub btnMakeNewFolder_Click(sender As Object, e As EventArgs) Handles btnMakeNewFolder.Click
        Dim folderPath As String = "C:\Backup"


        If Not Directory.Exists(folderPath) Then
            Directory.CreateDirectory(folderPath)
            MessageBox.Show("Folder created successfully")
        Else
            MessageBox.Show("Folder already exists")
        End If
    End Sub

    Private Sub btnBackups_Click(sender As Object, e As EventArgs) Handles btnBackups.Click
        ' Clearing first keeps repeated clicks from duplicating entries; every file is listed,
        ' whatever its extension.
        CheckedListBox1.Items.Clear()

        Dim backupFolder As String = "C:\Backup"
        If Not Directory.Exists(backupFolder) Then
            MessageBox.Show("The directory does not exist: " & backupFolder)
            Return
        End If

        Dim files() As String = Directory.GetFiles(backupFolder)

        For Each file As String In files
            CheckedListBox1.Items.Add(Path.GetFileName(file))
        Next
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        ' Walking backwards keeps the indices of unvisited items stable while RemoveAt shifts the
        ' later ones down.
        For i As Integer = CheckedListBox1.Items.Count - 1 To 0 Step -1
            If CheckedListBox1.GetItemChecked(i) Then
                Dim fileName As String = CheckedListBox1.Items(i).ToString()
                Dim filePath As String = System.IO.Path.Combine("C:\Backup", fileName)
                If IO.File.Exists(filePath) Then
                    Try
                        IO.File.Delete(filePath)
                    Catch ex As Exception
                        MessageBox.Show($"❌ Could not delete {fileName}:{vbCrLf}{ex.Message}",
                                        "Delete Error",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
                    End Try
                End If

                ' The entry leaves the list even when the delete failed or the file was already
                ' gone, until the list is refreshed.
                CheckedListBox1.Items.RemoveAt(i)
            End If
        Next

    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Home button, this closes the form rather than leaving it open.
    ''' </summary>
    Private Sub BackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackToolStripMenuItem.Click
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs)
        Form1.Show()

    End Sub

    Private Sub PictureBox1_Click_2(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form1.Show()
    End Sub

    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        ' The highlighted item is used, not the checked boxes, so ticking a box alone does not
        ' choose a file.
        If CheckedListBox1.SelectedItem Is Nothing Then
            MessageBox.Show("Please select a backup file to restore.", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim selectedFile As String = CheckedListBox1.SelectedItem.ToString()
        Dim backupFolder As String = "C:\Backup"
        Dim sourcePath As String = Path.Combine(backupFolder, selectedFile)
        Dim destinationPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")

        Try
            ' Validate backup file
            If Not File.Exists(sourcePath) Then
                MessageBox.Show("Backup file not found: " & sourcePath, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Connect to Access to check Table1
            Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & sourcePath & ";"
            ' The file must open through the ACE provider, so a non-Access file raises an error
            ' and reaches the outer Catch; Using closes the connection before the file is copied.
            Using conn As New OleDb.OleDbConnection(connectionString)
                conn.Open()
                Dim tableCheck As DataTable = conn.GetSchema("Tables")
                ' The match ignores case, so a table listed as TABLE1 also passes.
                Dim table1Exists = tableCheck.AsEnumerable().Any(
                Function(row) row("TABLE_NAME").ToString().ToLower() = "table1"
            )


                If Not table1Exists Then
                    MessageBox.Show("❌ Wrong backup file: 'Table1' not found.", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' This Return and the earlier ones skip the Me.Close at the end, leaving the
                    ' form open for another choice.
                    Return
                End If
            End Using

            ' Ensure target folder exists
            Dim targetFolder As String = Path.GetDirectoryName(destinationPath)
            If Not Directory.Exists(targetFolder) Then
                Directory.CreateDirectory(targetFolder)
            End If

            ' Ensure backup folder exists
            If Not Directory.Exists(backupFolder) Then
                Directory.CreateDirectory(backupFolder)
            End If

            ' Create a safety backup before overwriting
            If File.Exists(destinationPath) Then
                ' The safety copy is named handboek_yyyyMMdd_HHmmss.mdb in the backup folder, so
                ' it appears in the list after the next refresh.
                Dim timestamp As String = DateTime.Now.ToString("yyyyMMdd_HHmmss")
                Dim safetyFileName As String = "handboek_" & timestamp & ".mdb"
                Dim safetyPath As String = Path.Combine(backupFolder, safetyFileName)
                Try
                    File.Copy(destinationPath, safetyPath, True)
                Catch ex As Exception
                    ' A failed safety copy only warns, and the restore still overwrites the
                    ' current database.
                    MessageBox.Show("⚠ Failed to create safety backup: " & ex.Message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Try
            End If

            ' Proceed with restoring the selected backup
            File.Copy(sourcePath, destinationPath, True)
            MessageBox.Show("✅ Backup file has been restored successfully.", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.LoadRestoredDatabase()

            ' Clear all checkboxes
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                ' Clearing checks here does not change the selection that Restore reads.
                CheckedListBox1.SetItemChecked(i, False)
            Next

        Catch ex As Exception
            MessageBox.Show("❌ Error restoring backup: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reached after both success and a caught error, so the form closes and Form1 is shown
        ' either way.
        Me.Close()
        Form1.Show()

    End Sub

End Class
