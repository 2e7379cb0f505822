' Licence authentication: sends the key and this machine's MAC address to the licence server
' (My.Settings.LicenseServerUrl); only its answer "OK" writes the licensed value to the mode file
' and sets MODE.
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("ライセンスキーを入力してください。", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            Dim wc As New System.Net.WebClient
            Dim p As New System.Collections.Specialized.NameValueCollection
            p.Add("key", TextBox1.Text)
            p.Add("mac", getMac())
            Dim r As String = System.Text.Encoding.UTF8.GetString(wc.UploadValues(My.Settings.LicenseServerUrl, p))
            If r.Trim() = "OK" Then
                WriteFile(getEncryptString("True", "YOUR_CNF_KEY") & vbCrLf, ModePath())
                MODE = True
                MsgBox("ライセンスを認証しました。", MsgBoxStyle.Information)
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        MsgBox("ライセンスを確認できませんでした。", MsgBoxStyle.Critical)
    End Sub
End Class
