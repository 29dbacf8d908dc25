Imports Shutdown_Timer
Imports Program = Shutdown_Timer.My.MyProject

''' <summary>
''' Each test starts clean: the constructor empties the shutdown log, and Dispose drops the default
''' form instances, so the next use of Program.Forms builds new forms in their initial state.
''' </summary>
Public Class ShutdownTimerTests
    Implements IDisposable

    ''' <summary>
    ''' The path climbs four folders above the test output folder into stubs; every Logged check
    ''' reads this file.
    ''' </summary>
    Private Shared ReadOnly LogFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/shutdown.log")

    Public Sub New()
        ' File.Delete does nothing when the file is absent, so the first run passes, and calls
        ' logged by earlier tests cannot satisfy Logged.
        IO.File.Delete(LogFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default form instance to Nothing disposes it, so no window or state carries
        ' over into the next test.
        Program.Forms.Sicherheitsfrage = Nothing
        Program.Forms.Infofeld = Nothing
        Program.Forms.Menü = Nothing
    End Sub

    ''' <summary>Whether a call ending so has reached the shutdown stand-in within the time.</summary>
    Private Shared Function Logged(ending As String, Optional seconds As Double = 5) As Boolean
        ' A missing file counts as not yet logged, and only the end of each line is compared, so
        ' the same command can be matched under different folder prefixes.
        Return WaitUntil(Function() IO.File.Exists(LogFile) AndAlso IO.File.ReadAllLines(LogFile).Any(Function(line) line.EndsWith(ending)), seconds)
    End Function

    Private Shared Function Shown(menu As Menü) As String
        ' The numbers are not zero-padded, so 0 hours, 1 minute and 5 seconds read "0:1:5".
        Return menu.stunden_l.Text & ":" & menu.minuten_l.Text & ":" & menu.Sekunden_l.Text
    End Function

    Private Shared Function StartCountdown(hours As Integer, minutes As Integer, seconds As Integer) As Menü
        Dim menu = Program.Forms.Menü
        ' PerformClick raises Click only when the button can be selected, which needs the form to
        ' be shown.
        menu.Show()
        menu.stunden_auswahl.Value = hours
        menu.minuten_auswahl.Value = minutes
        menu.Sekunden_auswahl.Value = seconds
        ' Starting is expected to open exactly three MsgBox notices; Notices closes them so the
        ' click returns.
        Assert.Equal(3, Notices(Sub() menu.start_button.PerformClick()).Count)
        Return menu
    End Function

    <Fact>
    Public Sub StartShowsSelectionAndHidesCountdown()
        ' Each starting value is the opposite of what is asserted, so the test fails if the look
        ' never ran.
        Dim selection = False, countdown = True, title = ""
        ' Main blocks in the program's message loop until WhileRunning's timer, after 200 ms,
        ' reads the state and closes every window.
        WhileRunning(Sub() Shutdown_Timer.My.MyApplication.Main(New String() {}),
            Sub()
                selection = Program.Forms.Menü.GroupBoxsek.Visible
                countdown = Program.Forms.Menü.GroupBoxcount.Visible
                title = Program.Forms.Menü.Text
            End Sub)
        Assert.Equal("Shutdown Timer", title)
        Assert.True(selection)
        Assert.False(countdown)
    End Sub

    <Fact>
    Public Sub StartWithoutTimeMarksErrorAndStartsNoCountdown()
        Dim menu = Program.Forms.Menü
        menu.Show()
        ' The selectors are left untouched, so no time has been chosen.
        menu.start_button.PerformClick()
        Assert.Equal("Du musst eine Zahl eingeben", menu.ErrorProvider1.GetError(menu.start_button))
        Assert.False(menu.sekunden_t.Enabled)
        Assert.False(menu.GroupBoxcount.Visible)
    End Sub

    <Fact>
    Public Sub StartShowsTheTimeAndCountsDown()
        Dim menu = StartCountdown(0, 1, 5)
        Assert.Equal("0:1:5", Shown(menu))
        Assert.True(menu.GroupBoxcount.Visible)
        Assert.False(menu.GroupBoxsek.Visible)
        Assert.True(Program.Forms.Infofeld.Visible)
        Assert.Equal("AKTIV", Program.Forms.Infofeld.Label2.Text)
        Assert.False(menu.start_button.Enabled)
        Assert.True(menu.stop_button.Enabled)
        ' One tick takes 0:1:5 to 0:1:4.
        Assert.True(WaitUntil(Function() Shown(menu) = "0:1:4"))
    End Sub

    <Fact>
    Public Sub TickBorrowsFromTheUnitAbove()
        Dim menu = StartCountdown(0, 0, 30)
        ' The labels are overwritten while the countdown runs, and the next tick works from them:
        ' 0:1:0 borrows a minute to give 0:0:59, and 1:0:0 borrows through both units to give
        ' 0:59:59.
        For Each pair In {({"0", "1", "0"}, "0:0:59"), ({"1", "0", "0"}, "0:59:59")}
            menu.stunden_l.Text = pair.Item1(0)
            menu.minuten_l.Text = pair.Item1(1)
            menu.Sekunden_l.Text = pair.Item1(2)
            ' On failure, the message shows what was displayed instead.
            Assert.True(WaitUntil(Function() Shown(menu) = pair.Item2), Shown(menu))
        Next
    End Sub

    <Fact>
    Public Sub StopAbortsAndShowsSelectionAgain()
        Dim menu = StartCountdown(0, 1, 0)
        menu.stop_button.PerformClick()
        ' Stop is expected to log the abort with the plain path, unlike the dialog's full System32
        ' path below.
        Assert.True(Logged("/stubs/shutdown.exe -A"))
        Assert.False(menu.sekunden_t.Enabled)
        Assert.True(menu.GroupBoxsek.Visible)
        Assert.False(menu.GroupBoxcount.Visible)
        Assert.False(Program.Forms.Infofeld.Visible)
        Assert.True(menu.start_button.Enabled)
    End Sub

    <Fact>
    Public Sub ZeroOpensSicherheitsfrageThatCountsDownAndShutsDown()
        Dim dialog = Program.Forms.Sicherheitsfrage
        ' Ticks of 10 ms let the fifteen dialog steps pass quickly.
        dialog.Timer1.Interval = 10
        Dim seen As New List(Of String)
        ' The handlers are attached before the dialog opens, and TextChanged fires only on a real
        ' change, so seen holds each distinct text in order.
        AddHandler dialog.zeitanzeige.TextChanged, Sub() seen.Add(dialog.zeitanzeige.Text)
        AddHandler dialog.Label3.TextChanged, Sub() seen.Add(dialog.Label3.Text)
        Dim infofeldOpen = True
        AddHandler dialog.Shown, Sub() infofeldOpen = Program.Forms.Infofeld.Visible
        Dim closer As New Timer With {.Interval = 50}
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' The timer closes the dialog once any shutdown call is logged, or after ten seconds, so
        ' the wait below always ends.
        AddHandler closer.Tick, Sub() If IO.File.Exists(LogFile) OrElse DateTime.Now > deadline Then closer.Stop() : dialog.Close()
        closer.Start()
        ' With one second chosen, the first tick reaches 0:0:0 and opens the dialog.
        Dim menu = StartCountdown(0, 0, 1)
        Assert.True(WaitUntil(Function() Not closer.Enabled))
        Assert.False(infofeldOpen)
        Assert.True(Logged("/stubs/shutdown.exe -f -s"))
        ' zeitanzeige counts from 15 to 1. Label3 then turns singular ("Sekunde."), zeitanzeige
        ' shows 0, and Label3 turns plural.
        Assert.Equal("15 14 13 12 11 10 9 8 7 6 5 4 3 2 1 Sekunde. 0 Sekunden.", String.Join(" ", seen))
        Assert.Equal("0:0:0", Shown(menu))
    End Sub

    <Fact>
    Public Sub AbbrechenStopsTheDialogAndAbortsShutdown()
        ' Once during the 15 seconds, once in the last second after 0.
        For Each moment In {"15", "0"}
            ' The last step of each pass sets the instance to Nothing, so each pass gets a new
            ' dialog.
            Dim dialog = Program.Forms.Sicherheitsfrage
            ' Only the "0" pass needs fast ticks, because "15" shows at once.
            If moment = "0" Then dialog.Timer1.Interval = 10
            Dim clicker As New Timer With {.Interval = 50}
            Dim deadline = DateTime.Now.AddSeconds(10)
            AddHandler clicker.Tick, Sub() If dialog.zeitanzeige.Text = moment OrElse DateTime.Now > deadline Then clicker.Stop() : dialog.Button1.PerformClick()
            clicker.Start()
            ' ShowDialog blocks, but the clicker and Notices' timer keep firing inside its modal
            ' loop.
            Dim texts = Notices(Sub() dialog.ShowDialog())
            Assert.Equal({"Erfolgreich Abgebrochen"}, texts)
            Assert.True(Logged("/stubs/C:/Windows/System32/shutdown.exe -A"))
            Assert.Equal("X", dialog.zeitanzeige.Text)
            Assert.False(dialog.Timer1.Enabled)
            Assert.False(dialog.Visible)
            ' The 1.5 seconds give any later forced shutdown time to appear; the message names the
            ' failing pass.
            Assert.False(Logged("/stubs/shutdown.exe -f -s", 1.5), moment)
            Program.Forms.Sicherheitsfrage = Nothing
        Next
    End Sub

    <Fact>
    Public Sub InfofeldCloseLeavesCountdownRunning()
        Dim menu = StartCountdown(0, 1, 5)
        ' Button1 only hides Infofeld, so Menü and its countdown keep going.
        Program.Forms.Infofeld.Button1.PerformClick()
        Assert.False(Program.Forms.Infofeld.Visible)
        Assert.True(menu.Visible)
        Assert.True(WaitUntil(Function() Shown(menu) = "0:1:4"))
    End Sub

    <Fact>
    Public Sub InfofeldExitEndsTheProgram()
        Dim menuClosed = False, infofeldClosed = False
        WhileRunning(Sub() Shutdown_Timer.My.MyApplication.Main(New String() {}),
            Sub()
                Dim menu = StartCountdown(0, 1, 0)
                Program.Forms.Infofeld.exit_app.PerformClick()
                ' The check runs inside look, before CloseAll, so only exit_app can have disposed
                ' Menü.
                menuClosed = menu.IsDisposed
                infofeldClosed = Not Program.Forms.Infofeld.Visible
            End Sub)
        Assert.True(menuClosed)
        Assert.True(infofeldClosed)
    End Sub
End Class
