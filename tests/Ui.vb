' Test helper: runs every test's body on one UI thread, where the program's default form
' instances (My.Forms) live, and answers the modal dialogs that the program opens.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Threading

Public Module Ui
    ''' <summary>
    ''' Run queues jobs here and the single worker thread takes them in order, so test bodies never
    ''' overlap and all share one thread's forms.
    ''' </summary>
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private worker As Thread

    'ダイアログに表示されたメッセージ
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' Hands body to the worker and blocks until it finishes, then rethrows any exception on the
    ''' caller's thread with its original stack trace.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        SyncLock work
            If worker Is Nothing Then
                worker = New Thread(Sub()
                                        For Each job As Action In work.GetConsumingEnumerable()
                                            job()
                                        Next
                                    End Sub)
                ' The thread is a background thread so its endless consuming loop does not keep
                ' the test process alive, and STA must be set before Start for Windows Forms.
                worker.IsBackground = True
                worker.SetApartmentState(ApartmentState.STA)
                worker.Start()
            End If
        End SyncLock
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using finished As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             ' Cleared for each job so that Messages holds only the dialogs of the
                             ' current test.
                             Messages.Clear()
                             body()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         Finally
                             ' ToList takes a copy because closing forms changes OpenForms;
                             ' closing and disposing every form keeps one test's windows out of
                             ' the next.
                             For Each form As Form In Application.OpenForms.Cast(Of Form).ToList
                                 form.Close()
                                 form.Dispose()
                             Next
                             Application.DoEvents()
                             finished.Set()
                         End Try
                     End Sub)
            finished.Wait()
        End Using
        ' failure is written on the worker before finished is set, so it is already visible here
        ' once Wait returns.
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    'フォームのイベントを処理させる
    Public Sub Pump(ByVal milliseconds As Integer)
        ' Runs the current thread's message loop for about the given time, with at least one pass
        ' even for zero.
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    <DllImport("libc")>
    Private Function dup(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function

    '標準出力を一時ファイルに向けて、起動されたプログラムが書いた最初の行を返す
    Public Function Output(ByVal body As Action) As String
        Dim log As String = IO.Path.GetTempFileName()
        ' Keeps a copy of descriptor 1 (standard output) so Finally can restore it even if body
        ' throws.
        Dim saved As Integer = dup(1)
        Try
            Using file As New IO.FileStream(log, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite)
                dup2(file.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
                body()
                Dim until As Date = Date.Now.AddSeconds(10)
                ' Polls every 100 ms until a line feed shows that a whole line was written, and
                ' gives up after 10 seconds.
                Do Until IO.File.ReadAllText(log).Contains(vbLf) OrElse Date.Now > until
                    Thread.Sleep(100)
                Loop
            End Using
        Finally
            dup2(saved, 1)
        End Try
        Return IO.File.ReadAllLines(log).FirstOrDefault()
    End Function

    '次に開くモーダルダイアログに、そのモーダルループの中で動くタイマーから答える
    Public Sub Answer(ByVal act As Action(Of Form))
        ' Call this before the step that opens the dialog: a modal dialog pumps messages on this
        ' thread, so the timer's ticks run inside its loop.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                   If dialog Is Nothing Then Exit Sub
                                   ' The timer is stopped and disposed at the first visible modal
                                   ' form, so each call answers one dialog, and ticks before that
                                   ' do nothing.
                                   timer.Stop()
                                   timer.Dispose()
                                   Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(dialog)))
                                   act(dialog)
                               End Sub
        timer.Start()
    End Sub

    'メッセージボックスのボタンを押す
    Public Sub Answer(ByVal result As DialogResult)
        ' Setting DialogResult on a modal form closes it and hands that result back to the code
        ' that showed it.
        Answer(Sub(dialog) dialog.DialogResult = result)
    End Sub

    'ファイルダイアログにファイル名を入れて開く(保存する)
    Public Sub Answer(ByVal dialog As FileDialog, ByVal fileName As String)
        Answer(Sub(form)
                   Field(Of ComboBox)(dialog, "fileNameComboBox").Text = fileName
                   Field(Of Button)(dialog, "openSaveButton").PerformClick()
               End Sub)
    End Sub

    'ダイアログの中のコントロール
    Public Function Field(Of T)(ByVal owner As Object, ByVal name As String) As T
        Dim type As Type = owner.GetType()
        Dim found As FieldInfo = type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        ' GetField does not return private fields declared on base classes, so the loop climbs the
        ' hierarchy until a type declares name.
        Do While found Is Nothing
            type = type.BaseType
            found = type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        Loop
        Return CType(found.GetValue(owner), T)
    End Function
End Module
