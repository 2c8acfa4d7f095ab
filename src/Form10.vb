' Shows a report from an Access database and lets the user open one of four other report forms, go
' back to Form8, or exit. On load, Table2 is read from the database file under the common
' application data folder into a typed dataset. That table is bound to the report viewer as
' "DataSet1", and the window is then sized to 80% of the screen's working area. Any load failure
' is reported in a message box instead of being thrown.
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class Form10

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Form8.Show()
        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit system", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub btnLoadReport_Click(sender As Object, e As EventArgs) Handles btnLoadReport.Click


        ' The first checked option wins; if none is checked, nothing opens and this form stays
        ' open.
        If RadioButton1.Checked Then
            Reportlearner.Show()
            Me.Close()
        ElseIf RadioButton2.Checked Then
            Form11.Show()
            Me.Close()
        ElseIf RadioButton3.Checked Then
            cemis.Show()
            Me.Close()
        ElseIf RadioButton4.Checked Then
            Form12.Show()
            Me.Close()
        End If


    End Sub

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dbpath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB", "hboek.mdb")

            ' Returning here skips both binding and resizing, so the viewer stays empty at its
            ' design size.
            If Not File.Exists(dbpath) Then
                MessageBox.Show("❌ Database not found at: " & dbpath, "File Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim connStr As String = $"Provider=Microsoft.ACE.OLEDB.12.0;Data Source={dbpath};Persist Security Info=False;"

            ' Use a new tableAdapter with its own connection to the database file
            Dim tableAdapter As New hboekDataSetTableAdapters.Table2TableAdapter
            ' Replacing the adapter's connection makes it read the file found above instead of its
            ' own configured source.
            tableAdapter.Connection = New OleDbConnection(connStr)

            ' Fill the dataset
            Dim ds As New hboekDataSet
            ' Fill opens and closes the connection itself, so no explicit Open or Close is needed.
            tableAdapter.Fill(ds.Table2)

            ' "DataSet1" must match the dataset name the report definition expects.
            Dim rds As New ReportDataSource("DataSet1", ds.Tables("Table2"))
            ' Clearing first keeps a repeated load from stacking duplicate data sources.
            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(rds)
            ReportViewer1.RefreshReport()

            ' Manual responsive sizing
            Me.WindowState = FormWindowState.Normal
            ' For a 1920-pixel-wide working area, this gives 1536.
            Me.Width = CInt(Screen.PrimaryScreen.WorkingArea.Width * 0.8)
            Me.Height = CInt(Screen.PrimaryScreen.WorkingArea.Height * 0.8)
            Me.StartPosition = FormStartPosition.CenterScreen

        Catch ex As Exception
            MessageBox.Show("❌ Error loading report: " & ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACKToolStripMenuItem.Click
        Form8.Show()
        Me.Close()
    End Sub
End Class
