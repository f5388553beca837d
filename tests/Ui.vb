Imports System.Reflection

''' <summary>
''' Drives the program's windows as a user does: clicks, and answers the modal windows that open (Mono's
''' message box and file dialogs), and keeps the message loop running while the program waits.
''' </summary>
Friend Module Ui

    ''' <summary>A message box the program showed: its kind (icon), its buttons and its text.</summary>
    Friend Class Shown
        Public Kind As String
        Public Buttons As MessageBoxButtons
        Public Text As String
    End Class

    ''' <summary>The answer to a file or folder dialog: the path the user picks in it.</summary>
    Friend Class Pick
        Public Dialog As CommonDialog
        Public Path As String

        Public Sub New(ByVal Dialog As CommonDialog, ByVal Path As String)
            Me.Dialog = Dialog
            Me.Path = Path
        End Sub
    End Class

    Private Function Field(ByVal Owner As Object, ByVal Type As Type, ByVal Name As String) As Object
        Return Type.GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Owner)
    End Function

    ''' <summary>
    ''' Runs Action; each modal window it opens is answered in turn by the next answer: a DialogResult for a
    ''' message box, a Pick for a file or folder dialog. Returns the message boxes shown.
    ''' </summary>
    Friend Function Answering(ByVal Action As Action, ByVal ParamArray Answers() As Object) As List(Of Shown)
        Dim Boxes As New List(Of Shown)
        Dim Handled As New HashSet(Of Form)
        Dim Next_ As Integer = 0
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick,
            Sub()
                For Each Open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If Not Open.Visible OrElse Handled.Contains(Open) OrElse Next_ >= Answers.Length Then Continue For
                    Dim Answer As Object = Answers(Next_)
                    If Open.GetType().Name = "MessageBoxForm" Then
                        Boxes.Add(New Shown With {.Kind = Field(Open, Open.GetType(), "alert_type").ToString(),
                                                  .Buttons = Field(Open, Open.GetType(), "msgbox_buttons"),
                                                  .Text = Field(Open, Open.GetType(), "msgbox_text")})
                        Handled.Add(Open) : Next_ += 1
                        Open.DialogResult = Answer
                    ElseIf Open.GetType().Name = "DialogForm" Then
                        Dim Choice As Pick = Answer
                        Handled.Add(Open) : Next_ += 1
                        If TypeOf Choice.Dialog Is FolderBrowserDialog Then
                            CType(Choice.Dialog, FolderBrowserDialog).SelectedPath = Choice.Path
                            CType(Field(Choice.Dialog, GetType(FolderBrowserDialog), "okButton"), Button).PerformClick()
                        Else
                            CType(Field(Choice.Dialog, GetType(FileDialog), "fileNameComboBox"), ComboBox).Text = Choice.Path
                            CType(Field(Choice.Dialog, GetType(FileDialog), "openSaveButton"), Button).PerformClick()
                        End If
                    End If
                Next
            End Sub
        Watch.Start()
        Try
            Action()
        Finally
            Watch.Dispose()
        End Try
        Assert.Equal(Answers.Length, Next_)
        Return Boxes
    End Function

    ''' <summary>Keeps the message loop running until Done is true or the time is up.</summary>
    Friend Function WaitFor(ByVal Done As Func(Of Boolean), ByVal Seconds As Integer) As Boolean
        Dim Until As Date = Now.AddSeconds(Seconds)
        While Not Done() AndAlso Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return Done()
    End Function

    ''' <summary>Clicks a control that has no PerformClick (a picture box).</summary>
    Friend Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Private Pump As WindowsFormsSynchronizationContext

    ''' <summary>
    ''' Runs Body on the one thread that makes and drives the tests' windows, made once for the run, as the program
    ''' has one. Mono's WindowsFormsSynchronizationContext posts to a control made on the first thread that uses it,
    ''' and Mono's System.Drawing crashes when windows are made and painted on several threads at once.
    ''' </summary>
    Friend Sub OnUi(ByVal Body As Action)
        If Pump Is Nothing Then
            Dim Ready As New Threading.ManualResetEvent(False)
            Dim Thread As New Threading.Thread(Sub()
                                                   Pump = New WindowsFormsSynchronizationContext()
                                                   Ready.Set()
                                                   Application.Run()
                                               End Sub) With {.IsBackground = True}
            Thread.SetApartmentState(Threading.ApartmentState.STA)
            Thread.Start()
            Ready.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        Pump.Send(Sub()
                      Try
                          Body()
                      Catch ex As Exception
                          Failure = ex
                      End Try
                  End Sub, Nothing)
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' The program's main window as the splash form opens it (the default instance), shown, with the save
    ''' folder of the settings set to Folder.
    ''' </summary>
    Friend Function OpenMainForm(ByVal Folder As String) As MainForm
        Global.App.Configuration.My.MySettings.Default.Folder = Folder
        Dim Form As MainForm = Global.App.Configuration.My.MyProject.Forms.MainForm
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    ''' <summary>
    ''' Starts the program its own way (its entry point, on a thread of its own, as a new process has: its own
    ''' message queue, My.Application and default instances) and hands its main window to OnMainWindow once it
    ''' is on screen; then closes the window, which ends the program. Returns whether the splash form was seen
    ''' first. The calling thread waits meanwhile, so that only the program's thread drives windows.
    ''' </summary>
    Friend Function StartProgram(ByVal OnMainWindow As Action(Of MainForm)) As Boolean
        ' My.Settings joins its save to the Shutdown of the My.Application of the thread that first reads it;
        ' this lets the program's thread join it.
        GetType(Global.App.Configuration.My.MySettings).GetField("addedHandler", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, False)
        Dim SplashSeen As Boolean = False
        Dim Failure As Exception = Nothing
        Dim Program As New Threading.Thread(
            Sub()
                Dim Started As Date = Now
                Dim Done As Boolean = False
                Dim Watch As New Timer With {.Interval = 200}
                AddHandler Watch.Tick,
                    Sub()
                        Dim Open() As Form = Application.OpenForms.Cast(Of Form).ToArray()
                        If Open.Any(Function(F) TypeOf F Is SplashForm AndAlso F.Visible) Then SplashSeen = True
                        Dim Main As MainForm = Open.OfType(Of MainForm).FirstOrDefault(Function(F) F.Visible)
                        If (Main IsNot Nothing OrElse Now > Started.AddSeconds(40)) AndAlso Not Done Then
                            Done = True
                            Watch.Stop()
                            Try
                                If Main Is Nothing Then Throw New TimeoutException("no main window")
                                OnMainWindow(Main)
                                Main.Close()
                            Catch ex As Exception
                                Failure = ex
                                Application.Exit()
                            End Try
                        End If
                    End Sub
                Watch.Start()
                GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                If Not Done Then Failure = New TimeoutException("the program ended before its main window showed")
            End Sub)
        Program.SetApartmentState(Threading.ApartmentState.STA)
        Program.Start()
        Program.Join()
        If Failure IsNot Nothing Then Throw New Exception("in the running program", Failure)
        Return SplashSeen
    End Function

    ''' <summary>A new empty folder for one test.</summary>
    Friend Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "occ-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function
End Module
