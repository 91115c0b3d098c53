''' <summary>
''' On load, briefly shows the form, opens a web page, then ends the program.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Refresh()
        ' Blocks the UI thread, so the already painted form stays up 1.5 seconds.
        System.Threading.Thread.Sleep(1500)
        Process.Start("http://helpblog.example/492")
        End
    End Sub

End Class
