Imports Stoppuhr
Imports Program = Stoppuhr.My.MyProject

''' <summary>
''' Dispose drops Form1 after each test, so every test starts with a new form and its initial
''' display.
''' </summary>
Public Class StoppuhrTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Forms.Form1 = Nothing
    End Sub

    Private Shared Function Display(form As Form1) As String
        ' Joins the four time labels and appends the progress value, for example "00 00 00 00 bar
        ' 0".
        Return String.Join(" ", form.stunden_label.Text, form.minuten_label.Text, form.Sekunden_label.Text, form.millisekunden_label.Text) & " bar " & form.ProgressBar1.Value
    End Function

    Private Shared Function Started() As Form1
        Dim form = Program.Forms.Form1
        ' PerformClick needs a shown form, because an invisible button cannot be selected.
        form.Show()
        form.START_button.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsTitleAndZeros()
        ' The starting values differ from the expected ones, so the test fails if the look never
        ' ran.
        Dim title = "", border = FormBorderStyle.Sizable, shown = ""
        WhileRunning(Sub() Stoppuhr.My.MyApplication.Main(New String() {}),
            Sub()
                title = Program.Forms.Form1.Theme1.Text
                border = Program.Forms.Form1.FormBorderStyle
                shown = Display(Program.Forms.Form1)
            End Sub)
        Assert.Equal("Stoppuhr", title)
        ' None comes from Theme's OnParentChanged, which copies Theme1's BorderStyle onto the
        ' form.
        Assert.Equal(FormBorderStyle.None, border)
        Assert.Equal("00 00 00 00 bar 0", shown)
    End Sub

    <Fact>
    Public Sub StartRunsTheDisplay()
        Dim form = Started()
        Dim hundredths As New HashSet(Of String)
        ' More than two distinct texts show that the hundredths label kept changing before the
        ' first second.
        AddHandler form.millisekunden_label.TextChanged, Sub() hundredths.Add(form.millisekunden_label.Text)
        Assert.True(WaitUntil(Function() form.Sekunden_label.Text = "1", 3))
        Assert.True(hundredths.Count > 2)
        Assert.Equal(4, form.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub StopHoldsTheDisplay()
        Dim form = Started()
        Assert.True(WaitUntil(Function() form.Sekunden_label.Text = "1", 3))
        form.STOP_button.PerformClick()
        Dim held = Display(form)
        ' The condition is never true, so this only pumps messages for 1.2 seconds, long enough
        ' for a running seconds timer to change the display.
        WaitUntil(Function() False, 1.2)
        Assert.Equal(held, Display(form))
    End Sub

    <Fact>
    Public Sub ResetStopsAndClears()
        Dim form = Started()
        Assert.True(WaitUntil(Function() form.Sekunden_label.Text = "1", 3))
        form.Reset_button.PerformClick()
        Assert.Equal("00 00 00 00 bar 0", Display(form))
        ' All four timers must be off, not just the display reset.
        Assert.False(form.Sek.Enabled Or form.millisek.Enabled Or form.min.Enabled Or form.hundertstel.Enabled)
    End Sub

    <Fact>
    Public Sub CloseButtonSaysGoodbyeAndEndsTheProgram()
        Dim titles As New List(Of String)
        Dim shown = "", clicked = False, timedOut = False
        Dim probe As New Timer With {.Interval = 200}
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' The timer fires inside Main's message loop. The first tick starts the watch and clicks
        ' Bouton1, and later ticks only watch the ten-second deadline.
        AddHandler probe.Tick,
            Sub()
                Dim form = Program.Forms.Form1
                If Not clicked Then
                    clicked = True
                    ' Attached before the click, so each step of the title animation is recorded.
                    AddHandler form.Theme1.TextChanged, Sub() titles.Add(form.Theme1.Text)
                    ' The display is read as the form closes, after the close path has reset it to
                    ' unpadded zeros.
                    AddHandler form.FormClosed, Sub() shown = Display(form)
                    form.START_button.PerformClick()
                    form.Bouton1.PerformClick()
                ElseIf DateTime.Now > deadline Then
                    timedOut = True
                    CloseAll()
                End If
            End Sub
        probe.Start()
        ' Main runs inside Notices, so the single goodbye MsgBox is read and closed and the
        ' program can end.
        Dim texts = Notices(Sub() Stoppuhr.My.MyApplication.Main(New String() {}))
        probe.Stop()
        Assert.False(timedOut)
        Assert.Equal({"Bis Bald", "Bis Bald.", "Bis Bald..", "Bis Bald..."}, titles)
        Assert.Equal("0 0 0 0 bar 0", shown)
        Assert.StartsWith("Programmiert von", Assert.Single(texts))
    End Sub

    <Fact>
    Public Sub ClickingTheTitleRestoresIt()
        Dim form = Program.Forms.Form1
        form.Show()
        form.Theme1.Text = "Bis Bald..."
        ' OnClick is protected, so reflection raises a click on the title without any mouse input.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.Theme1, {EventArgs.Empty})
        Assert.Equal("Stoppuhr", form.Theme1.Text)
    End Sub
End Class
