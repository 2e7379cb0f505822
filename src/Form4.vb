' LOG viewer: lists each registration of strLogUrl ("url|time") as a URL and its time.
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If strLogUrl Is Nothing Then Exit Sub
        Dim i As Integer
        For i = 0 To strLogUrl.Length - 1
            ListView1.Items.Add(New ListViewItem(strLogUrl(i).Split("|"c)))
        Next
    End Sub
End Class
