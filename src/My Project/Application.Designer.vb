' The program's start: My.Application runs Form1 as the main window.
Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SEOINSERT.Form1
        End Sub

        ' A Form1 that closed itself while starting (an unreadable mode file) is not run.
        Protected Overrides Sub OnRun()
            OnCreateMainForm()
            If Me.MainForm.IsDisposed Then Exit Sub
            MyBase.OnRun()
        End Sub
    End Class
End Namespace
