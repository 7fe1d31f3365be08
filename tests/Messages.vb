Imports System.Windows.Forms

' Presses a button as the user does and closes each message box it brings up; returns how many came.
Friend Module Messages

    Friend Function fncPressClosingMessages(ByVal objButton As Button) As Integer
        Dim lintShown As Integer
        Using lobjTimer As New Timer With {.Interval = 50}
            AddHandler lobjTimer.Tick,
                Sub()
                    For Each lobjOpen As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If lobjOpen.Modal Then lobjOpen.Close() : lintShown += 1
                    Next
                End Sub
            lobjTimer.Start()
            objButton.PerformClick()
        End Using
        Return lintShown
    End Function

End Module
