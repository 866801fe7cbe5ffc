<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one STA thread, as the program does, and starts the program the way
''' its own start does: the splash's timer runs install_folders, then Continue shows frm_Main. The
''' public data folder is relative to the working folder here, so each fresh start gets its own.
''' Message boxes are answered (closed) as they appear and their captions and texts are kept; an
''' input box gets input_answer and OK. A test fails on a box it has not looked at and cleared.
''' </summary>
Module TestHost

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ui_thread As Thread
    Private dialog_closer As System.Windows.Forms.Timer
    Public ReadOnly dialogs As New List(Of String)
    Public input_answer As String
    Private started As Boolean = False

    ''' <summary>
    ''' The program's default form instances, as its own code names them (frm_Main, frm_reading ...).
    ''' </summary>
    Friend ReadOnly Property Forms As LORLATOR.My.MyProject.MyForms
        Get
            Return LORLATOR.My.MyProject.Forms
        End Get
    End Property

    Public Sub OnUi(ByVal body As Action)
        If ui_thread Is Nothing Then
            ui_thread = New Thread(Sub()
                                       For Each job As Action In work.GetConsumingEnumerable()
                                           job()
                                       Next
                                   End Sub)
            ui_thread.SetApartmentState(ApartmentState.STA)
            ui_thread.IsBackground = True
            ui_thread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                             Assert.Empty(dialogs)
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Lets the program's timers and messages run until the condition holds.
    ''' </summary>
    Public Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 90) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        While Not condition()
            If Now > deadline Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim deadline As Date = Now.AddMilliseconds(milliseconds)
        PumpUntil(Function() Now > deadline)
    End Sub

    ''' <summary>
    ''' A fresh start: a new working folder (so a new public data folder), no install date in the
    ''' registry, the splash shown, its install awaited, then Continue. Call on the UI thread.
    ''' </summary>
    Public Sub FreshStart()
        If dialog_closer Is Nothing Then
            dialog_closer = New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler dialog_closer.Tick, AddressOf close_dialogs
            dialog_closer.Start()
            Environment.SetEnvironmentVariable("EXPLORER_STUB_LOG", IO.Path.GetTempFileName())
        End If
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "lorlator-" & Guid.NewGuid().ToString("N"))).FullName
        LORLATOR.My.MyProject.Computer.Registry.CurrentUser.DeleteSubKey("TSG", False)
        dialogs.Clear()
        Forms.frm_splash.Show()
        Assert.True(PumpUntil(Function() Forms.frm_splash.btn_agreed.Visible), "the install did not finish")
        Forms.frm_splash.btn_agreed.PerformClick()
        Pump(300)
        started = True
    End Sub

    ''' <summary>
    ''' Runs body on the UI thread with the program started (once, for all tests that need no fresh
    ''' start of their own). Each test leaves the main window idle for the next.
    ''' </summary>
    Public Sub WithProgram(ByVal body As Action)
        OnUi(Sub()
                 If Not started Then FreshStart()
                 dialogs.Clear()
                 body()
             End Sub)
    End Sub

    Private Sub close_dialogs(sender As Object, e As EventArgs)
        For Each open_form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If open_form.GetType().Name = "MessageBoxForm" Then
                Dim text_field = open_form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                dialogs.Add(open_form.Text & "|" & If(text_field Is Nothing, "", CStr(text_field.GetValue(open_form))))
                open_form.Close()
            ElseIf open_form.GetType() Is GetType(Form) AndAlso open_form.Modal Then
                dialogs.Add(open_form.Text & "|" & input_answer)
                open_form.Controls.OfType(Of TextBox)().Single().Text = input_answer
                open_form.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's action does (OnClick, OnDoubleClick, OnMouseEnter ...).
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal on_event As String)
        target.GetType().GetMethod(on_event, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                   Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' How many of the reading window's twelve cards are shown.
    ''' </summary>
    Public Function ShownCards() As Integer
        Return Enumerable.Range(1, 12).Count(Function(n) Forms.frm_reading.obj_panel.Controls("PictureBox" & n).Visible)
    End Function

    ''' <summary>
    ''' Types a code into the licence window and submits it.
    ''' </summary>
    Public Sub EnterLicenceCode(ByVal code As String)
        Forms.frm_enter_license_code.Show()
        Forms.frm_enter_license_code.txt_license_code.Text = code
        Forms.frm_enter_license_code.btn_submit_license_code.PerformClick()
    End Sub

    ''' <summary>
    ''' The targets the explorer.exe stand-in has been asked to open, the latest last.
    ''' </summary>
    Public Function ExplorerTargets() As String()
        Dim log As String = Environment.GetEnvironmentVariable("EXPLORER_STUB_LOG")
        If log Is Nothing OrElse Not IO.File.Exists(log) Then Return New String() {}
        Return IO.File.ReadAllLines(log)
    End Function

    ''' <summary>
    ''' Whether target is (or soon becomes) the latest one, so that each call checks a new hand-over.
    ''' </summary>
    Public Function ExplorerOpened(ByVal target As String) As Boolean
        Return PumpUntil(Function() ExplorerTargets().LastOrDefault() = target, 10)
    End Function

End Module
