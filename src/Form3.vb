Imports System.Data.OleDb
Imports System.IO

Public Class Form3

    ' Path to the trial/database file
    Private ReadOnly dbPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\handboek.mdb")
    ''' <summary>
    ''' The Access database engine's ACE 12.0 OLE DB provider must be installed for Open to succeed.
    ''' </summary>
    Private ReadOnly connString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath

    ' Function to check if a school name exists in the database
    ' Returns True if at least one school record exists, False otherwise
    Private Function SchoolExists() As Boolean
        ' Connect to the Access database
        Using conn As New OleDbConnection(connString)
            conn.Open()
            Dim countQuery = "SELECT COUNT(*) FROM Table2"
            Using cmd As New OleDbCommand(countQuery, conn)
                ' COUNT(*) always returns one value, which is zero for an empty table.
                Dim count As Integer = cmd.ExecuteScalar()
                Return count > 0 ' Return True if there are existing school records
            End Using
        End Using
    End Function

    ' Form load event
    ' Checks if the program is already activated and sets up the trial
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If program is already activated, open the main form directly
        If My.Settings.Tend = "Yes" Then
            Form1.Show()
            Me.Close()
        Else
            ' If no school name is entered, disable the Start button
            If Not SchoolExists() Then
                MessageBox.Show("Please enter your school name to start the trial.")
                btnStart.Enabled = False
            Else
                btnStart.Enabled = True
            End If

            ' Display the remaining trial uses on the label
            Label2.Text = My.Settings.Trial.ToString
        End If
    End Sub

    ' Start button click event
    ' Handles trial usage, activation, and opening the main form
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        ' Ensure there is a school name before allowing the user to start
        If Not SchoolExists() Then
            MessageBox.Show("You must enter a school name first.")
            Return
        End If

        ' If program is already activated, open the main form directly
        If My.Settings.Tend = "Yes" Then
            Form1.Show()
            Me.Hide()
        Else
            ' Decrement trial count if greater than zero
            If My.Settings.Trial > 0 Then
                My.Settings.Trial -= 1
                My.Settings.Save()
            End If

            ' Update the label
            Label2.Text = My.Settings.Trial.ToString

            ' If trial is expired prompt user for activation key
            If My.Settings.Trial <= 0 Then
                MsgBox("Your trial has expired. Please obtain a valid key.", MsgBoxStyle.Information)
                ' InputBox returns an empty string when cancelled, so cancelling is treated as an
                ' invalid key.
                Dim key As String = InputBox("Please enter your activation key")

                If key = "ACTIVATION-KEY-PLACEHOLDER" Then
                    ' Mark program as activated
                    My.Settings.Tend = "Yes"
                    My.Settings.Save()
                    MsgBox("Software Activated Successfully!", MsgBoxStyle.Information)
                    Form1.Show()
                    Me.Hide()
                Else
                    ' Close application if key is wrong
                    MsgBox("Invalid Key. Application will close.", MsgBoxStyle.Critical)
                    Me.Close()
                End If
            Else
                ' Open the main form if trial is active
                Form1.Show()
                Me.Hide()
            End If
        End If
    End Sub

    ' Insert button click event
    ' Saves or updates the school name in the database and initializes trial
    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        ' Validate that the user entered something in the TextBox
        If String.IsNullOrWhiteSpace(txtSchoolName.Text) Then
            MessageBox.Show("Please enter a school name.")
            Return
        End If

        ' Connect to the database
        Using conn As New OleDbConnection(connString)
            conn.Open()

            ' Check if any school record already exists
            Dim countQuery = "SELECT COUNT(*) FROM Table2"
            Dim existingCount As Integer
            Using cmdCount As New OleDbCommand(countQuery, conn)
                existingCount = cmdCount.ExecuteScalar()
            End Using

            If existingCount = 0 Then
                ' No school records exist, insert new record and initialize trial
                Dim insertQuery = "INSERT INTO Table2 (SchoolName) VALUES (?)"
                Using cmdInsert As New OleDbCommand(insertQuery, conn)
                    ' OLE DB parameters are matched by position, not name, so the order of Add
                    ' calls must follow the order of the ? marks.
                    cmdInsert.Parameters.AddWithValue("?", txtSchoolName.Text.Trim)
                    cmdInsert.ExecuteNonQuery()
                End Using

                ' Initialize the trial value when first inserting a school
                My.Settings.Trial = 5
                My.Settings.Save()

                MessageBox.Show("School saved successfully. Trial started.")
            Else
                ' Records exist, update instead of inserting
                Dim updateQuery = "UPDATE Table2 SET SchoolName = ?"
                Using cmdUpdate As New OleDbCommand(updateQuery, conn)
                    cmdUpdate.Parameters.AddWithValue("?", txtSchoolName.Text.Trim)
                    cmdUpdate.ExecuteNonQuery()
                End Using
                MessageBox.Show("School updated successfully.")
            End If
        End Using
        btnStart.Enabled = True ' Enable the Start button after a school name is entered
    End Sub
End Class
