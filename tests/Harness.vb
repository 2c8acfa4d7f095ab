Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one UI thread, on fresh databases made from the shipped schema, and closes
''' the forms it left open.
''' </summary>
Public Module Harness
    Private ReadOnly work As New BlockingCollection(Of Action)()
    Private uiThread As Thread

    Public ReadOnly DataFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "HSTB")

    Public Sub OnUi(body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each item In work.GetConsumingEnumerable()
                                              item()
                                          Next
                                      End Sub) With {.IsBackground = True}
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             FreshDatabases()
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                 form.Dispose()
                             Next
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    Public Sub FreshDatabases()
        Directory.CreateDirectory(DataFolder)
        For Each name In {"handboek", "hboek"}
            Dim file As String = Path.Combine(DataFolder, name & ".mdb")
            IO.File.Delete(file)
            Sql(file, IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", name & ".sql")))
        Next
    End Sub

    ''' <summary>Runs SQL on a database file, making it if missing, and returns the rows it reads.</summary>
    Public Function Sql(file As String, text As String) As List(Of Object())
        Dim rows As New List(Of Object())
        Using conn As New SqliteConnection("Data Source=" & file)
            conn.Open()
            Using cmd As New SqliteCommand(text, conn), reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    rows.Add(row)
                End While
            End Using
        End Using
        Return rows
    End Function

    Public Function Textbooks(text As String) As List(Of Object())
        Return Sql(Path.Combine(DataFolder, "handboek.mdb"), text)
    End Function

    Public Function Learners(text As String) As List(Of Object())
        Return Sql(Path.Combine(DataFolder, "hboek.mdb"), text)
    End Function

    ''' <summary>Lets the UI thread work (async handlers, timers) until the condition holds.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > deadline Then Throw New TimeoutException("The program did not get there in time.")
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function
End Module

''' <summary>
''' Answers the program's dialogs while it lives, in order: a DialogResult for a message box (none
''' given: OK, or Yes), a text for an input box or a file name for a file dialog. Said holds what
''' each message box said.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Said As New List(Of String)
    Private ReadOnly answers As Queue(Of Object)
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents Ticker As New System.Windows.Forms.Timer() With {.Interval = 50}
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public Sub New(ParamArray answers As Object())
        Me.answers = New Queue(Of Object)(answers)
        Ticker.Start()
    End Sub

    Public ReadOnly Property Last As String
        Get
            Return Said.LastOrDefault()
        End Get
    End Property

    Private Shared Function Field(target As Object, name As String) As Object
        Dim type As Type = target.GetType()
        While type IsNot Nothing AndAlso type.GetField(name, Hidden) Is Nothing
            type = type.BaseType
        End While
        Return type?.GetField(name, Hidden).GetValue(target)
    End Function

    Private Sub Answer(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.Modal AndAlso Not handled.Contains(f)).ToList()
            handled.Add(dialog)
            Dim reply As Object = If(answers.Count > 0, answers.Dequeue(), Nothing)
            Dim owner As Object = Field(dialog, "owner")
            If dialog.GetType().GetField("msgbox_text", Hidden) IsNot Nothing Then
                Said.Add(CStr(Field(dialog, "msgbox_text")))
                Dim buttons = CType(Field(dialog, "msgbox_buttons"), MessageBoxButtons)
                dialog.DialogResult = If(reply, If(buttons = MessageBoxButtons.YesNo, DialogResult.Yes, DialogResult.OK))
            ElseIf TypeOf owner Is FileDialog Then
                CType(Field(owner, "fileNameComboBox"), ComboBox).Text = CStr(reply)
                CType(Field(owner, "openSaveButton"), Button).PerformClick()
            Else
                Dim controls = All(dialog).ToList()
                Said.Add(String.Join(" ", controls.OfType(Of Label)().Select(Function(l) l.Text)))
                controls.OfType(Of TextBox)().First().Text = CStr(reply)
                controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
            End If
        Next
    End Sub

    Private Shared Iterator Function All(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild In All(child)
                Yield grandChild
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
