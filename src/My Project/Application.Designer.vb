' The program's start: My.Application runs Form1 as the main window.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SEOINSERT.Form1
        End Sub
    End Class
End Namespace
