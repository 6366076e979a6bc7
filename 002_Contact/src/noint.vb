Public Class noint

    ' Form1 is only hidden when this window shows, so closing this one ends the program.
    Private Sub noint_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

End Class
