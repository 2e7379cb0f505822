' One test a job of SEO INSERT, through Form1 as the program makes it, then the rules they rest on.
Imports System.IO

Public Class Tests

    Private Shared Function UrlFile(ByVal name As String, ByVal ParamArray urls As String()) As String
        Dim s As String = ""
        For Each u As String In urls
            s = s & getEncryptString(u, "YOUR_CNF_KEY") & vbCrLf
        Next
        Dim p As String = FilePath(name)
        WriteFile(s, p)
        Return p
    End Function

    ''' <summary>A Form1 with the list a, b, c loaded from a .url file (job 8).</summary>
    Private Shared Function WithList(ByVal ParamArray urls As String()) As Form1
        Dim f As Form1 = Start(UrlFile("list.url", urls), "OK")
        f.ToolStripMenuItem4.PerformClick()
        Return f
    End Function

    Public Shared Sub Job01_Start()
        Dim f As Form1 = Start()
        Check(File.Exists(Path.Combine(Dir, "SEOINSERT.LOG")) AndAlso File.Exists(ModePath()), "data files made")
        Check(f.ComboBox1.Text = CON_HOME_URL, "home page requested")
        Check(Not MODE AndAlso LoadModeFile()(0) = "False", "new install is unlicensed")
        Check(f.OwnedForms.Length = 1 AndAlso TypeOf f.OwnedForms(0) Is Form6, "Form6 owned")
        Check(f.Label12.Text = "0" AndAlso f.Label14.Text = "0", "counters shown")
    End Sub

    Public Shared Sub Job01_UnreadableModeFileIsFatal()
        WriteFile("not encrypted" & vbCrLf, ModePath())
        Queue("OK")
        Try
            Dim f As New Form1
        Catch ex As ObjectDisposedException
        End Try
        Check(Saw("致命的なエラー"), "fatal message")
    End Sub

    Public Shared Sub Job03_04_NextAndPrevious()
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/")
        f.Button4.PerformClick()
        Check(f.ComboBox1.Text = "http://b/" AndAlso f.Label14.Text = "1", "next")
        f.Button4.PerformClick()
        f.Button4.PerformClick()
        Check(f.ComboBox1.Text = "http://c/", "stops at the last")
        f.Button3.PerformClick()
        Check(f.ComboBox1.Text = "http://b/", "previous")
    End Sub

    Public Shared Sub Job03_04_SkipLoggedBothWays()
        WriteFile(getEncryptString("http://b/|2026/01/01 00/00/00", "YOUR_CNF_KEY") & vbCrLf, FilePath("SEOINSERT.LOG"))
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/", "http://d/")
        f.CheckBox1.Checked = True
        f.Button4.PerformClick()
        Check(f.ComboBox1.Text = "http://c/", "b skipped forward")
        f.Button3.PerformClick()
        Check(f.ComboBox1.Text = "http://a/", "b skipped backward")
    End Sub

    Public Shared Sub Job06_07_SiteDetailsRoundTrip()
        Dim f As Form1 = Start()
        Dim boxes As TextBox() = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8, f.TextBox9, f.TextBox10, f.TextBox11, f.TextBox12, f.TextBox13}
        For i As Integer = 0 To 12
            boxes(i).Text = If(i = 4, "", "値" & i)
        Next
        Dim p As String = FilePath("site.cnf")
        Queue(p, "OK")
        f.Button5.PerformClick()
        Check(Not File.ReadAllText(p).Contains("値"), "no plain text in the .cnf")
        For Each b As TextBox In boxes
            b.Text = "x"
        Next
        Queue(p, "OK")
        f.ToolStripMenuItem1.PerformClick()
        For i As Integer = 0 To 12
            Check(boxes(i).Text = If(i = 4, "", "値" & i), "box " & (i + 1) & " loaded back")
        Next
    End Sub

    Public Shared Sub Job08_09_UrlListRoundTrip()
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/")
        Check(f.ComboBox1.Text = "http://a/" AndAlso f.Label12.Text = "2", "entry 0 loaded")
        Dim p As String = FilePath("out.url")
        Queue(p, "OK")
        f.ToolStripMenuItem5.PerformClick()
        Check(String.Join(",", ReadFile(p)) = "http://a/,http://b/,http://c/", "all three saved")
    End Sub

    Public Shared Sub Job10_DeleteFirstAndLast()
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/")
        Queue("Yes", "OK")
        f.Button6.PerformClick()
        Check(f.ComboBox1.Text = "http://b/" AndAlso f.Label12.Text = "1", "first deleted")
        f.Button4.PerformClick()
        Queue("Yes", "OK")
        f.Button6.PerformClick()
        Check(f.ComboBox1.Text = "http://b/" AndAlso f.Label12.Text = "0" AndAlso f.Label14.Text = "0", "last deleted")
    End Sub

    Public Shared Sub Job10_11_RefuseHomePage()
        Dim f As Form1 = Start("OK", "OK")
        f.Button6.PerformClick()
        f.Button7.PerformClick()
        Check(Saw("削除できません") AndAlso Saw("登録できません"), "home page refused")
    End Sub

    Public Shared Sub Job11_AddAndRefuseDuplicate()
        Dim f As Form1 = WithList("http://a/", "http://b/")
        f.ComboBox1.Text = "http://new/"
        Queue("OK")
        f.Button7.PerformClick()
        Check(f.Label12.Text = "2", "added")
        Queue("OK")
        f.Button7.PerformClick()
        Check(f.Label12.Text = "2" AndAlso Saw("既にURLが登録"), "duplicate refused")
    End Sub

    Public Shared Sub Job12_RegisterCompleteByF8()
        Dim f As Form1 = WithList("http://a/", "http://b/")
        f.登録完了ToolStripMenuItem.PerformClick()
        Check(strLogUrl.Length = 1 AndAlso strLogUrl(0).StartsWith("http://a/|"), "logged")
        Check(LoadLogFile()(0) = strLogUrl(0) AndAlso Not File.ReadAllText(FilePath("SEOINSERT.LOG")).Contains("http"), "encrypted in the log")
        Check(f.ComboBox1.Text = "http://b/", "went to next")
        Queue(CType(Sub(v As Form)
                        Dim l As ListView = CType(v, Form4).ListView1
                        Check(l.Items.Count = 1 AndAlso l.Items(0).Text = "http://a/", "LOG viewer lists it")
                        v.Close()
                    End Sub, Action(Of Form)))
        f.LOGビューワーToolStripMenuItem.PerformClick()
    End Sub
End Class
