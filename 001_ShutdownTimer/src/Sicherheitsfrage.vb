' Counts down from 15 on a countdown form and then forces a shutdown unless cancelled. Load sets
' the display to "--" and starts Timer1. Each tick lowers the number shown by one. The cancel
' button and the final tick share the display text as their only state. Writing "X" there both
' stops the count and keeps the delayed tick from shutting the machine down.
Imports System.Threading.Tasks

Public Class Sicherheitsfrage
    Private Sub Sicherheitsfrage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
       
        zeitanzeige.Text = "--"
        Timer1.Start()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Stop()
        zeitanzeige.Text = "X"
        ' Runs shutdown.exe with -A, which aborts a pending system shutdown, before the
        ' confirmation box appears.
        Shell("C:\Windows\System32\shutdown.exe -A", AppWinStyle.MinimizedFocus)
   
        MsgBox("Erfolgreich Abgebrochen", MsgBoxStyle.Information)
        Timer1.Stop()
        Close()
    End Sub
    Private Async Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Select Case zeitanzeige.Text
            ' This case must stay first. The later cases compare the label text with numbers, so
            ' "--" only ever matches here, and the first tick turns it into 15.
            Case "--" : zeitanzeige.Text = 15
            Case 15 : zeitanzeige.Text = 14
            Case 14 : zeitanzeige.Text = 13
            Case 13 : zeitanzeige.Text = 12
            Case 12 : zeitanzeige.Text = 11
            Case 11 : zeitanzeige.Text = 10
            Case 10 : zeitanzeige.Text = 9
            Case 9 : zeitanzeige.Text = 8
            Case 8 : zeitanzeige.Text = 7
            Case 7 : zeitanzeige.Text = 6
            Case 6 : zeitanzeige.Text = 5
            Case 5 : zeitanzeige.Text = 4
            Case 4 : zeitanzeige.Text = 3
            Case 3 : zeitanzeige.Text = 2
            Case 2 : zeitanzeige.Text = 1 : Label3.Text = "Sekunde."
            ' At 1 the timer stops; one second later, unless ABBRECHEN has shown "X", shutdown.exe
            ' forces a shutdown, about 17 seconds after load.
            Case 1 : Timer1.Stop() : zeitanzeige.Text = 0 : Label3.Text = "Sekunden." : Await Task.Delay(1000) : If zeitanzeige.Text <> "X" Then Shell("shutdown.exe -f -s", AppWinStyle.MinimizedFocus)

        End Select

    End Sub
End Class
