' Splash and version information: shows the program's name and version and closes itself after
' a short time or on a click.
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString()
        Timer1.Start()
    End Sub

    Private Sub Form5_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, Label1.Click, MyBase.Click
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
