Imports System.Threading
Imports SollaNor
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' One test a job, through the program's own windows and message boxes, under Mono and Xvfb.
Public Class JobTests

    ' What each step saw on the window it acted on: the caption, a message box's text, the login window's fields.
    Private ReadOnly Seen As New List(Of String)
    ' Set when the job returns, or by a step where Mono leaves a loop running with every window closed.
    Private ReadOnly Finished As New ManualResetEventSlim

    ' The main window: the default instance My.Forms.Form1 of the thread that runs the job.
    Private Shared ReadOnly Property MainWindow As Form1
        Get
            ' VB's My.Forms keeps one default instance per thread, so each Run gets a new Form1 on
            ' its new thread, while the unqualified Brukernavn and Passord are not renewed this
            ' way.
            Return SollaNor.My.MyProject.Forms.Form1
        End Get
    End Property

    ' Runs job on an STA thread of its own, with Module1's windows made afresh and the main window shown.
    ' At each timer tick, inside the modal loops, the next step acts once the window on top has its caption.
    Private Sub Run(job As Action, ParamArray steps() As Tuple(Of String, Action(Of Form)))
        ' Steps are used strictly in order from the head; Act removes one only when the caption on
        ' top matches it.
        Dim queue As New Queue(Of Tuple(Of String, Action(Of Form)))(steps)
        Dim failure As Exception = Nothing
        ' Finished is reused by every Run in a test, so it has to be cleared before the new thread
        ' starts.
        Finished.Reset()
        Dim thread As New Thread(
            Sub()
                Try
                    ' New login and Aller Helligste windows each Run, so no text or state from an
                    ' earlier Run's windows is seen.
                    NyttPassordVindu = New frmNyttPassord
                    AllerHelligsteVindu = New frmAllerHelligste
                    MainWindow.Show()
                    ' A WinForms timer ticks through the thread's message loop, so it keeps firing
                    ' while job is blocked in ShowDialog or MessageBox.Show, which is how steps
                    ' reach modal windows.
                    Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                    AddHandler timer.Tick, Sub() Act(queue)
                    timer.Start()
                    job()
                    timer.Stop()
                Catch ex As Exception
                    ' Caught here so it does not end the background thread unseen; Run rethrows it
                    ' on the test thread.
                    failure = ex
                End Try
                Finished.Set()
            End Sub)
        ' WinForms windows and dialogs need STA; the background flag keeps a thread still stuck in
        ' a modal loop from holding the test process open.
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ' Wait returns False after 15 seconds; the message then shows how far the steps got.
        Assert.True(Finished.Wait(15000), "the job did not end; steps left: " & queue.Count & "; seen: " & String.Join(" | ", Seen))
        ' The original stays as the inner exception, so an assertion failing inside job fails the
        ' test.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        ' A step left over means a window it expected never came up.
        Assert.Empty(queue)
    End Sub

    Private Sub Act(queue As Queue(Of Tuple(Of String, Action(Of Form))))
        ' Only forms of this tick's thread count, so windows left by another Run's thread are not
        ' touched.
        Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not f.InvokeRequired)
        Dim what = If(top Is Nothing, "", top.Text)
        ' A mismatch just waits for a later tick: while a message box is still opening, the main
        ' window is on top and a "Feil" step is kept.
        If queue.Count = 0 OrElse what <> queue.Peek().Item1 Then Return
        ' Mono's message box form keeps its text in a private field, read by reflection so the
        ' record reads, for example, "Feil: Svaret er for lavt".
        If top?.GetType().Name = "MessageBoxForm" Then
            what &= ": " & CStr(top.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(top))
        ElseIf top Is NyttPassordVindu Then
            ' Recorded before the step acts, so it shows the fields as the window arrived, e.g.
            ' "Logg Inn: /" when both are empty.
            what &= ": " & NyttPassordVindu.txtNyttBrukernavn.Text & "/" & NyttPassordVindu.txtNyttPassord.Text
        End If
        Seen.Add(what)
        ' The step is dequeued first and, through BeginInvoke, runs after this tick returns, so
        ' ticks inside any modal window it opens see the next step; with no window on top the step
        ' gets Nothing.
        If top Is Nothing Then queue.Dequeue().Item2.Invoke(Nothing) Else top.BeginInvoke(queue.Dequeue().Item2, top)
    End Sub

    Private Shared Function [On](caption As String, act As Action(Of Form)) As Tuple(Of String, Action(Of Form))
        Return Tuple.Create(caption, act)
    End Function

    Private Shared Function Answer(caption As String, result As DialogResult) As Tuple(Of String, Action(Of Form))
        ' Setting DialogResult on a modally shown form closes it; a message box then returns that
        ' value to the program.
        Return [On](caption, Sub(box) box.DialogResult = result)
    End Function

    Private Shared Sub MakeUser()
        MainWindow.txtBrukernavn.Text = "ola"
        MainWindow.txtPassord.Text = "hemmelig"
        MainWindow.btnOk.PerformClick()
    End Sub

    ''' <summary>
    ''' Fills and submits the login window, so it must be the one on top.
    ''' </summary>
    Private Shared Function LogIn(passord As String) As Tuple(Of String, Action(Of Form))
        Return [On]("Logg Inn", Sub()
                                    NyttPassordVindu.txtNyttBrukernavn.Text = "ola"
                                    NyttPassordVindu.txtNyttPassord.Text = passord
                                    NyttPassordVindu.btnLoggInn.PerformClick()
                                End Sub)
    End Function

    Private Const Welcome = "Gratulerer: Du er nå på vei inn i det aller helligste"

    <Fact>
    Public Sub Start_TheBuiltProgramComesUpAndKeepsRunning()
        ' The path is quoted so a location with spaces stays one argument; the test passes if the
        ' process is still up after five seconds.
        Using program = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
            Assert.False(program.WaitForExit(5000), "the program ended at its start")
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub Question1_TellsRightTooLowTooHighAndWrongForNoNumber()
        Run(Sub()
                ' CStr writes 44.45 with the current culture's decimal separator; then one below,
                ' one above and an empty box.
                For Each svar In {CStr(44.45D), "44", "45", ""}
                    MainWindow.txtQuestion1.Text = svar
                    ' Each click blocks in the program's message box until its Answer step closes
                    ' it, so steps pair with clicks in order.
                    MainWindow.btnQuestion1.PerformClick()
                Next
            End Sub, Answer("Gratulerer", DialogResult.OK), Answer("Feil", DialogResult.OK), Answer("Feil", DialogResult.OK), Answer("Feil", DialogResult.OK))
        Assert.Equal({"Gratulerer: Det var rett svar", "Feil: Svaret er for lavt", "Feil: Svaret er for høyt", "Feil: Det var feil"}, Seen)
    End Sub

    <Fact>
    Public Sub Question2_OnlyTheRightOptionCountsAndNoneGivesNoMessage()
        Run(Sub()
                For Each valg In {MainWindow.optAnswer2, MainWindow.optAnswer1, MainWindow.optAnswer3}
                    valg.Checked = True
                    MainWindow.btnQuestion2.PerformClick()
                    valg.Checked = False
                Next
                ' With nothing checked no step is given; a message box here would have nothing to
                ' close it, and Run's Wait would time out.
                MainWindow.btnQuestion2.PerformClick()
            End Sub, Answer("Gratulerer", DialogResult.OK), Answer("Feil", DialogResult.OK), Answer("Feil", DialogResult.OK))
        Assert.Equal({"Gratulerer: Det var rett svar", "Feil: Det var feil", "Feil: Det var feil"}, Seen)
    End Sub

    <Fact>
    Public Sub MakeUser_OkStoresNameAndPassword()
        Run(Sub()
                MakeUser()
                Assert.Equal("ola", Brukernavn)
                Assert.Equal("hemmelig", Passord)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogIn_EmptyBeforeAUserAndAWrongPasswordAreRefusedAndTheStoredOneOpensAllerHelligste()
        Run(Sub()
                ' Clears the stored user, which outlives the per-thread main window, so the first
                ' login runs with none made.
                Brukernavn = Nothing
                Passord = Nothing
                ' The first three steps answer this click: submit empty fields, close the refusal,
                ' cancel the login window.
                MainWindow.btnLoggInn.PerformClick()
                MakeUser()
                MainWindow.btnLoggInn.PerformClick()
            End Sub,
            [On]("Logg Inn", Sub() NyttPassordVindu.btnLoggInn.PerformClick()), Answer("Feil", DialogResult.OK), Answer("Logg Inn", DialogResult.Cancel),
            LogIn("feil"), Answer("Feil", DialogResult.OK), LogIn("hemmelig"), Answer("Gratulerer", DialogResult.OK),
            Answer("Aller Helligste", DialogResult.Cancel), Answer("Logg Inn", DialogResult.Cancel))
        ' "Logg Inn: /" before the second and third tries shows the fields arrive empty, so the
        ' wrong try was cleared; after the right password they keep "ola/hemmelig".
        Assert.Equal({"Logg Inn: /", "Feil: Feil Brukernavn eller Passord", "Logg Inn: /",
                      "Logg Inn: /", "Feil: Feil Brukernavn eller Passord", "Logg Inn: /", Welcome, "Aller Helligste", "Logg Inn: ola/hemmelig"}, Seen)
    End Sub

    <Fact>
    Public Sub TilbakeInTheLoginWindow_ClearsTheMainWindowAndItTakesInputAgain()
        Run(Sub()
                MakeUser()
                MainWindow.btnLoggInn.PerformClick()
                ' Checked after the click returns, once Tilbake has closed the login window.
                Assert.Equal("", MainWindow.txtBrukernavn.Text & MainWindow.txtPassord.Text)
                MainWindow.txtQuestion1.Text = CStr(44.45D)
                MainWindow.btnQuestion1.PerformClick()
            End Sub,
            [On]("Logg Inn", Sub() NyttPassordVindu.btnTilbake.PerformClick()), Answer("Gratulerer", DialogResult.OK))
        Assert.Equal({"Logg Inn: /", "Gratulerer: Det var rett svar"}, Seen)
    End Sub

    <Fact>
    Public Sub TilbakeInAllerHelligste_ClearsTheLoginWindowAndLoggingInAgainWorks()
        Run(Sub()
                MakeUser()
                MainWindow.btnLoggInn.PerformClick()
            End Sub,
            LogIn("hemmelig"), Answer("Gratulerer", DialogResult.OK), [On]("Aller Helligste", Sub() AllerHelligsteVindu.btnTilbake.PerformClick()),
            LogIn("hemmelig"), Answer("Gratulerer", DialogResult.OK), Answer("Aller Helligste", DialogResult.Cancel), Answer("Logg Inn", DialogResult.Cancel))
        ' After Tilbake the login window comes back with both fields empty, and logging in again
        ' reaches Aller Helligste once more.
        Assert.Equal({"Logg Inn: /", Welcome, "Aller Helligste", "Logg Inn: /", Welcome, "Aller Helligste", "Logg Inn: ola/hemmelig"}, Seen)
    End Sub

    <Fact>
    Public Sub Avslutt_InEachWindowNoKeepsItOpenAndYesClosesAll()
        ' Four steps for one window: Avslutt, No in the question box, Avslutt again, Yes; the
        ' caption check holds the second click until the window is back on top.
        Dim avslutt = Function(caption As String, button As Func(Of Button)) {
            [On](caption, Sub() button().PerformClick()), Answer("Opplysning", DialogResult.No),
            [On](caption, Sub() button().PerformClick()), Answer("Opplysning", DialogResult.Yes)}
        Dim allClosed = Sub() Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible))
        Run(Sub()
                ' Application.Run loops on the main window, so job returns only once Yes has
                ' closed it.
                Application.Run(MainWindow)
                allClosed()
            End Sub, avslutt("Testutgave_2022", Function() MainWindow.btnAvslutt))
        Run(Sub()
                MainWindow.btnLoggInn.PerformClick()
                allClosed()
            End Sub, avslutt("Logg Inn", Function() NyttPassordVindu.btnAvslutt))
        ' Here job does not return; the last step, caption "" for no visible window, sets Finished
        ' itself, and being dequeued first it leaves the queue empty for Run's check.
        Run(Sub()
                MakeUser()
                MainWindow.btnLoggInn.PerformClick()
            End Sub, {LogIn("hemmelig"), Answer("Gratulerer", DialogResult.OK)}.Concat(avslutt("Aller Helligste", Function() AllerHelligsteVindu.btnAvslutt)).Concat(
            {[On]("", Sub() Finished.Set())}).ToArray()) ' every window closed: Mono's login loop goes on waiting, as in the program
        ' Seen is not cleared between Runs, so it holds both question boxes from each of the three
        ' windows.
        Assert.Equal(6, Seen.Where(Function(s) s = "Opplysning: Ønsker du å avslutte?").Count())
    End Sub
End Class
