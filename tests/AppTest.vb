Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Base of the tests: a fresh database made from src/Accounts.sql in a folder of its own, the program's DataDirectory and
''' working folder (where the trial file lands) pointed at it, and every form run on one long-lived UI thread.
''' Message boxes and input boxes wait for a person, so a timer on that thread records their text and answers them.
''' </summary>
Public MustInherit Class AppTest
    Implements IDisposable

    Private Shared ReadOnly work As New BlockingCollection(Of Action)
    Private Shared uiThread As Thread

    Protected ReadOnly Folder As String
    ''' <summary>The texts of the message and input boxes shown, in order.</summary>
    Protected ReadOnly Shown As New List(Of String)
    ''' <summary>What to type into the next input boxes; when none is left, an input box is cancelled.</summary>
    Protected ReadOnly Replies As New Queue(Of String)

    Protected Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "accounts-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim schema As String = Path.Combine(Path.GetDirectoryName(GetType(AppTest).Assembly.Location), "Accounts.sql")
        Dim start As New ProcessStartInfo("sqlite3", """" & Path.Combine(Folder, "Accounts.sdf") & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True}
        Using p As Process = Process.Start(start)
            p.StandardInput.Write(File.ReadAllText(schema))
            p.StandardInput.Close()
            p.WaitForExit()
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Friend ReadOnly Property Forms As Accounts.My.MyProject.MyForms
        Get
            Return Accounts.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs the body on the UI thread, answering the dialogs it opens.</summary>
    Protected Sub Ui(ByVal body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each job As Action In work.GetConsumingEnumerable()
                                              job()
                                          Next
                                      End Sub)
                uiThread.IsBackground = True
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Dim watch As New System.Windows.Forms.Timer() With {.Interval = 50}
                         AddHandler watch.Tick, AddressOf AnswerDialogs
                         watch.Start()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             watch.Dispose()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                f.Close()
            ElseIf f.GetType() Is GetType(Form) Then
                ' The input box is a plain form: a prompt label, a text box, OK and Cancel.
                Shown.Add(f.Controls.OfType(Of Label)().First().Text)
                Dim buttons As List(Of Button) = f.Controls.OfType(Of Button)().ToList()
                If Replies.Count > 0 Then
                    f.Controls.OfType(Of TextBox)().First().Text = Replies.Dequeue()
                    buttons.First(Function(b) b.Text = "OK").PerformClick()
                Else
                    buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                End If
            End If
        Next
    End Sub

    ''' <summary>Lets the UI thread handle what is waiting (shown events, timers).</summary>
    Protected Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>The newest open, shown form of the type (Mono keeps closed forms in OpenForms for a while).</summary>
    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible AndAlso Not f.IsDisposed)
    End Function

    ''' <summary>Types into a bound control as a user does: the text, then the value handed on as the focus leaves it.</summary>
    Protected Shared Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    Protected Function Db() As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & Path.Combine(Folder, "Accounts.sdf"))
        c.Open()
        Return c
    End Function

    ''' <summary>Runs SQL on the test's database, with @p0, @p1... taking the values.</summary>
    Protected Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using c As SqliteConnection = Db(), cmd As New SqliteCommand(sql, c)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim t As New DataTable()
            Using r As SqliteDataReader = cmd.ExecuteReader()
                t.Load(r)
            End Using
            Return t
        End Using
    End Function

    Protected Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Dim t As DataTable = Query(sql, values)
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0)(0))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub()
               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                   f.Close()
                   f.Dispose()
               Next
           End Sub)
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
