''' <summary>Drives the programs' windows on the test's own thread, as a user would.</summary>
Module Ui
    ''' <summary>Pumps messages until the condition holds; false when it did not within the time.</summary>
    Function WaitUntil(condition As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim ends = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > ends Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Closes every open window, so that a program's message loop ends.</summary>
    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Runs a program's start; once its window is up, look runs, then every window closes.</summary>
    Sub WhileRunning(start As Action, look As Action)
        Dim probe As New Timer With {.Interval = 200}
        AddHandler probe.Tick,
            Sub()
                probe.Stop()
                look()
                CloseAll()
            End Sub
        probe.Start()
        start()
    End Sub

    ''' <summary>Runs the action and closes each notice (MsgBox) it opens; returns their texts.</summary>
    Function Notices(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return texts
    End Function
End Module
