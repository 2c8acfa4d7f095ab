' Handles the form's reset, delete-by-cycle and PDF export buttons against an Access database.
' Both delete paths run a DELETE on Table1, the reset through the form's connString field and the
' cycle delete through GetConnectionString. The export reads only the DataGridView, not the
' database, apart from the school name that GetSchoolName fetches from Table2. The export groups
' rows by subject into a landscape PDF, with one table and running totals per subject and overall
' totals at the end.
Imports System.IO
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Only a Yes answer goes on; No or closing the box leaves the data untouched.
        Dim result = MessageBox.Show("This will reset everything. Are you sure?", "Confirm Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If result = DialogResult.Yes Then
            DeleteAllRecords()
            MessageBox.Show("All records have been deleted.", "Reset Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Uses the connString field rather than GetConnectionString, so the file-exists check and
    ''' folder creation are not applied here. Any failure is caught and shown, so the caller never
    ''' receives an exception.
    ''' </summary>
    Private Sub DeleteAllRecords()
        Try
            Using conn As New OleDbConnection(connString)
                conn.Open()
                ' There is no WHERE clause, so every row of Table1 is removed.
                Dim queryString As String = "DELETE FROM Table1"
                Dim cmd As New OleDbCommand(queryString, conn)
                Dim rowsDeleted As Integer = cmd.ExecuteNonQuery()
                MessageBox.Show($"{rowsDeleted} record(s) deleted from the database.", "Delete All Records", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
            ' Runs after the Using block, so the connection is already closed when Binding_data is
            ' called. It is skipped if the open or delete throws.
            Binding_data()
        Catch ex As Exception
            MessageBox.Show("Error deleting records: " & ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteCycle_Click(sender As Object, e As EventArgs) Handles btnDeleteCycle.Click
        ' Trimming makes whitespace-only input count as empty, and the same trimmed text is what
        ' gets deleted.
        If txtDeleteCycle.Text.Trim() = "" Then
            MessageBox.Show("Please enter a cycle.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtDeleteCycle.Focus()
            Exit Sub
        End If
        Dim result = MessageBox.Show("This will delete ALL records for cycle '" & txtDeleteCycle.Text.Trim() & "'." & vbCrLf & "Are you sure?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If result = DialogResult.Yes Then
            Try
                ' DeleteRecordsByCycle does not catch errors, so failures land in the Catch below.
                ' A missing file shows GetConnectionString's own message first, then this one.
                Dim deletedCount As Integer = DeleteRecordsByCycle(txtDeleteCycle.Text.Trim())
                MessageBox.Show(deletedCount & " record(s) deleted.", "Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The box is cleared only after a delete that went through, so a cancelled or
                ' failed delete keeps the entry.
                txtDeleteCycle.Clear()
            Catch ex As Exception
                MessageBox.Show("Error deleting records: " & ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ' 🔹 Database path
    Private Function GetConnectionString() As String
        ' The HSTB folder under the machine-wide application data folder is created if absent, so
        ' only a missing database file can stop this method.
        Dim folderPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB")
        If Not Directory.Exists(folderPath) Then
            Directory.CreateDirectory(folderPath)
        End If
        Dim dbPath As String = Path.Combine(folderPath, "handboek.mdb")
        ' Shows a message and then throws, so callers must be ready for FileNotFoundException
        ' carrying the path.
        If Not File.Exists(dbPath) Then
            MessageBox.Show("Database file not found:" & vbCrLf & dbPath, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw New FileNotFoundException("handboek.mdb not found", dbPath)
        End If
        Return "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath
    End Function

    ' 🔹 Delete by cycle
    Private Function DeleteRecordsByCycle(cycleValue As String) As Integer
        Using conn As New OleDbConnection(GetConnectionString())
            ' OleDb binds ? placeholders by position, not by name, so the "?" name given below has
            ' no effect. The cycle text is passed as a string value. ExecuteNonQuery returns 0
            ' when no row matches.
            Using cmd As New OleDbCommand("DELETE FROM Table1 WHERE Cycle = ?", conn)
                cmd.Parameters.AddWithValue("?", cycleValue)
                conn.Open()
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ' 🔹 Get School Name from Table2
    Private Function GetSchoolName() As String
        Dim schoolName As String = ""
        Try
            ' Builds the same path without the existence check. A missing file therefore surfaces
            ' as an OleDb exception, which is caught below, and the name stays empty.
            Dim dbPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "handboek.mdb")
            Dim connString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath
            Using conn As New OleDbConnection(connString)
                conn.Open()
                Dim cmd As New OleDbCommand("SELECT TOP 1 SchoolName FROM Table2", conn)
                ' ExecuteScalar gives Nothing when Table2 has no rows. A DBNull value becomes ""
                ' through ToString.
                Dim result = cmd.ExecuteScalar()
                If result IsNot Nothing Then
                    schoolName = result.ToString()
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Database Error: " & ex.Message)
        End Try
        ' Returns "" on an empty table or any error, and the export still proceeds with a blank
        ' school line.
        Return schoolName
    End Function

    ' 🔹 EXPORT PDF (subject by subject)
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim sfd As New SaveFileDialog
        sfd.Filter = "PDF File|*.pdf"
        sfd.FileName = "Home_Language_Mathematics_Report.pdf"
        ' Cancelling stops before the database is read or any file is created.
        If sfd.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim schoolName = GetSchoolName()

        ' A4 turned to landscape, with 20-point margins on every side.
        Dim doc As New Document(PageSize.A4.Rotate(), 20, 20, 20, 20)
        Try
            ' FileMode.Create overwrites an existing file of the same name.
            Using stream As New FileStream(sfd.FileName, FileMode.Create)
                ' The writer must be attached before Open, or nothing is written to the stream.
                PdfWriter.GetInstance(doc, stream)
                doc.Open()

                Dim titleFont = FontFactory.GetFont("Helvetica-Bold", 16)
                Dim schoolFont = FontFactory.GetFont("Helvetica-Bold", 12)
                Dim gradeFont = FontFactory.GetFont("Helvetica-Bold", 13)
                Dim headerFont = FontFactory.GetFont("Helvetica-Bold", 11)
                Dim normalFont = FontFactory.GetFont("Helvetica", 10)
                Dim shortageFont = FontFactory.GetFont("Helvetica-Bold", 10, BaseColor.RED)

                ' Header
                Dim title As New Paragraph("Home Language and Mathematics Textbook Report", titleFont)
                title.Alignment = Element.ALIGN_CENTER
                doc.Add(title)
                Dim school As New Paragraph(schoolName, schoolFont)
                school.Alignment = Element.ALIGN_CENTER
                doc.Add(school)
                doc.Add(New Paragraph(" "))

                ' Prepare data
                Dim rows = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).OrderBy(Function(r) If(r.Cells(8).Value, "").ToString()).ThenBy(Function(r) If(r.Cells(5).Value, "").ToString()).ThenBy(Function(r) If(r.Cells(6).Value, "").ToString())
                ' Rows whose cell 8 does not exactly equal one of these strings appear in no table
                ' and no total.
                Dim subjects As String() = {"Home_Language", "Mathematics", "Mathematics_Literacy"}
                Dim globalTextbooks As Integer = 0
                Dim globalShortage As Integer = 0

                For Each subject As String In subjects
                    ' Underscores become spaces for the heading, e.g. "Mathematics_Literacy"
                    ' prints as "Mathematics Literacy".
                    Dim gradeHeader As New Paragraph(subject.Replace("_", " "), gradeFont)
                    gradeHeader.SpacingBefore = 10
                    doc.Add(gradeHeader)

                    ' Each matching row adds exactly six cells, matching the six columns, so rows
                    ' stay aligned.
                    Dim table As New PdfPTable(6)
                    table.WidthPercentage = 100
                    table.AddCell(New Phrase("Grade", headerFont))
                    table.AddCell(New Phrase("Class", headerFont))
                    table.AddCell(New Phrase("Cycle", headerFont))
                    table.AddCell(New Phrase("Learners", headerFont))
                    table.AddCell(New Phrase("Total", headerFont))
                    table.AddCell(New Phrase("Needed", headerFont))

                    Dim subjectTextbooks As Integer = 0
                    Dim subjectShortage As Integer = 0

                    For Each r In rows
                        Dim subj = If(r.Cells(8).Value, "").ToString()
                        If subj = subject Then
                            Dim g = If(r.Cells(5).Value, "").ToString()
                            Dim c = If(r.Cells(6).Value, "").ToString()
                            Dim cycle = If(r.Cells(7).Value, "").ToString()
                            Dim learners = If(r.Cells(9).Value, "").ToString()
                            Dim total As Integer = 0
                            Dim needed As Integer = 0
                            ' Null cells default to "0". Text that does not parse, such as "12a",
                            ' leaves the value at 0, so it adds nothing to the totals.
                            Integer.TryParse(If(r.Cells(10).Value, "0").ToString(), total)
                            Integer.TryParse(If(r.Cells(13).Value, "0").ToString(), needed)

                            subjectTextbooks += total
                            globalTextbooks += total
                            table.AddCell(g)
                            table.AddCell(c)
                            table.AddCell(cycle)
                            table.AddCell(learners)
                            table.AddCell(total.ToString())

                            ' Negative values are shortages and are shown in red
                            If needed < 0 Then
                                table.AddCell(New Phrase(needed.ToString(), shortageFont))
                                subjectShortage += needed
                                globalShortage += needed
                            Else
                                table.AddCell(needed.ToString())
                            End If
                        End If
                    Next
                    doc.Add(table)
                    doc.Add(New Paragraph("Total Textbooks: " & subjectTextbooks, normalFont))
                    doc.Add(New Paragraph("Total Shortage: " & subjectShortage, normalFont))
                    doc.Add(New Paragraph(" "))
                Next

                doc.Add(New Paragraph("OVERALL TOTALS", gradeFont))
                ' The overall totals use the document's default font, unlike the normalFont used
                ' for the per-subject lines.
                doc.Add(New Paragraph("Total Textbooks: " & globalTextbooks))
                doc.Add(New Paragraph("Total Shortage: " & globalShortage))

                ' Closing inside the Using block finishes the PDF before the file stream is
                ' disposed.
                doc.Close()
            End Using
            MessageBox.Show("Report exported successfully.")
        Catch ex As Exception
            MessageBox.Show("Error exporting report: " & ex.Message)
        End Try
    End Sub

    'Dispose overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, only the base class is disposed. The Finally block makes
            ' MyBase.Dispose run even if components.Dispose throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
