Imports System.Data.OleDb
Imports System.IO

Public Class Form6

    ' ✅ Make New Folder Button
    Private Sub btnMakeNewFolder_Click(sender As Object, e As EventArgs) Handles btnMakeNewFolder.Click
        Dim folderPath As String = "C:\Backup\LEARNERS"

        If Not Directory.Exists(folderPath) Then
            Directory.CreateDirectory(folderPath)
            MessageBox.Show("Folder created successfully")
        Else
            MessageBox.Show("Folder already exists")
        End If
    End Sub
    ' ✅ Home Button: Go back to Form8
    Private Sub btnHome_Click(sender As Object, e As EventArgs) Handles btnHome.Click
        ' Hide keeps this form alive, so it can be shown again with its list intact.
        Form8.Show()
        Me.Hide()
    End Sub

    ' ✅ Backup Button
    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Try
            ' 1. Locate HSTB\hboek.mdb
            Dim hstbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "hboek.mdb")

            ' 2. Ensure backup folder exists
            Dim backupFolder As String = "C:\Backup\LEARNERS"
            If Not Directory.Exists(backupFolder) Then
                Directory.CreateDirectory(backupFolder)
            End If

            ' 3. Get user-typed backup name
            Dim typedName As String = txtBackup.Text.Trim()

            ' 🚨 If textbox is empty, show error
            If String.IsNullOrWhiteSpace(typedName) Then
                MessageBox.Show("Please enter a backup name.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' 4. Copy original MDB to backup folder temporarily
            Dim originalFileName As String = Path.GetFileName(hstbPath) ' hboek.mdb
            ' The temporary copy keeps the name hboek.mdb, and each backup overwrites it before it
            ' is renamed.
            Dim tempBackupPath As String = Path.Combine(backupFolder, originalFileName)
            File.Copy(hstbPath, tempBackupPath, True)

            ' 5. Create timestamp
            Dim timestamp As String = DateTime.Now.ToString("yyyyMMdd_HHmmss")

            ' 6. Build final backup file name
            Dim finalBackupName As String = $"{typedName}_{timestamp}.mdb"
            ' A name "Term1" gives "Term1_yyyyMMdd_HHmmss.mdb". Stamps only go to the second, so
            ' the same name saved twice in one second maps to one file.
            Dim finalBackupPath As String = Path.Combine(backupFolder, finalBackupName)

            ' 7. Rename/move backup file to final name
            If File.Exists(finalBackupPath) Then
                File.Delete(finalBackupPath) ' Safety: remove if exists
            End If
            ' File.Move throws when the target already exists, which is why a file of that name is
            ' deleted first.
            File.Move(tempBackupPath, finalBackupPath)

            ' 8. Success
            MessageBox.Show($"✅ Backup created successfully as {finalBackupName}", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' ✅ Clear textbox after success
            txtBackup.Text = ""

        Catch ex As Exception
            MessageBox.Show("❌ Error during backup: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' ✅ Restore Button
    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        ' 1. Make sure user selected something
        If CheckedListBox1.SelectedItem Is Nothing Then
            MessageBox.Show("Please select a backup file to restore.", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' 2. Get the selected backup file name
        Dim selectedBackup As String = CheckedListBox1.SelectedItem.ToString()

        ' 3. Full path to the selected backup file
        Dim backupFilePath As String = System.IO.Path.Combine("C:\Backup\LEARNERS", selectedBackup)

        ' 4. Full path to the current HSTB\hboek.mdb
        Dim hstbPath As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "hboek.mdb")

        ' Restore works on the highlighted item, not on the checked ones. With CheckOnClick, one
        ' click both selects and checks.
        Try
            ' 5. Check if backup file exists
            If Not System.IO.File.Exists(backupFilePath) Then
                MessageBox.Show("Backup file not found: " & backupFilePath, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' 6. Check if backup file has 'Table2'
            Dim builderBackup As New OleDbConnectionStringBuilder()
            builderBackup.Provider = "Microsoft.ACE.OLEDB.12.0"
            builderBackup.DataSource = backupFilePath
            Dim connectionStringBackup As String = builderBackup.ConnectionString

            Using connBackup As New OleDbConnection(connectionStringBackup)
                ' Opening with the ACE provider fails on a file that is not an Access database.
                ' The outer Catch then reports it, and the current database is never overwritten.
                connBackup.Open()
                Dim schemaTable As DataTable = connBackup.GetSchema("Tables")

                ' Check if Table2 exists in the backup file
                Dim hasTable2 As Boolean = schemaTable.AsEnumerable().Any(Function(row) row("TABLE_NAME").ToString().ToLower() = "table2")

                connBackup.Close()

                ' The name is lowered before comparing, so "Table2", "TABLE2" and "table2" all
                ' pass the check.
                If Not hasTable2 Then
                    MessageBox.Show("❌ Wrong backup file: 'Table2' not found.", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End Using

            ' 7. Backup current hboek.mdb before restoring
            Dim hstbFolder As String = System.IO.Path.GetDirectoryName(hstbPath)
            If Not System.IO.Directory.Exists(hstbFolder) Then
                System.IO.Directory.CreateDirectory(hstbFolder)
            End If

            If System.IO.File.Exists(hstbPath) Then
                Dim timestamp As String = DateTime.Now.ToString("yyyyMMdd_HHmmss")
                ' The safety copy sits beside hboek.mdb in the HSTB folder, not in the backup
                ' folder, so it never shows in the backup list.
                Dim safeName As String = "handboek_" & timestamp & ".mdb"
                Dim safePath As String = System.IO.Path.Combine(hstbFolder, safeName)
                Try
                    ' This copy has no overwrite flag, so a second restore within the same second
                    ' throws here. That failure only shows a warning, and the restore below still
                    ' goes ahead.
                    System.IO.File.Copy(hstbPath, safePath)
                Catch ex As Exception
                    MessageBox.Show("⚠ Failed to create a backup copy before restoring: " & ex.Message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Try
            End If

            ' 8. Copy the backup file to HSTB\hboek.mdb
            System.IO.File.Copy(backupFilePath, hstbPath, True) ' True = overwrite

            MessageBox.Show("✅ Backup file has been restored to HSTB\hboek.mdb successfully.", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' 9. Uncheck all items
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                CheckedListBox1.SetItemChecked(i, False)
            Next

        Catch ex As Exception
            MessageBox.Show("❌ Error restoring backup: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' ✅ Picturebox1 Click
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form8.Show()
        Me.Hide()
    End Sub

    ' ✅ Backup2 Button
    Private Sub btnBackups_Click(sender As Object, e As EventArgs) Handles btnBackups.Click
        CheckedListBox1.Items.Clear() ' Empty it first

        Dim backupFolder As String = "C:\Backup\LEARNERS"
        ' Until Make folder or Backup has made the folder, there is nothing to list.
        If Not Directory.Exists(backupFolder) Then
            MessageBox.Show("The directory does not exist: " & backupFolder)
            Return
        End If
        Dim backupFiles() As String = Directory.GetFiles(backupFolder)

        For Each file In backupFiles
            CheckedListBox1.Items.Add(Path.GetFileName(file)) ' Add only the file name
        Next
    End Sub
    ' ✅ Remove Button
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Dim i As Integer
        ' Walking backwards means RemoveAt never shifts the index of an item not yet visited.
        For i = CheckedListBox1.Items.Count - 1 To 0 Step -1
            If CheckedListBox1.GetItemChecked(i) Then
                Dim fileToRemove As String = CheckedListBox1.Items(i).ToString()
                Dim fullPath As String = Path.Combine("C:\Backup\LEARNERS", fileToRemove)

                ' 1. Delete the file
                If File.Exists(fullPath) Then
                    ' A checked name with no file on disk is still taken off the list.
                    File.Delete(fullPath)
                End If

                ' 2. Remove from CheckedListBox
                CheckedListBox1.Items.RemoveAt(i)
            End If
        Next
    End Sub
    ' ✅ Form6 Loading: Fit Screen (Smaller)
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form takes 80% of the working area, e.g. 1920x1040 gives 1536x832.
        Me.Width = CInt(Screen.PrimaryScreen.WorkingArea.Width * 0.8)
        Me.Height = CInt(Screen.PrimaryScreen.WorkingArea.Height * 0.8)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

End Class
