Imports System.Threading

''' <summary>
''' Runs the tests' WinForms work on one thread with its own message loop, as the program runs,
''' and answers the modal dialogs and message boxes that the program's own code opens.
''' </summary>
Public Module Ui
    Private LoopThread As Thread
    Private Marshal As Control
    Private WithEvents Watcher As System.Windows.Forms.Timer
    Private ReadOnly Ready As New ManualResetEvent(False)
    Private ReadOnly Answering As New HashSet(Of Form)

    ''' <summary>A test's answer to a modal form; True when it handled the form.</summary>
    Public DialogAnswer As Func(Of Form, Boolean)
    ''' <summary>What a message box returns while a test does not say otherwise.</summary>
    Public MessageAnswer As DialogResult = DialogResult.OK
    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The texts of the message boxes shown while the program started.</summary>
    Public ReadOnly StartMessages As New List(Of String)
    ''' <summary>Exceptions that the message loop caught since the last action reported them.</summary>
    Public ReadOnly Errors As New List(Of Exception)

    Public Sub Run(ByVal action As Action)
        Start()
        Dim err As Exception = Nothing
        Marshal.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 action()
                                             Catch ex As Exception
                                                 err = ex
                                             End Try
                                         End Sub))
        If err Is Nothing AndAlso Errors.Count > 0 Then err = Errors(0)
        Errors.Clear()
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    Public Function Run(Of T)(ByVal f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>Lets the message loop run for the given time, timers and dialogs included.</summary>
    Public Sub Wait(ByVal ms As Integer)
        Run(Sub()
                Dim until As Date = Now.AddMilliseconds(ms)
                Do While Now < until
                    Application.DoEvents()
                    Thread.Sleep(5)
                Loop
            End Sub)
    End Sub

    ''' <summary>
    ''' Starts the program as the application framework does: the default instance of MainForm is
    ''' created and shown, MainForm_Load runs, the licence dialog is answered by the test.
    ''' </summary>
    Public Function StartProgram() As MainForm
        Return Run(Function()
                       Dim f As MainForm = Maketype_dt.My.MyProject.Forms.MainForm
                       If Not f.Visible Then
                           ' A made-up key, refused; then Cancel, so the program starts in trial mode.
                           Dim answer As Func(Of Form, Boolean) = DialogAnswer
                           DialogAnswer = Function(d)
                                              Dim a = TryCast(d, ActivationForm)
                                              If a Is Nothing Then Return answer IsNot Nothing AndAlso answer(d)
                                              a.LicenseKeyTxt.Text = "ABCD-EFGH-1234"
                                              a.OkBtn.PerformClick()
                                              a.CancelBtn.PerformClick()
                                              Return True
                                          End Function
                           Messages.Clear()
                           Try
                               f.Show()
                           Finally
                               DialogAnswer = answer
                           End Try
                           StartMessages.AddRange(Messages)
                       End If
                       Return f
                   End Function)
    End Function

    ''' <summary>The text of one of Mono's message box forms.</summary>
    Public Function MessageText(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(fi Is Nothing, f.Text, CStr(fi.GetValue(f)))
    End Function

    Private Sub Start()
        SyncLock Ready
            If LoopThread Is Nothing Then
                LoopThread = New Thread(Sub()
                                            AddHandler Application.ThreadException, Sub(o, ev) Errors.Add(ev.Exception)
                                            Marshal = New Control()
                                            Marshal.CreateControl()
                                            Dim h As IntPtr = Marshal.Handle
                                            Watcher = New System.Windows.Forms.Timer With {.Interval = 50}
                                            Watcher.Start()
                                            Ready.Set()
                                            ' An exception that Mono does not hand to ThreadException (a timer's)
                                            ' ends Run: it is kept for the next action, and the loop goes on.
                                            Do
                                                Try
                                                    Application.Run()
                                                Catch ex As Exception
                                                    Errors.Add(ex)
                                                End Try
                                            Loop
                                        End Sub)
                LoopThread.SetApartmentState(ApartmentState.STA)
                LoopThread.IsBackground = True
                LoopThread.Start()
            End If
        End SyncLock
        Ready.WaitOne()
    End Sub

    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' A form whose answer is still running (a message box it opened, say) is skipped.
            If Not f.Visible OrElse Not f.Modal OrElse Answering.Contains(f) Then Continue For
            Answering.Add(f)
            ' Answered from a posted call, not inside Tick: Mono's timer does not tick again
            ' while its handler runs, and an answer may open a message box that needs one.
            Dim d As Form = f
            Marshal.BeginInvoke(New MethodInvoker(Sub()
                                                      Try
                                                          If d.GetType().Name = "MessageBoxForm" Then
                                                              Messages.Add(MessageText(d))
                                                              d.DialogResult = MessageAnswer
                                                          ElseIf DialogAnswer Is Nothing OrElse Not DialogAnswer(d) Then
                                                              d.Close()
                                                          End If
                                                      Finally
                                                          Answering.Remove(d)
                                                      End Try
                                                  End Sub))
        Next
    End Sub
End Module
