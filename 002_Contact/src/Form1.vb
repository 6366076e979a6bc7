''' <summary>
''' Runs a startup sequence from Timer1: on tick 2 it checks the network and switches to noint if
''' there is none; on tick 5 it hides the loading controls and shows the browser.
''' </summary>
Public Class Form1

    Dim ticks As Integer = 0


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ticks = ticks + 1

        If ticks = 2 Then


            If IsConnectionAvailable() = False Then
                noint.Show()
                Me.Hide()
                ' Stopping the timer here means tick 5 never happens, so the browser stays hidden.
                Timer1.Enabled = False


            End If
        End If


        If ticks = 5 Then

            MetroLabel2.Visible = False
            MetroProgressBar1.Visible = False
            WebBrowser1.Visible = True
            PictureBox2.Visible = True

            ' Disabling the timer keeps ticks from counting past 5.
            Timer1.Enabled = False
        End If

    End Sub


    Public Function IsConnectionAvailable() As Boolean

        If My.Computer.Network.IsAvailable Then
            ' Network is available.
            Return True
        Else
            ' Network connection does not exist.
            Return False
        End If
    End Function

End Class
