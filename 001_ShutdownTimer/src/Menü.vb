''' <summary>
''' Counts down a chosen time and then opens the Sicherheitsfrage dialog. Start copies hours,
''' minutes and seconds into labels and starts the timer, and each tick counts those labels down.
''' Stop halts the countdown, restores the input view and runs shutdown.exe to abort a pending
''' system shutdown.
''' </summary>
Public Class Menü
    Private Sub stunden_auswahl_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub FutureTheme1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub start_button_Click(sender As Object, e As EventArgs) Handles start_button.Click
        ' All three values at zero leaves nothing to count, so the error icon goes on the start
        ' button itself.
        If stunden_auswahl.Value = 0 And Sekunden_auswahl.Value = 0 And minuten_auswahl.Value = 0 Then
            ErrorProvider1.SetError(sender, "Du musst eine Zahl eingeben")
        Else
            MsgBox("Bitte beachten sie, dass dieses Programm unter umständen Abstürzen kann")
            MsgBox("Wir bitten um ihr Verständnis")
            MsgBox("Mit Ok Bestätigen sie das Einverständnis :)")
            Sekunden_l.Text = Sekunden_auswahl.Text
            minuten_l.Text = minuten_auswahl.Text
            stunden_l.Text = stunden_auswahl.Text
            GroupBoxcount.Visible = True
            GroupBoxsek.Visible = False
            Infofeld.Show()
            ErrorProvider1.Clear()
            stop_button.Enabled = True
            start_button.Enabled = False
            sekunden_t.Start()
        End If
    End Sub

    Private Sub Menü_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupBoxcount.Visible = False

    End Sub

    Private Sub stop_button_Click(sender As Object, e As EventArgs) Handles stop_button.Click
        Shell("shutdown.exe -A")
        sekunden_t.Stop()
        GroupBoxcount.Visible = False
        GroupBoxsek.Visible = True
        Infofeld.Close()
        start_button.Enabled = True
        stop_button.Enabled = False
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Sicherheitsfrage.ShowDialog()
    End Sub

    Private Sub sekunden_t_Tick(sender As Object, e As EventArgs) Handles sekunden_t.Tick
        ' Borrows like a clock: from 1:00:00 the hours drop to 0 and the minutes become 60, then
        ' the minutes drop to 59 and the seconds become 60, giving 0:59:59 after the decrement
        ' below.
        If CInt(Sekunden_l.Text) = 0 Then
            If CInt(minuten_l.Text) = 0 And CInt(Sekunden_l.Text) = 0 And stunden_l.Text >= 0 Then
                stunden_l.Text -= 1
                minuten_l.Text = 60
            End If
            minuten_l.Text -= 1
            Sekunden_l.Text = 60
        End If
        ' The labels hold text, so this arithmetic relies on Visual Basic converting between
        ' strings and numbers.
        Sekunden_l.Text -= 1
        If Sekunden_l.Text = 0 And minuten_l.Text = 0 And stunden_l.Text = 0 Then
            sekunden_t.Stop() 'Timer stoppen
            Infofeld.Close()
            Sicherheitsfrage.ShowDialog()
        End If
    End Sub

End Class
