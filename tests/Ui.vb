Imports System.Reflection
Imports System.Threading

' The forms are default instances and the settings live in the registry: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program itself does; starts
''' the converter as a new process would, and answers the dialogs that the program opens.
''' </summary>
Friend Module Ui
    Private Host As Form

    Friend ReadOnly Property Main As Global.Gardefen.Converter
        Get
            Return Global.Gardefen.My.MyProject.Forms.Converter
        End Get
    End Property

    ''' <summary>Runs Work on the forms' thread and waits for it.</summary>
    Friend Sub Run(ByVal Work As Action)
        If Host Is Nothing Then
            Dim Ready As New ManualResetEvent(False)
            Dim T As New Thread(Sub()
                                    Host = New Form()
                                    Dim Handle = Host.Handle
                                    Ready.Set()
                                    Application.Run()
                                End Sub)
            T.IsBackground = True
            T.SetApartmentState(ApartmentState.STA)
            T.Start()
            If Not Ready.WaitOne(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("The forms' thread did not start.")
        End If
        If Not Host.InvokeRequired Then
            Work()
            Return
        End If
        ' A dialog left open would hold the forms' thread: the test fails instead of waiting on.
        Dim Done = Host.BeginInvoke(Work)
        If Not Done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("The forms' thread is held.")
        Host.EndInvoke(Done)
    End Sub

    Friend Function Run(Of T)(ByVal Work As Func(Of T)) As T
        Dim Result As T
        Run(Sub() Result = Work())
        Return Result
    End Function

    ''' <summary>
    ''' Closes the converter if it is open, then starts it as a new process would, through
    ''' My.Application's OnCreateMainForm, with the registry cleared unless Keep is set; waits
    ''' until the unit table is built and returns the main form.
    ''' </summary>
    Friend Function Start(Optional ByVal Keep As Boolean = False) As Form
        Run(Sub() If Global.Gardefen.My.MyProject.Forms.m_Converter IsNot Nothing Then Main.Close())
        If Not Keep Then Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Gardefen", False)
        Global.Gardefen.UNITS.ConverterHasLoaded = False
        Dim MainForm = Run(Function()
                               Dim App = Global.Gardefen.My.MyProject.Application
                               Dim Flags = BindingFlags.NonPublic Or BindingFlags.Instance
                               App.GetType().GetMethod("OnCreateMainForm", Flags).Invoke(App, Nothing)
                               Dim Created = CType(App.GetType().GetProperty("MainForm", Flags).GetValue(App), Form)
                               Created.Show()
                               Return Created
                           End Function)
        Dim Waited = Stopwatch.StartNew()
        Do While Run(Function() Main.BackgroundWorker1.IsBusy)
            If Waited.Elapsed.TotalSeconds > 30 Then Throw New TimeoutException("The unit table was not built.")
            Thread.Sleep(20)
        Loop
        Return MainForm
    End Function

    ''' <summary>The text of a cell of the converter's grid.</summary>
    Friend Function Grid(ByVal Column As Integer, ByVal Row As Integer) As String
        Return Run(Function() Convert.ToString(Main.UnitGridView.Item(Column, Row).Value))
    End Function

    ''' <summary>Chooses a subject, then a category, in the converter's lists.</summary>
    Friend Sub Choose(ByVal Subject As Integer, ByVal Category As Integer)
        Run(Sub()
                Main.SubListBox.SelectedIndex = Subject
                Main.CatListBox.SelectedIndex = Category
            End Sub)
    End Sub

    ''' <summary>
    ''' Types Value into a row's value cell and presses Enter, leaving the grid as Enter does: the
    ''' edit committed and the current cell one row down. Returns the captions of the messages.
    ''' </summary>
    Friend Function Enter(ByVal Row As Integer, ByVal Value As String) As List(Of String)
        Run(Sub()
                Main.UnitGridView.Item(0, Row).Value = Value
                Main.UnitGridView.CurrentCell = Main.UnitGridView.Item(0, Row + 1)
            End Sub)
        Return Answering(Sub() Raise(Main, "UnitGridView_KeyUp", Main.UnitGridView, New KeyEventArgs(Keys.Enter)))
    End Function

    ''' <summary>Calls a private handler of Target with the arguments its event would pass.</summary>
    Friend Sub Raise(ByVal Target As Object, ByVal Handler As String, ParamArray Args() As Object)
        Run(Sub() Target.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, Args))
    End Sub

    ''' <summary>
    ''' Runs Work on the forms' thread while a timer hands each form that opens meanwhile, once, to
    ''' Answer; message boxes are closed, and their captions returned in order.
    ''' </summary>
    Friend Function Answering(ByVal Work As Action, Optional ByVal Answer As Action(Of Form) = Nothing) As List(Of String)
        Dim Captions As New List(Of String)
        Dim Failure As Exception = Nothing
        Run(Sub()
                Dim Seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
                Dim Ticker As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler Ticker.Tick, Sub()
                                            For Each F In Application.OpenForms.Cast(Of Form).ToList()
                                                If F.Visible AndAlso Seen.Add(F) Then
                                                    If F.GetType().Name = "MessageBoxForm" Then
                                                        Captions.Add(F.Text)
                                                        F.Close()
                                                    ElseIf Answer IsNot Nothing Then
                                                        ' Answered after this tick, so that the timer ticks on in the dialogs it
                                                        ' opens; a failure closes the dialog and is thrown when Work returns.
                                                        Host.BeginInvoke(New Action(Sub()
                                                                                        Try
                                                                                            Answer(F)
                                                                                        Catch Ex As Exception
                                                                                            Failure = Ex
                                                                                            F.Close()
                                                                                        End Try
                                                                                    End Sub))
                                                    End If
                                                End If
                                            Next
                                        End Sub
                Ticker.Start()
                Try
                    Work()
                Finally
                    Ticker.Dispose()
                End Try
            End Sub)
        If Failure IsNot Nothing Then Throw New Exception("A dialog's answer failed.", Failure)
        Return Captions
    End Function
End Module
