Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports ClosedXML.Excel
Imports System.Data.OleDb
Imports System.Threading.Tasks

Public Class Form9
    Private Sub btnhome_Click(sender As Object, e As EventArgs) Handles btnhome.Click
        Form8.Show()
        ' Hide keeps this form and its grid contents alive for the next Show.
        Me.Hide()
    End Sub
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ' Clear all previously imported rows (the header is not part of Rows)
        If DataGridView1.Rows.Count > 0 Then ' Ensure there are rows before clearing
            ' Removing from the last index down keeps the indices of the rows still to be removed
            ' unchanged.
            For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
                DataGridView1.Rows.RemoveAt(i)
            Next
        End If
    End Sub

    Private Function GetXLValue(row As IXLRangeRow, headerMap As Dictionary(Of String, Integer), header As String) As String
        ' Keys are looked up upper-cased, so headerMap must store upper-case keys. A missing
        ' header gives "".
        If headerMap.ContainsKey(header.ToUpper()) Then
            Dim cell = row.Cell(headerMap(header.ToUpper()))
            Return cell.GetString().Trim()
        End If
        Return ""
    End Function

    ' ✅ Function to format Excel date values
    Private Function FormatXLDate(row As IXLRangeRow, headerMap As Dictionary(Of String, Integer), header As String) As Object
        If Not headerMap.ContainsKey(header.ToUpper()) Then Return Nothing
        Dim cell = row.Cell(headerMap(header.ToUpper()))
        Try
            ' Numbers are read as OLE Automation dates: whole days from the OLE base date, with
            ' the fraction as the time of day (0.5 is noon). Any failure, or a missing header,
            ' gives Nothing.
            If cell.DataType = XLDataType.DateTime Then
                Return cell.GetDateTime()
            ElseIf cell.DataType = XLDataType.Number Then
                ' Try to convert numeric date to datetime
                Return DateTime.FromOADate(cell.GetDouble())
            Else
                Dim dateValue As DateTime
                If DateTime.TryParse(cell.GetString(), dateValue) Then
                    Return dateValue
                End If
            End If
        Catch
            ' ignore parsing errors
        End Try
        Return Nothing
    End Function
    ' Function to read Excel file into a DataTable - Works with .xls and .xlsx
    Private Function LoadExcelToDataTable(filePath As String) As DataTable
        Dim dt As New DataTable()
        Dim connStr As String

        ' Determine which OLEDB provider to use based on file extension
        If Path.GetExtension(filePath).ToLower() = ".xls" Then
            ' For older .xls files - use JET OLEDB provider
            connStr = $"Provider=Microsoft.Jet.OLEDB.4.0;Data Source={filePath};Extended Properties='Excel 8.0;HDR=YES;'"
        Else
            ' For .xlsx files - use ACE OLEDB provider
            connStr = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={filePath};Extended Properties='Excel 12.0 Xml;HDR=YES;'"
        End If

        ' Read data from Excel file
        Using conn As New OleDbConnection(connStr)
            conn.Open()

            ' 🔍 Get the schema and tables: this must call AFTER the connection is open
            Dim schemaTable As DataTable = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)

            ' Ensure the schemaTable is not null or empty
            If schemaTable Is Nothing OrElse schemaTable.Rows.Count = 0 Then
                Return dt
            End If

            ' 🔍 Find the sheet name that contains "Sheet2" (case-insensitive)
            Dim sheetName As String = schemaTable.Rows.Cast(Of DataRow)() _
                .Select(Function(r) r("TABLE_NAME").ToString()).
                FirstOrDefault(Function(n) n.ToLower().Contains("sheet2"))

            ' Ensure sheet is found
            If sheetName Is Nothing Then
                ' The first table name containing "sheet2" wins, so a name like "Sheet20" also
                ' matches. An empty table returned from here reaches the caller as "No valid data
                ' found."
                Return dt
            End If

            ' 🔍 Proceed with the data reading from the Excel file
            Dim cmd As New OleDbCommand($"SELECT * FROM [{sheetName}]", conn)
            Dim da As New OleDbDataAdapter(cmd)
            ' With HDR=YES, the first sheet row supplies the column names and is not part of
            ' dt.Rows.
            da.Fill(dt)
        End Using

        ' 👉 Now we filter the columns from "Col1" to "Col22"
        Dim filteredDt As New DataTable()

        ' Loop through columns A to V (Col1 to Col22)
        For i As Integer = 0 To 21 ' Loop from 0 (Col1) to 21 (Col22)
            filteredDt.Columns.Add("Col" & (i + 1).ToString()) ' Add columns as Col1, Col2, ..., Col22
        Next

        ' Now, add the rows until the first row with an empty first column
        For Each row As DataRow In dt.Rows
            ' A blank or DBNull first cell ends the import, so rows after the first gap are
            ' dropped even if they hold data.
            If String.IsNullOrWhiteSpace(row(0).ToString()) Then
                Exit For ' Stop processing when hitting empty row
            End If

            ' Create a new row for the filtered DataTable
            Dim newRow As DataRow = filteredDt.NewRow()

            ' Add data from the relevant columns (A to V, index 0 to 21)
            For j As Integer = 0 To 21
                If j < dt.Columns.Count Then
                    ' Columns are copied by position, A to V. Extra sheet columns are ignored and
                    ' missing ones become DBNull.
                    newRow(j) = row(j) ' Copy data from the original DataTable
                Else
                    newRow(j) = DBNull.Value ' Add DBNull if the column doesn't exist
                End If
            Next

            ' Add the new row to the filtered DataTable
            filteredDt.Rows.Add(newRow)
        Next

        ' Convert Date strings to DateTime
        For Each row As DataRow In filteredDt.Rows
            Dim dateValue As DateTime
            ' TryParse uses the current culture, so the same text can give a different date under
            ' another regional setting. Text that fails to parse is left unchanged.
            If DateTime.TryParse(row(20).ToString(), dateValue) Then
                row(20) = dateValue
            End If

            If DateTime.TryParse(row(21).ToString(), dateValue) Then
                row(21) = dateValue
            End If
        Next

        ' Return the filtered DataTable
        Return filteredDt
    End Function

    Private Sub LoadData()
        ' 🗂️ Path to the Access database file
        Dim dbFilePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")

        ' 🔗 Connection string
        Dim connStr As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbFilePath};Persist Security Info=False;"

        ' 📝 SQL query to retrieve all data ordered by ID
        Dim query As String = "SELECT * FROM Table2 ORDER BY ID"

        Try
            ' 🗄️ Open the connection using a Using block
            Using conn As New OleDbConnection(connStr)
                ' Execute the query
                Using cmd As New OleDbCommand(query, conn)
                    ' Create a data adapter and fill a DataTable
                    Using da As New OleDbDataAdapter(cmd)
                        Dim dt As New DataTable()
                        ' Binding dt makes the grid data-bound again, which the import and save
                        ' paths cannot clear with Rows.Clear. With AutoGenerateColumns off, only
                        ' designer columns whose DataPropertyName matches a field show data.
                        da.Fill(dt) ' Fill the DataTable with data from the adapter

                        ' Assign the data to the DataGridView
                        DataGridView1.DataSource = dt

                        ' Clear any selection to ensure clean display
                        DataGridView1.ClearSelection()

                        ' 🔄 Resize the "ID" column to fit the content
                        If DataGridView1.Columns.Contains("ID") Then
                            DataGridView1.Columns("ID").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                        End If
                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Show an error message in case of any exception
            MessageBox.Show("❌ Error loading data: " & ex.Message)
        End Try
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' 🗂️ Path to the Access database file
        Dim dbFilePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB\hboek.mdb")
        ' 🔗 Connection string
        Dim connStr As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbFilePath};Persist Security Info=False;"

        ' 🔧 Initialize variables for summary
        Dim insertedCount As Integer = 0
        Dim updatedCount As Integer = 0
        Dim skippedCount As Integer = 0
        Dim errorCount As Integer = 0

        ' 📂 Open connection to the Access database
        Using conn As New OleDbConnection(connStr)
            conn.Open()

            ' 🔁 Loop through each row in the DataGridView
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Skip empty rows or rows without an ID
                If row.IsNewRow OrElse row.Cells(0).Value Is Nothing Then
                    skippedCount += 1
                    Continue For
                End If

                ' Get ID value and prepare for the insert or update statement
                Dim idValue As String = row.Cells(0).Value?.ToString()?.Trim()

                ' A failing lookup, insert or update is counted and coloured red, then the loop
                ' moves on to the next row. The colours are only seen while the summary box is
                ' open, because the grid is cleared right after it closes.
                Try
                    ' ✅ Check if record exists in the Access database based on ID
                    Dim checkCmd As New OleDbCommand("SELECT COUNT(*) FROM Table2 WHERE ID = ?", conn)
                    ' OLE DB binds "?" placeholders by position, not by name, so each parameter
                    ' must be added in the order its "?" appears in the SQL.
                    checkCmd.Parameters.AddWithValue("?", idValue)

                    Dim exists As Integer = CInt(checkCmd.ExecuteScalar())

                    If exists > 0 Then
                        ' --- Update existing record based on ID ---
                        Dim updateQuery As String = "UPDATE Table2 SET [LEARNER]=?, [PHASE]=?, [GRADE]=?, [CLASSNAME]=?, " &
                                                    "[SUBJECT]=?, [CEMIS]=?, [TEXTBOOK]=?, [NUM]=?, [Q1]=?, " &
                                                    "[LQ1]=?, [DQ1]=?, [Q2]=?, [LQ2]=?, [DQ2]=?, [Q3]=?, [LQ3]=?, " &
                                                    "[DQ3]=?, [Q4]=?, [LQ4]=?, [DQ4]=?, [ISSUED]=?, [RETURN]=? WHERE [ID]=?"

                        ' Cells 1 to 22 fill the SET list from LEARNER to RETURN, and the ID goes
                        ' last to match the WHERE clause. Reordering the grid columns would shift
                        ' every value into the wrong field.
                        Using updateCmd As New OleDbCommand(updateQuery, conn)
                            ' ➔ Add parameters for the rest of the row fields (starting from LEARNER)
                            For j As Integer = 1 To 22 ' Start from LEARNER (Column 1)
                                Dim value = row.Cells(j).Value
                                ' Use DBNull.Value if empty or whitespace
                                updateCmd.Parameters.AddWithValue("?", If(String.IsNullOrWhiteSpace(Convert.ToString(value)), DBNull.Value, value))

                            Next
                            ' ➔ Add the ID for the WHERE clause at the end
                            updateCmd.Parameters.AddWithValue("?", idValue)

                            updateCmd.ExecuteNonQuery()
                            updatedCount += 1
                            row.DefaultCellStyle.BackColor = Color.LightBlue ' Color update to blue
                        End Using
                    Else
                        ' --- Insert new record ---
                        Dim insertQuery As String = "INSERT INTO Table2 (ID, LEARNER, PHASE, GRADE, CLASSNAME, SUBJECT, CEMIS, TEXTBOOK, NUM, Q1, LQ1, DQ1, Q2, LQ2, DQ2, " &
                                                    "Q3, LQ3, DQ3, Q4, LQ4, DQ4, ISSUED, RETURN) " &
                                                    "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

                        ' Unlike the update, this binds cell 0 too, so the 23 values line up with
                        ' the column list that starts at ID.
                        Using insertCmd As New OleDbCommand(insertQuery, conn)
                            ' ➔ Add all parameters, starting with the ID
                            For j As Integer = 0 To 22 ' Start from ID (Column 0)
                                Dim value = row.Cells(j).Value
                                ' Use DBNull.Value if empty or whitespace
                                insertCmd.Parameters.AddWithValue("?", If(String.IsNullOrWhiteSpace(Convert.ToString(value)), DBNull.Value, value))
                            Next


                            insertCmd.ExecuteNonQuery()
                            insertedCount += 1
                            row.DefaultCellStyle.BackColor = Color.LightGreen ' Color update to green
                        End Using
                    End If

                Catch ex As Exception
                    errorCount += 1
                    ' Highlight row in red if an error occurred
                    row.DefaultCellStyle.BackColor = Color.LightCoral
                End Try
            Next
        End Using

        ' ✅ Display the summary of the operation
        MessageBox.Show($"✅ Inserted: {insertedCount}{vbCrLf}🔁 Updated: {updatedCount}{vbCrLf}⏭ Skipped: {skippedCount}{vbCrLf}❌ Errors: {errorCount}",
                        "Save Summary", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Clear the DataGridView
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Get screen work area (excluding taskbar)
        Dim workArea = Screen.PrimaryScreen.WorkingArea

        ' Set form width and height to 80% of the screen
        Me.Width = CInt(workArea.Width * 0.8)
        ' For example, a 1920 x 1040 work area gives 1536 x 832. The designer sets WindowState to
        ' Maximized, so this size shows only once the window is restored.
        Me.Height = CInt(workArea.Height * 0.8)

        ' Set StartPosition to CenterScreen to position the form in the center
        Me.StartPosition = FormStartPosition.CenterScreen

        ' Clear the DataGridView so it starts empty
        DataGridView1.DataSource = Nothing
        ' Rows.Add, Rows.RemoveAt and Rows.Clear throw on a data-bound grid, so the designer's
        ' binding is dropped first and the grid stays unbound for imports.
        DataGridView1.Rows.Clear()


    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' 📂 Open Excel File
        Dim ofd As New OpenFileDialog With {.Filter = "Excel Files|*.xlsx;*.xlsm"}

        If ofd.ShowDialog() = DialogResult.OK Then
            ' ---- 🔒 Disable button & show cursor wait ----
            Button1.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            Try
                ' LoadExcelToDataTable runs on a pool thread, so it must not touch any control.
                ' After the Await, the rest of this handler runs back on the UI thread.
                Dim filePath = ofd.FileName

                ' Call LoadExcelToDataTable asynchronously
                Dim filteredDt As DataTable = Await System.Threading.Tasks.Task.Run(Function() LoadExcelToDataTable(filePath))

                ' Ensure data is returned before proceeding
                If filteredDt Is Nothing OrElse filteredDt.Rows.Count = 0 Then
                    MessageBox.Show("❌ No valid data found.")
                    ' Returning inside the Try still runs Finally, so the button and cursor are
                    ' restored.
                    Return
                End If

                ' Clear existing data in DataGridView
                DataGridView1.Rows.Clear() ' Clear previous rows if needed

                ' Load data from filteredDt into DataGridView
                For Each row As DataRow In filteredDt.Rows
                    ' Prepare a row array for DataGridView
                    Dim rowData(DataGridView1.Columns.Count - 1) As Object

                    ' Populate rowData from the DataTable columns
                    For i As Integer = 0 To DataGridView1.Columns.Count - 1
                        ' The imported table has 22 columns and the grid has 23, so Excel column j
                        ' lands in grid column j. The last grid column (RETURN) is always DBNull
                        ' after an import.
                        If i < filteredDt.Columns.Count Then
                            rowData(i) = row(i) ' Add data directly from DataTable
                        Else
                            rowData(i) = DBNull.Value ' DBNull if there are no columns
                        End If
                    Next

                    ' Add rowData to DataGridView
                    DataGridView1.Rows.Add(rowData)
                Next

                ' Set date formatting for columns 20 and 21
                If DataGridView1.Columns.Count >= 22 Then
                    ' A format string only affects cells holding DateTime values. Indices 20 and
                    ' 21 are the DQ4 and ISSUED grid columns.
                    DataGridView1.Columns(20).DefaultCellStyle.Format = "dd/MM/yyyy"
                    DataGridView1.Columns(21).DefaultCellStyle.Format = "dd/MM/yyyy"
                End If

                ' Display success message after load
                MessageBox.Show($"✅ Import complete! Rows loaded: {filteredDt.Rows.Count}")

            Catch ex As Exception
                MessageBox.Show("❌ Error: " & ex.Message)

            Finally
                ' ---- 🔓 Re-enable button & restore cursor ----
                Me.Cursor = Cursors.Default
                Button1.Enabled = True
            End Try
        End If
    End Sub

End Class
