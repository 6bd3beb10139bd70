' Answers the windows that a job opens, as a user does: a timer started before the click finds
' the window in Application.OpenForms once its modal loop runs. Should it never open, all open
' windows are closed after five seconds, so that the test fails instead of waiting.
Friend Module Dialogs
    Sub WhenOpen(title As String, answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        Dim ticks = 0
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                For Each f As Form In Application.OpenForms
                    If f.Text = title AndAlso f.Visible Then
                        timer.Stop()
                        answer(f)
                        Return
                    End If
                Next
                If ticks = 50 Then
                    timer.Stop()
                    For Each f In Application.OpenForms.Cast(Of Form).ToArray()
                        f.Close()
                    Next
                End If
            End Sub
        timer.Start()
    End Sub

    ' Answers the next MsgBox with OK and hands on its text.
    Sub WhenMessage(seen As Action(Of String))
        WhenOpen("ValvaTro",
                 Sub(box)
                     seen(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                     box.Controls.OfType(Of Button).First().PerformClick()
                 End Sub)
    End Sub
End Module
