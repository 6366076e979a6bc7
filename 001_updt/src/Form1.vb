''' <summary>
''' Downloads an update status text file to the startup folder on load, and exits if it reads
''' exactly the up-to-date message; otherwise it shows the form with a button that launches a
''' separate executable beside the application.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'declare
        Dim Path As String
        Path = Application.StartupPath & "\update.txt"
        'start
        Me.Cursor = Cursors.WaitCursor
        ' Lets the wait cursor repaint before the synchronous download blocks the UI thread.
        Application.DoEvents()
        'download file
        Try
            Using ItemDownloader As New System.Net.WebClient
                ItemDownloader.DownloadFile("http://updates.example/app/5/update.txt", Path)
            End Using
        Catch ex As Exception
            Application.Exit()
        End Try
        'load file
        If System.IO.File.Exists(Path) Then
            Label1.Text = System.IO.File.ReadAllText(Path)
            'check file
            If Label1.Text = "Your Version Is Up To Date !" Then
                Application.Exit()
            Else
                Me.Opacity = 100
                Button5.Visible = True
                Label1.Text = "Update Is Available"
            End If
            'delete file
            System.IO.File.Delete(Path)
        End If
        'end
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Process.Start(System.IO.Path.Combine(Application.StartupPath, "Update - Hotspoter.exe"))
    End Sub
End Class
