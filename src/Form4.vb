' Loads textbook stock rows from an Excel sheet into a grid, then writes the grid rows to an
' Access table. Each row is inserted or updated depending on whether its ID already exists.
' Button1 runs LoadExcelToDataTable on a worker thread, then copies the rows into DataGridView1 by
' column position. BtnSave_Click walks the grid, checks each ID with a COUNT query and runs UPDATE
' or INSERT. It counts and colours each outcome, then empties the grid. Import and save both
' depend on the grid's column order: ID in column 0, then PHASE through RETURN in columns 1 to 15.
Imports System.Data.OleDb
Imports ClosedXML.Excel

Public Class Form4


    ''' <summary>
    ''' Hiding keeps this form and its grid rows alive for when it is shown again, unlike the Back
    ''' menu item, which closes it.
    ''' </summary>
    Private Sub Btnhome_Click(sender As Object, e As EventArgs) Handles btnhome.Click
        Form1.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Runs on a worker thread from Button1_Click, so it touches no controls. A sheet without one
    ''' of the named header columns makes the query fail, and that exception reaches Button1_Click's
    ''' Catch.
    ''' </summary>
    Private Function LoadExcelToDataTable(filePath As String) As DataTable
        Dim dt As New DataTable
        Dim connStr As String = ""

        ' The extension is lower-cased, so ".XLS" also picks the Jet provider; every other
        ' extension, .xlsx and .xlsm included, uses ACE.
        Dim ext = IO.Path.GetExtension(filePath).ToLower()
        If ext = ".xls" Then
            ' Legacy Excel format
            connStr = $"Provider=Microsoft.Jet.OLEDB.4.0;Data Source={filePath};Extended Properties='Excel 8.0;HDR=YES;'"
        Else
            ' Modern Excel format
            connStr = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={filePath};Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        End If

        Using conn As New OleDb.OleDbConnection(connStr)
            conn.Open()
            ' The trailing "$" is how the Excel OLE DB providers name a worksheet, and HDR=YES
            ' makes the first sheet row supply the column names used in the SELECT.
            Dim sheetName As String = "Sheet1$" ' Change if your sheet is named differently
            ' The SELECT order fixes the DataTable's column order, which Button1_Click copies into
            ' the grid by position. There are 15 columns and no RETURN, so an imported row's
            ' RETURN cell stays empty and is later saved as DBNull.
            Dim query = "SELECT [ID], [PHASE], [TITLE], [DISTRIBUTOR], [ISBN], [GRADE], [CLASSNAME], [CYCLE], [SUBJECT], [LEARNERS], [TOTAL], [GOOD], [TORN], [NEED], [ISSUED] " &
            "FROM [" & sheetName & "]"
            Dim adapter As New OleDb.OleDbDataAdapter(query, conn)
            adapter.Fill(dt)
        End Using

        ' Only the schema is copied, so the loop below decides which rows survive.
        Dim cleanedTable = dt.Clone() ' clone schema only

        For Each row As DataRow In dt.Rows
            ' Stop at empty ID or fully blank row
            If String.IsNullOrWhiteSpace(row("ID").ToString()) Then
                ' Exit For, not Continue For: everything after the first blank ID is dropped. IDs
                ' 1, 2, blank, 4 give a table of two rows.
                Exit For
            End If
            cleanedTable.ImportRow(row)
        Next

        Return cleanedTable

    End Function

    ''' <summary>
    ''' Looks the column up by its upper-cased name, so the headers keys must already be upper case.
    ''' A missing column gives "" rather than an error.
    ''' </summary>
    Private Function GetXLValue(row As IXLRangeRow, headers As Dictionary(Of String, Integer), columnName As String) As String

        If headers.ContainsKey(columnName.ToUpper) Then
            Return row.Cell(headers(columnName.ToUpper)).GetString.Trim
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Native Excel dates are formatted directly. Text goes through DateTime.TryParse with the
    ''' current culture, and anything unparsable, such as "n/a", or a missing column gives "".
    ''' </summary>
    Private Function FormatXLDate(row As IXLRangeRow, headers As Dictionary(Of String, Integer), columnName As String) As String
        If headers.ContainsKey(columnName.ToUpper) Then
            Dim cell = row.Cell(headers(columnName.ToUpper))
            Dim dateValue As Date

            ' Handle Excel native dates
            If cell.DataType = XLDataType.DateTime Then
                dateValue = cell.GetDateTime()
                Return dateValue.ToString("dd/MM/yyyy")
            Else
                ' Try parsing text as date
                Dim strDate = cell.GetString()
                If DateTime.TryParse(strDate, dateValue) Then
                    Return dateValue.ToString("dd/MM/yyyy")
                End If
            End If
        End If

        Return ""
    End Function

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' CommonApplicationData is the machine-wide data folder, typically C:\ProgramData, so
        ' every Windows user of the machine shares this database.
        Dim dbPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\handboek.mdb")

        Dim connectionString As String =
        "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & dbPath & ";Persist Security Info=False;"

        Dim insertedCount As Integer = 0
        Dim updatedCount As Integer = 0
        Dim errorCount As Integer = 0
        Using conn As New OleDbConnection(connectionString)
            conn.Open()

            ' Each row gets its own check and write with no transaction, so a failed row is
            ' reported and later rows still run. A failure in conn.Open is not caught here.
            For Each row As DataGridViewRow In DataGridView1.Rows

                If row.IsNewRow Then Continue For ' Skip the blank last row

                ' The ID is read from column 0 by position. The null-conditional chain yields
                ' Nothing for an empty cell, which the blank test below then skips.
                Dim idValue As String = row.Cells(0).Value?.ToString()?.Trim()

                ' ❌ Skip rows with blank or missing ID
                If String.IsNullOrWhiteSpace(idValue) Then
                    Continue For ' skip this row
                End If


                ' Check if the record already exists (based on ID)
                Dim recordExists As Boolean = False

                ' The existence check and the write are separate statements on the same
                ' connection; the ID is compared as the trimmed string.
                Using checkCmd As New OleDbCommand("SELECT COUNT(*) FROM Table1 WHERE ID = @ID", conn)
                    checkCmd.Parameters.AddWithValue("@ID", idValue)
                    recordExists = CInt(checkCmd.ExecuteScalar()) > 0
                End Using

                If recordExists Then
                    ' 🔁 UPDATE existing record
                    Using updateCmd As New OleDbCommand("UPDATE Table1 SET PHASE=@PHASE, TITLE=@TITLE, DISTRIBUTOR=@DISTRIBUTOR, ISBN=@ISBN, GRADE=@GRADE, CLASSNAME=@CLASSNAME, CYCLE=@CYCLE, SUBJECT=@SUBJECT, LEARNERS=@LEARNERS, TOTAL=@TOTAL, GOOD=@GOOD, TORN=@TORN, NEED=@NEED, ISSUED=@ISSUED, [RETURN]=@RETURN WHERE ID=@ID", conn)
                        ' OleDb ignores parameter names and binds by position, so parameters must
                        ' be added in the exact order their placeholders appear in the SQL. PHASE
                        ' and SUBJECT use FormattedValue, the text the cell displays; the other
                        ' text columns use the raw Value.
                        updateCmd.Parameters.AddWithValue("@PHASE", row.Cells(1).FormattedValue.ToString())
                        updateCmd.Parameters.AddWithValue("@TITLE", row.Cells(2).Value?.ToString())
                        updateCmd.Parameters.AddWithValue("@DISTRIBUTOR", row.Cells(3).Value?.ToString())
                        updateCmd.Parameters.AddWithValue("@ISBN", row.Cells(4).Value?.ToString())
                        updateCmd.Parameters.AddWithValue("@GRADE", row.Cells(5).Value?.ToString())
                        updateCmd.Parameters.AddWithValue("@CLASSNAME", row.Cells(6).Value?.ToString())
                        updateCmd.Parameters.AddWithValue("@CYCLE", row.Cells(7).Value?.ToString())
                        updateCmd.Parameters.AddWithValue("@SUBJECT", row.Cells(8).FormattedValue.ToString())
                        ' Val reads only the leading number, so "12 books" gives 12, and text with
                        ' no leading digits or a blank cell gives 0. Its result is a Double.
                        updateCmd.Parameters.AddWithValue("@LEARNERS", Val(row.Cells(9).Value?.ToString()))
                        updateCmd.Parameters.AddWithValue("@TOTAL", Val(row.Cells(10).Value?.ToString()))
                        updateCmd.Parameters.AddWithValue("@GOOD", Val(row.Cells(11).Value?.ToString()))
                        updateCmd.Parameters.AddWithValue("@TORN", Val(row.Cells(12).Value?.ToString()))
                        updateCmd.Parameters.AddWithValue("@NEED", Val(row.Cells(13).Value?.ToString()))


                        ' Access Date fields
                        Dim issuedDate As DateTime
                        ' TryParse uses the current culture. An empty or unparsable cell becomes
                        ' DBNull, and OleDbType.Date is set explicitly so the null still has a
                        ' type.
                        If DateTime.TryParse(row.Cells(14).Value?.ToString(), issuedDate) Then
                            updateCmd.Parameters.Add("@ISSUED", OleDbType.Date).Value = issuedDate
                        Else
                            updateCmd.Parameters.Add("@ISSUED", OleDbType.Date).Value = DBNull.Value
                        End If

                        Dim returnDate As DateTime
                        If DateTime.TryParse(row.Cells(15).Value?.ToString(), returnDate) Then
                            updateCmd.Parameters.Add("@RETURN", OleDbType.Date).Value = returnDate
                        Else
                            updateCmd.Parameters.Add("@RETURN", OleDbType.Date).Value = DBNull.Value
                        End If

                        ' Added last because @ID is the last placeholder in the UPDATE text.
                        updateCmd.Parameters.AddWithValue("@ID", idValue)

                        Try
                            updateCmd.ExecuteNonQuery()
                            ' LightBlue marks updates, LightGreen inserts and Red failures. They
                            ' are visible only until the grid is cleared after the summary box is
                            ' closed.
                            row.DefaultCellStyle.BackColor = Color.LightBlue ' optional feedback
                            updatedCount += 1
                        Catch ex As Exception
                            row.DefaultCellStyle.BackColor = Color.Red ' optional feedback
                            errorCount += 1
                            MessageBox.Show($"❌ Error updating ID {idValue}:{vbCrLf}{ex.Message}", "Update Error")
                        End Try
                    End Using
                Else
                    Using insertCmd As New OleDbCommand("INSERT INTO Table1 (ID, PHASE, TITLE, DISTRIBUTOR, ISBN, GRADE, CLASSNAME, CYCLE, SUBJECT, LEARNERS, TOTAL, GOOD, TORN, NEED, ISSUED, [RETURN]) VALUES (@ID, @PHASE, @TITLE, @DISTRIBUTOR, @ISBN, @GRADE, @CLASSNAME, @CYCLE, @SUBJECT, @LEARNERS, @TOTAL, @GOOD, @TORN, @NEED, @ISSUED, @RETURN)", conn)
                        ' Added first here because ID leads the INSERT column list; the order
                        ' differs from the UPDATE.
                        insertCmd.Parameters.AddWithValue("@ID", idValue)
                        insertCmd.Parameters.AddWithValue("@PHASE", row.Cells(1).FormattedValue.ToString())
                        insertCmd.Parameters.AddWithValue("@TITLE", row.Cells(2).Value?.ToString())
                        insertCmd.Parameters.AddWithValue("@DISTRIBUTOR", row.Cells(3).Value?.ToString())
                        insertCmd.Parameters.AddWithValue("@ISBN", row.Cells(4).Value?.ToString())
                        insertCmd.Parameters.AddWithValue("@GRADE", row.Cells(5).Value?.ToString())
                        insertCmd.Parameters.AddWithValue("@CLASSNAME", row.Cells(6).Value?.ToString())
                        insertCmd.Parameters.AddWithValue("@CYCLE", row.Cells(7).Value?.ToString())
                        insertCmd.Parameters.AddWithValue("@SUBJECT", row.Cells(8).FormattedValue.ToString())
                        insertCmd.Parameters.AddWithValue("@LEARNERS", Val(row.Cells(9).Value?.ToString()))
                        insertCmd.Parameters.AddWithValue("@TOTAL", Val(row.Cells(10).Value?.ToString()))
                        insertCmd.Parameters.AddWithValue("@GOOD", Val(row.Cells(11).Value?.ToString()))
                        insertCmd.Parameters.AddWithValue("@TORN", Val(row.Cells(12).Value?.ToString()))
                        insertCmd.Parameters.AddWithValue("@NEED", Val(row.Cells(13).Value?.ToString()))


                        ' Access Date fields
                        Dim issuedDate As DateTime
                        If DateTime.TryParse(row.Cells(14).Value?.ToString(), issuedDate) Then
                            insertCmd.Parameters.Add("@ISSUED", OleDbType.Date).Value = issuedDate
                        Else
                            insertCmd.Parameters.Add("@ISSUED", OleDbType.Date).Value = DBNull.Value
                        End If

                        Dim returnDate As DateTime
                        If DateTime.TryParse(row.Cells(15).Value?.ToString(), returnDate) Then
                            insertCmd.Parameters.Add("@RETURN", OleDbType.Date).Value = returnDate
                        Else
                            insertCmd.Parameters.Add("@RETURN", OleDbType.Date).Value = DBNull.Value
                        End If


                        Try
                            insertCmd.ExecuteNonQuery()
                            row.DefaultCellStyle.BackColor = Color.LightGreen ' optional feedback
                            insertedCount += 1
                        Catch ex As Exception
                            row.DefaultCellStyle.BackColor = Color.Red ' error color
                            errorCount += 1
                            MessageBox.Show($"❌ Error inserting ID {idValue}:{vbCrLf}{ex.Message}", "Insert Error")
                        End Try
                    End Using
                End If

            Next
        End Using
        ' Rows skipped for a blank ID are in none of the counts. Ten rows with two blank IDs, five
        ' new, two existing and one failure report 5, 2 and 1.
        MessageBox.Show("✅ Inserted: " & insertedCount & vbCrLf & "🔁 Updated: " & updatedCount & vbCrLf & "❌ Errors: " & errorCount, "Save Summary", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Clear the DataGridView
        DataGridView1.DataSource = Nothing
        ' Rows.Clear fails on a data-bound grid, which is why DataSource is set to Nothing first.
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()

    End Sub

    ''' <summary>
    ''' Loads all of Table1 from a fixed path and binds it to the grid, replacing any manually added
    ''' rows and columns.
    ''' </summary>
    Private Sub BindDataFromDatabase()
        Dim connectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=c:\textbook\handboek.mdb"

        Using conn As New OleDb.OleDbConnection(connectionString)
            ' Define the query to select data from Table1 (optional: adjust columns if needed)
            Dim query As String = "SELECT * FROM Table1"

            ' Create a DataAdapter to fill the DataTable
            Dim adapter As New OleDb.OleDbDataAdapter(query, conn)
            Dim dt As New DataTable()

            ' The connection is never opened here; Fill opens and closes it itself, and any
            ' failure is shown in a message box instead of being thrown.
            Try
                ' Fill the DataTable with data from the database
                adapter.Fill(dt)

                ' Bind the DataTable to the DataGridView
                DataGridView1.DataSource = dt

                ' Optionally, apply custom formatting after data binding
                If dt.Columns.Contains("ISSUED") Then
                    ' The format changes only how the dates are shown, not the values stored in
                    ' the DataTable.
                    DataGridView1.Columns("ISSUED").DefaultCellStyle.Format = "dd/MM/yyyy"
                End If

                If dt.Columns.Contains("RETURN") Then
                    DataGridView1.Columns("RETURN").DefaultCellStyle.Format = "dd/MM/yyyy"
                End If

            Catch ex As Exception
                MessageBox.Show("Failed to load data: " & ex.Message)
            End Try
        End Using

    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ' Clear DataSource and Rows safely
        DataGridView1.DataSource = Nothing
        ' Unbinding before Rows.Clear follows the same order as the end of BtnSave_Click, for the
        ' same reason.
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Dim response As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If response = DialogResult.Yes Then
            ' Application.Exit closes every open form, including hidden ones such as Form1.
            Application.Exit()
        End If
    End Sub

    Private Sub BackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackToolStripMenuItem.Click
        Form1.Show()
        ' Closing discards this form's grid contents, unlike Btnhome, which only hides the form.
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form2.Show()
        Me.Close()
    End Sub


    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim workingArea As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' Sizes the form to 80% of the primary screen's working area, so 1920 × 1040 gives 1536 ×
        ' 832; the Double results are converted to Integer.
        Me.Width = workingArea.Width * 0.8
        Me.Height = workingArea.Height * 0.8
        Me.StartPosition = FormStartPosition.CenterScreen


    End Sub


    ''' <summary>
    ''' Async so the Excel read can run off the UI thread. Code after Await resumes on the UI
    ''' thread, so touching the grid afterwards is allowed.
    ''' </summary>
    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim selectedFilePath As String
        Dim fileDialog As New OpenFileDialog With {
        .Filter = "Excel Files|*.xlsx;*.xlsm"
    }

        If fileDialog.ShowDialog() = DialogResult.OK Then
            selectedFilePath = fileDialog.FileName
            ' Disabled so a second import cannot start while one is in progress; Finally
            ' re-enables it.
            Button1.Enabled = False
            Me.Cursor = Cursors.WaitCursor
            Try
                Dim importedTable = Await Task.Run(Function() LoadExcelToDataTable(selectedFilePath))

                ' Zero rows also covers a sheet whose first data row has a blank ID, because
                ' LoadExcelToDataTable stops there.
                If importedTable Is Nothing OrElse importedTable.Rows.Count = 0 Then
                    MessageBox.Show("❌ No valid data found.")
                    Return
                End If

                ' Remove existing rows in the grid
                If DataGridView1.Rows.Count > 0 Then
                    ' Removing from the end keeps the remaining indices valid while rows are
                    ' deleted.
                    For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
                        DataGridView1.Rows.RemoveAt(i)
                    Next
                End If

                ' Add imported rows manually to preserve column mapping
                For Each dr As DataRow In importedTable.Rows
                    ' The array is sized to the grid, and the copy stops at whichever column count
                    ' is smaller. A 16-column grid receives 15 values, leaving index 15 as
                    ' Nothing. Rows.Add works only while the grid has no DataSource.
                    Dim rowArray = New Object(DataGridView1.Columns.Count - 1) {}
                    For i As Integer = 0 To Math.Min(DataGridView1.Columns.Count - 1, importedTable.Columns.Count - 1)
                        rowArray(i) = dr(i)
                    Next
                    DataGridView1.Rows.Add(rowArray)
                Next

                ' Format ISSUED column if exists
                If DataGridView1.Columns.Contains("ISSUED") Then
                    ' Only ISSUED gets the display format here; RETURN is not filled by the
                    ' import.
                    DataGridView1.Columns("ISSUED").DefaultCellStyle.Format = "dd/MM/yyyy"
                End If

                ' The count is the rows kept before the first blank ID, not every row in the
                ' sheet.
                MessageBox.Show($"✅ Import complete! {importedTable.Rows.Count} rows loaded from Sheet1.")


            Catch ex As Exception
                MessageBox.Show("❌ Error: " & ex.Message)
            Finally
                ' Finally also runs after the early Return for an empty import, so the cursor and
                ' button are always restored.
                Me.Cursor = Cursors.Default
                Button1.Enabled = True
            End Try
        End If

    End Sub

End Class
