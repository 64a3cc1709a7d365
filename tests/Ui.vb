Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread, as the program does, and answers the message boxes and
''' dialogs that they show modally, in the order the test queued the answers.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' A control created on the UI thread; its BeginInvoke posts work to that thread's message
    ''' loop. It is Nothing until Start runs.
    ''' </summary>
    Private mInvoker As Control
    ''' <summary>
    ''' Answers are refilled on each Run and dequeued one per dialog, in the order given.
    ''' </summary>
    Private ReadOnly mAnswers As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' Holds the first unexpected dialog or the message of a failed answer; Run throws when it is
    ''' set.
    ''' </summary>
    Private mUnexpected As String
    ''' <summary>
    ''' Stays True from dequeuing an answer until its posted callback starts, so timer ticks in
    ''' between answer nothing.
    ''' </summary>
    Private mAnswering As Boolean
    ''' <summary>
    ''' The dialog most recently answered; cleared when it hides, so the same form can be answered
    ''' again when it is shown later.
    ''' </summary>
    Private mAnswered As Form
    ' The dialogs whose answer is still running: one busy after its message box is answered is not answered again.
    Private ReadOnly mBusy As New HashSet(Of Form)
    ''' <summary>
    ''' The dialog being watched and how many ticks it has stood, used to delay each answer.
    ''' </summary>
    Private mSeen As Form
    Private mSeenTicks As Integer

    ''' <summary>The text of each message box answered during the last Run.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(ByVal work As Action, ByVal ParamArray answers() As Action(Of Form))
        ' The UI thread is started once and reused by every later Run.
        If mInvoker Is Nothing Then Start()
        Dim failure As ExceptionDispatchInfo = Nothing
        ' The work and the reset of per-run state run on the UI thread, while the test thread only
        ' waits on the handle.
        Dim done = mInvoker.BeginInvoke(New MethodInvoker(Sub()
                            Messages.Clear()
                            mUnexpected = Nothing
                            mAnswers.Clear()
                            For Each answer In answers
                                mAnswers.Enqueue(answer)
                            Next
                            Try
                                work()
                            Catch ex As Exception
                                ' The exception is captured, then rethrown on the test thread with
                                ' its original stack trace.
                                failure = ExceptionDispatchInfo.Capture(ex)
                            End Try
                        End Sub))
        ' On a 60-second timeout, the message lists each open form's text, visibility, modality
        ' and hash to show which dialog hung.
        If Not done.AsyncWaitHandle.WaitOne(60000) Then Throw New Xunit.Sdk.XunitException("Timed out. Messages: " & String.Join(" | ", Messages) & " Forms: " & String.Join(" | ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Text & "/" & f.Visible & "/" & f.Modal & "/" & f.GetHashCode())))
        ' A thrown exception is reported first, then an unexpected dialog, then any answers left
        ' unused.
        If failure IsNot Nothing Then failure.Throw()
        If mUnexpected IsNot Nothing Then Throw New Xunit.Sdk.XunitException("Unexpected dialog: " & mUnexpected & " Messages: " & String.Join(" | ", Messages))
        If mAnswers.Count > 0 Then Throw New Xunit.Sdk.XunitException(mAnswers.Count & " answers were not used. Messages: " & String.Join(" | ", Messages))
    End Sub

    ''' <summary>Clicks the button with this caption.</summary>
    Public Function Reply(ByVal caption As String) As Action(Of Form)
        Return Sub(f) Click(f, caption)
    End Function

    ''' <summary>Types text into the dialog's entry box (an input box's text or a file dialog's file name) and clicks the button.</summary>
    Public Function Enter(ByVal text As String, ByVal caption As String) As Action(Of Form)
        Return Sub(f)
                   ' Hidden or disabled boxes, the DirComboBox type and drop-down lists that
                   ' accept no typed text are skipped; if no box matches, the assignment throws,
                   ' and AnswerDialog records that as unexpected.
                   Dim box = Find(Of Control)(f, Function(c) (TypeOf c Is TextBox OrElse TypeOf c Is ComboBox) AndAlso c.Visible AndAlso c.Enabled AndAlso c.GetType().Name <> "DirComboBox" AndAlso Not (TypeOf c Is ComboBox AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList))
                   box.Text = text
                   Click(f, caption)
               End Sub
    End Function

    ''' <summary>
    ''' Depth-first: each child is tested before its descendants, and the first match wins; returns
    ''' Nothing when none matches.
    ''' </summary>
    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each child As Control In parent.Controls
            If TypeOf child Is T AndAlso match(DirectCast(child, T)) Then Return DirectCast(child, T)
            Dim found = Find(child, match)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Sub Click(ByVal f As Form, ByVal caption As String)
        ' Ampersands are removed because they mark access keys, so "&Yes" matches "Yes"; the
        ' comparison is case-sensitive.
        Dim button = Find(Of Button)(f, Function(b) b.Text.Replace("&", "") = caption)
        If button Is Nothing Then Throw New InvalidOperationException("No button " & caption & " on " & f.Text)
        button.PerformClick()
    End Sub

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     mInvoker = New Control()
                                     mInvoker.CreateControl()
                                     ' A Windows Forms timer ticks on the UI thread's message
                                     ' loop, and a modal dialog pumps that loop, so ticks still
                                     ' arrive while the work is blocked in ShowDialog.
                                     Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                                     AddHandler timer.Tick, AddressOf AnswerDialog
                                     timer.Start()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        ' Windows Forms and its common dialogs need a single-threaded apartment.
        thread.SetApartmentState(ApartmentState.STA)
        ' As a background thread, it does not keep the test process alive after the tests end.
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    Private Sub AnswerDialog(ByVal sender As Object, ByVal e As EventArgs)
        ' LastOrDefault takes the most recently opened visible modal form, which is the top one
        ' when dialogs are nested.
        Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If dialog Is Nothing OrElse dialog Is mAnswered OrElse mBusy.Contains(dialog) OrElse mAnswering Then Return
        ' A dialog is answered once it has stood for a few ticks, after it has finished loading.
        If dialog IsNot mSeen Then mSeen = dialog : mSeenTicks = 0
        mSeenTicks += 1
        ' At 50 ms per tick, a dialog is answered on its fourth tick, about 150 ms after it was
        ' first seen.
        If mSeenTicks < 4 Then Return
        Dim message = MessageText(dialog)
        ' With no answer left, the dialog is recorded and closed so the blocked work can return
        ' rather than hang until the timeout.
        If mAnswers.Count = 0 Then
            If mUnexpected Is Nothing Then mUnexpected = dialog.Text & ": " & message
            dialog.Close()
            Return
        End If
        ' Only forms with message box text add an entry to Messages.
        If message IsNot Nothing Then Messages.Add(message)
        Dim answer = mAnswers.Dequeue()
        ' The answer runs after this tick, so that a dialog it opens is answered by a later tick.
        mAnswering = True
        mInvoker.BeginInvoke(New MethodInvoker(Sub()
                                                   mAnswering = False
                                                   mAnswered = dialog
                                                   mSeen = Nothing
                                                   AddHandler dialog.VisibleChanged, Sub() If Not dialog.Visible AndAlso mAnswered Is dialog Then mAnswered = Nothing
                                                   ' Added before the answer runs and removed in
                                                   ' Finally, even when the answer throws.
                                                   mBusy.Add(dialog)
                                                   Try
                                                       answer(dialog)
                                                   Catch ex As Exception
                                                       ' A failing answer, such as a missing button, is
                                                       ' recorded and its dialog closed so the modal call
                                                       ' returns and Run can report it.
                                                       mUnexpected = ex.Message
                                                       dialog.Close()
                                                   Finally
                                                       mBusy.Remove(dialog)
                                                   End Try
                                               End Sub))
    End Sub

    Private Function MessageText(ByVal dialog As Form) As String
        ' Reads a private instance field by reflection; a form type without that field yields
        ' Nothing.
        Dim field = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(dialog)))
    End Function

End Module
