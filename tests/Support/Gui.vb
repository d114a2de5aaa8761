Imports System.Reflection
Imports System.Threading
Imports System.Collections.Concurrent

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test body on one STA thread that owns the forms, in the hr-HR culture the program is
''' used in, and answers the modal dialogs a job opens there as a user would.
''' </summary>
Public Module Gui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread
    Private stuck As Boolean
    Private ReadOnly replies As New Queue(Of Object)
    Private ReadOnly handled As New HashSet(Of Form)
    Private ReadOnly flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Texts of the message boxes shown since the last Answer call.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(body As Action)
        If stuck Then Throw New TimeoutException("An earlier test left a dialog open.")
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(AddressOf Pump) With {.IsBackground = True}
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                             f.Dispose()
                         Next
                         Application.DoEvents()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then
            ' the UI thread is still stuck in that test's dialog, so the later tests fail at once
            stuck = True
            Throw New TimeoutException("The form did not finish.")
        End If
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Queues the replies to the next dialogs, in order: a path (String) for a file or folder dialog,
    ''' Nothing to cancel one, a DialogResult for a message box (unqueued message boxes get OK or Yes),
    ''' an Action(Of Form) for one of the program's own modal forms.
    ''' </summary>
    Public Sub Answer(ParamArray answers() As Object)
        SyncLock replies
            replies.Clear()
            For Each a In answers
                replies.Enqueue(a)
            Next
        End SyncLock
        Messages.Clear()
    End Sub

    ''' <summary>Shows the form as the program does, and lets its Load and Shown handlers run.</summary>
    Public Sub Open(form As Form)
        form.Show()
        Application.DoEvents()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button with this text inside the control (an editor's button, say).</summary>
    Public Sub Press(container As Control, text As String)
        Dim button = Find(Of ButtonBase)(container, Function(b) b.Text = text)
        If button Is Nothing Then Throw New ArgumentException("No button " & text)
        CType(button, Object).PerformClick()
        Application.DoEvents()
    End Sub

    Public Function Find(Of T As Control)(container As Control, match As Func(Of T, Boolean)) As T
        For Each child As Control In container.Controls
            Dim hit = TryCast(child, T)
            If hit IsNot Nothing AndAlso match(hit) Then Return hit
            hit = Find(child, match)
            If hit IsNot Nothing Then Return hit
        Next
        Return Nothing
    End Function

    Private Sub Pump()
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
        Thread.CurrentThread.CurrentUICulture = Thread.CurrentThread.CurrentCulture
        ' Mono's file dialog opens in the desktop folder and refuses every answer where there is none
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        If desktop <> "" Then Directory.CreateDirectory(desktop)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, AddressOf AnswerDialogs
        timer.Start()
        For Each action In work.GetConsumingEnumerable()
            action()
        Next
    End Sub

    Private Function NextReply(Of T)(ByRef reply As Object) As Boolean
        SyncLock replies
            If replies.Count > 0 AndAlso (replies.Peek() Is Nothing OrElse TypeOf replies.Peek() Is T) Then
                reply = replies.Dequeue()
                Return True
            End If
        End SyncLock
        Return False
    End Function

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse handled.Contains(f) Then Continue For
            Dim reply As Object = Nothing
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    handled.Add(f)
                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
                    Dim buttons = CType(f.GetType().GetField("msgbox_buttons", flags).GetValue(f), MessageBoxButtons)
                    If NextReply(Of DialogResult)(reply) AndAlso reply IsNot Nothing Then
                        f.DialogResult = CType(reply, DialogResult)
                    Else
                        f.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
                    End If
                Case "DialogForm"
                    handled.Add(f)
                    Dim dialog As Object = f.GetType().GetField("owner", flags).GetValue(f)
                    If Not NextReply(Of String)(reply) OrElse reply Is Nothing Then
                        f.DialogResult = DialogResult.Cancel
                    ElseIf TypeOf dialog Is FileDialog Then
                        CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = CStr(reply)
                        ' clicked after this tick, so that a message box the dialog shows is answered too
                        Dim openSave = CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button)
                        f.BeginInvoke(New Action(AddressOf openSave.PerformClick))
                    Else
                        GetType(FolderBrowserDialog).GetField("selectedPath", flags).SetValue(dialog, CStr(reply))
                        f.DialogResult = DialogResult.OK
                    End If
                Case Else
                    If NextReply(Of Action(Of Form))(reply) AndAlso reply IsNot Nothing Then
                        handled.Add(f)
                        CType(reply, Action(Of Form))(f)
                    End If
            End Select
        Next
    End Sub
End Module
