''' <summary>
''' Drives Contact's Form1 on the test thread. The first test pumps messages with DoEvents so Timer1
''' can tick, then checks which controls are shown once the timer has stopped itself. The second
''' closes noint over a hidden Form1 and expects Application.Exit to close Form1.
''' </summary>
Public Class ContactTests
    <Fact>
    Public Sub AfterTheFifthTickTheWebFormTakesThePlaceOfTheConnectingLabel()
        Using form As New Contact.Form1()
            form.Show()
            Dim until As Date = Now.AddSeconds(10)
            ' Ends when the timer disables itself or after ten seconds, and the first assert tells
            ' which.
            Do While form.Timer1.Enabled AndAlso Now < until
                Application.DoEvents()
                Thread.Sleep(20)
            Loop
            Assert.False(form.Timer1.Enabled)
            Assert.False(form.MetroLabel2.Visible)
            Assert.False(form.MetroProgressBar1.Visible)
            Assert.True(form.WebBrowser1.Visible)
            Assert.True(form.PictureBox2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheNoConnectionWindowEndsTheProgram()
        Using form As New Contact.Form1()
            Dim exited As Boolean = False
            AddHandler form.FormClosing, Sub(sender, e) exited = e.CloseReason = CloseReason.ApplicationExitCall
            form.Show()
            form.Hide()
            Contact.My.MyProject.Forms.noint.Show()
            Contact.My.MyProject.Forms.noint.Close()
            Assert.True(exited)
        End Using
    End Sub
End Class
