''' <summary>
''' Runs a stopwatch whose counts live only in label texts: four timers started and stopped together
''' each add to their label, using numeric addition on the label strings, and wrap it at its limit,
''' carrying minutes into hours. The Start, Stop and Reset buttons act on all four timers at once.
''' The farewell button stops them, clears the display in short awaited steps and closes the form.
''' </summary>
Public Class Form1

    Private Sub Theme1_Click(sender As Object, e As EventArgs) Handles Theme1.Click
        Theme1.Text = "Stoppuhr"
    End Sub

    Private Sub Sek_Tick(sender As Object, e As EventArgs) Handles Sek.Tick
        ' Each second adds 4 to the bar, which wraps to 0 only when a step lands exactly on
        ' Maximum.
        ProgressBar1.Value += 4
        ' The label string is converted to a number for the addition, so "05" plus 1 gives 6,
        ' written back as "6".
        Sekunden_label.Text += 1
        millisekunden_label.Text = 0
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = 0

        End If
        ' Seconds wrap to "00" at 60 without carrying, since minutes are counted by their own
        ' timer.
        If Sekunden_label.Text >= 60 Then
            Sekunden_label.Text = "00"
        End If
    End Sub

    Private Sub START_button_Click(sender As Object, e As EventArgs) Handles START_button.Click
        millisek.Start()
        Sek.Start()
        min.Start()
        hundertstel.Start()
    End Sub

    Private Sub STOP_button_Click(sender As Object, e As EventArgs) Handles STOP_button.Click
        millisek.Stop()
        Sek.Stop()
        min.Stop()
        hundertstel.Stop()
    End Sub

    Private Sub millisek_Tick(sender As Object, e As EventArgs) Handles millisek.Tick
        ' Adding 10 per tick drives the tens digit, and 90 plus 10 reaches 100, which resets to 0.
        millisekunden_label.Text += 10
        If millisekunden_label.Text >= 100 Then
            millisekunden_label.Text = 0
        End If

    End Sub

    Private Sub hundertstel_Tick(sender As Object, e As EventArgs) Handles hundertstel.Tick
        millisekunden_label.Text += 1
        ' A value ending in 9 drops back to the start of its decade, so 18 plus 1 gives "19",
        ' which is shown as "10".
        Select Case millisekunden_label.Text
            Case "9"
                millisekunden_label.Text = 0
            Case "19"
                millisekunden_label.Text = 10
            Case "29"
                millisekunden_label.Text = 20
            Case "39"
                millisekunden_label.Text = 30
            Case "49"
                millisekunden_label.Text = 40
            Case "59"
                millisekunden_label.Text = 50
            Case "69"
                millisekunden_label.Text = 60
            Case "79"
                millisekunden_label.Text = 70
            Case "89"
                millisekunden_label.Text = 80
            Case "99"
                millisekunden_label.Text = 90
        End Select
    End Sub

    Private Sub min_Tick(sender As Object, e As EventArgs) Handles min.Tick
        minuten_label.Text += 1
        ' At 60 minutes one hour is carried and minutes restart at "00".
        If minuten_label.Text = 60 Then
            stunden_label.Text += 1
            minuten_label.Text = "00"
        End If
    End Sub

    Private Sub Reset_button_Click(sender As Object, e As EventArgs) Handles Reset_button.Click
        ' The timers are stopped before the labels are zeroed, so no pending tick writes over the
        ' reset values.
        millisek.Stop()
        Sek.Stop()
        min.Stop()
        hundertstel.Stop()
        millisekunden_label.Text = "00"
        Sekunden_label.Text = "00"
        minuten_label.Text = "00"
        stunden_label.Text = "00"
        ProgressBar1.Value = 0
    End Sub

    Private Async Sub Bouton1_Click(sender As Object, e As EventArgs) Handles Bouton1.Click

        Theme1.Text = "Bis Bald"
        millisek.Stop()
        Sek.Stop()
        min.Stop()
        hundertstel.Stop()
        millisekunden_label.Text = 0

        ' Each awaited 100 ms delay lets the UI repaint, so the title gains one dot per step
        ' before the message box and Close.
        Await Task.Delay(100)
        Theme1.Text = "Bis Bald."
        Sekunden_label.Text = 0
        Await Task.Delay(100)
        Theme1.Text = "Bis Bald.."
        minuten_label.Text = 0
        Await Task.Delay(100)
        Theme1.Text = "Bis Bald..."
        ProgressBar1.Value = 0
        stunden_label.Text = 0
        MsgBox("Programmiert von dortetra Gaming", vbInformation)
        Me.Close()
    End Sub
End Class
