' The tests share the program's module fields and forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's forms are default instances, one set a thread, so every test drives them on this
' one thread. frmMain's Load, the platform check, is taken off its default instance before it is
' shown: the tests begin behind it, as if the program had started on a supported system.
Friend Module FormsThread
    Private ReadOnly work As System.Collections.Concurrent.BlockingCollection(Of Action) = StartWorker()
    Private started As Boolean

    ' The thread reaches the queue through its own closure, not this module's fields, which are
    ' still being set while it starts.
    Private Function StartWorker() As System.Collections.Concurrent.BlockingCollection(Of Action)
        Dim queue As New System.Collections.Concurrent.BlockingCollection(Of Action)()
        Dim thread As New Threading.Thread(
            Sub()
                For Each item As Action In queue.GetConsumingEnumerable()
                    item()
                Next
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Return queue
    End Function

    Private Sub StartBehindThePlatformCheck()
        Dim main As frmMain = Forms.frmMain
        GetType(Form).GetEvent("Load").RemoveEventHandler(main, [Delegate].CreateDelegate(GetType(EventHandler), main, "frmMain_Load"))
        main.Show()
        started = True
    End Sub

    ' The program's default form instances on this thread, as its own code reaches them.
    ReadOnly Property Forms As Global.WormSweeper.My.MyProject.MyForms
        Get
            Return Global.WormSweeper.My.MyProject.Forms
        End Get
    End Property

    ' Runs body on the forms' thread and throws here what it threw there.
    Sub OnFormsThread(body As Action)
        Dim failure As Exception = Nothing
        Using finished As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             If Not started Then StartBehindThePlatformCheck()
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             finished.Set()
                         End Try
                     End Sub)
            If Not finished.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The forms' thread did not finish.")
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Runs body while a timer answers each modal window that it opens: a message box's text is
    ' kept and the box closed; any other window is handed to answer, and closed if answer left it
    ' open. Returns the message boxes' texts.
    Function Answering(answer As Action(Of Form), body As Action) As List(Of String)
        Dim messages As New List(Of String)
        Dim failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each window As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        If Not (window.Visible AndAlso window.Modal) Then Continue For
                        Dim text As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If text IsNot Nothing Then
                            messages.Add(CStr(text.GetValue(window)))
                        ElseIf answer IsNot Nothing Then
                            Try
                                answer(window)
                            Catch ex As Exception
                                If failure Is Nothing Then failure = ex
                            End Try
                        End If
                        If window.Visible AndAlso Not window.IsDisposed Then window.Close()
                    Next
                End Sub
            timer.Start()
            body()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return messages
    End Function

    ' A picture-box button pressed with the mouse: its Click handler gets MouseEventArgs.
    Sub Press(button As Control)
        Raise(button, "OnClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Sub Raise(target As Control, handler As String, e As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub
End Module

' Each test gets its own folder for the program's files and Startup folder, its own lists, and
' HKCU Run values that it takes away again, with any keys it had to create.
Public MustInherit Class SweeperTest
    Implements IDisposable

    Protected Const RunKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "ws-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Startup As String = IO.Path.Combine(Folder, "Startup")
    Private ReadOnly createdKey As String
    Private ReadOnly values As New List(Of String)

    Protected Sub New()
        For Each part As String In {"log", "backup", "archives", "Startup"}
            IO.Directory.CreateDirectory(IO.Path.Combine(Folder, part))
        Next
        LOG_DIR = IO.Path.Combine(Folder, "log", "logfile.txt")
        BACKUP_DIR = IO.Path.Combine(Folder, "backup") & IO.Path.DirectorySeparatorChar
        SAFE_DIR = IO.Path.Combine(Folder, "archives", "safe.ws")
        REMOVE_DIR = IO.Path.Combine(Folder, "archives", "remove.ws")
        sweepPaths_64bit.HDD = {Startup}
        sweepPaths_32bit.HDD = {Startup}
        Dim parts As String() = RunKey.Split("\"c)
        For count As Integer = 1 To parts.Length
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(String.Join("\", parts, 0, count))
                If key Is Nothing Then
                    createdKey = String.Join("\", parts, 0, count)
                    Exit For
                End If
            End Using
        Next
    End Sub

    ' Writes the two lists as the program reads them and loads them, as frmMain's Load does.
    Protected Sub LoadLists(safe As String, remove As String)
        IO.File.WriteAllText(SAFE_DIR, safe)
        IO.File.WriteAllText(REMOVE_DIR, remove)
        loadArchives()
    End Sub

    Protected Sub AddRunValue(name As String, data As String)
        values.Add(name)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RunKey)
            key.SetValue(name, data)
        End Using
    End Sub

    Protected Function RunValue(name As String) As Object
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(RunKey)
            Return If(key Is Nothing, Nothing, key.GetValue(name))
        End Using
    End Function

    Protected Function LogLines() As String()
        Return IO.File.ReadAllLines(LOG_DIR)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(RunKey, True)
            For Each name As String In values
                key.DeleteValue(name, False)
            Next
        End Using
        If createdKey IsNot Nothing Then Registry.CurrentUser.DeleteSubKeyTree(createdKey, False)
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
