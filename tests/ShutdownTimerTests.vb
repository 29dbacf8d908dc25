Imports Shutdown_Timer
Imports Program = Shutdown_Timer.My.MyProject

Public Class ShutdownTimerTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub StartShowsSelectionAndHidesCountdown()
        Dim selection = False, countdown = True, title = ""
        Dim probe As New Timer With {.Interval = 200}
        AddHandler probe.Tick,
            Sub()
                probe.Stop()
                selection = Program.Forms.Menü.GroupBoxsek.Visible
                countdown = Program.Forms.Menü.GroupBoxcount.Visible
                title = Program.Forms.Menü.Text
                Program.Forms.Menü.Close()
            End Sub
        probe.Start()
        Shutdown_Timer.My.MyApplication.Main(New String() {})
        Assert.Equal("Shutdown Timer", title)
        Assert.True(selection)
        Assert.False(countdown)
    End Sub

    <Fact>
    Public Sub StartWithoutTimeMarksErrorAndStartsNoCountdown()
        Dim menu = Program.Forms.Menü
        menu.Show()
        menu.start_button.PerformClick()
        Assert.Equal("Du musst eine Zahl eingeben", menu.ErrorProvider1.GetError(menu.start_button))
        Assert.False(menu.sekunden_t.Enabled)
        Assert.False(menu.GroupBoxcount.Visible)
    End Sub
End Class
