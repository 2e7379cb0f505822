' One test a job of SEO INSERT, through Form1 as the program makes it, then the rules they rest on.
Imports System.IO

Public Class Tests

    ''' <summary>
    ''' Encrypts each URL on its own line because ReadFile decrypts line by line. An empty URL still
    ''' gives a line, and no URLs give an empty file.
    ''' </summary>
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
        ' The queued path answers Form1's open dialog and "OK" answers the message that follows.
        ' The Harness consumes answers in this order, so they must be queued before the click.
        Dim f As Form1 = Start(UrlFile("list.url", urls), "OK")
        ' Loading makes entry 0 current. Label12 then shows the highest index, for example "2" for
        ' the three entries a, b and c.
        f.ToolStripMenuItem4.PerformClick()
        Return f
    End Function

    Public Shared Sub Job01_Start()
        Dim f As Form1 = Start()
        ' Start alone must create both data files in the temporary Dir, which the Harness sets as
        ' stCurrentDir before each test.
        Check(File.Exists(Path.Combine(Dir, "SEOINSERT.LOG")) AndAlso File.Exists(ModePath()), "data files made")
        Check(f.ComboBox1.Text = CON_HOME_URL, "home page requested")
        Check(Not MODE AndAlso LoadModeFile()(0) = "False", "new install is unlicensed")
        Check(f.OwnedForms.Length = 1 AndAlso TypeOf f.OwnedForms(0) Is Form6, "Form6 owned")
        Check(f.Label12.Text = "0" AndAlso f.Label14.Text = "0", "counters shown")
    End Sub

    Public Shared Sub Job01_UnreadableModeFileIsFatal()
        ' A line that is not Base64 makes the mode file undecryptable. The one queued "OK" answers
        ' the fatal message that Form1 raises while it is being constructed.
        WriteFile("not encrypted" & vbCrLf, ModePath())
        Queue("OK")
        Dim f As New Form1
        Check(Saw("致命的なエラー") AndAlso f.IsDisposed, "fatal message, then closed")
    End Sub

    Public Shared Sub Job03_04_NextAndPrevious()
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/")
        ' Label14 is the current index, so one step from a gives b and "1".
        f.Button4.PerformClick()
        Check(f.ComboBox1.Text = "http://b/" AndAlso f.Label14.Text = "1", "next")
        ' Two more steps from b go past c, and the index must stay on the last entry rather than
        ' wrap or fail.
        f.Button4.PerformClick()
        f.Button4.PerformClick()
        Check(f.ComboBox1.Text = "http://c/", "stops at the last")
        f.Button3.PerformClick()
        Check(f.ComboBox1.Text = "http://b/", "previous")
    End Sub

    Public Shared Sub Job03_04_SkipLoggedBothWays()
        ' The log holds one encrypted "url|time" line for b. It is written before WithList so that
        ' Form1 reads it when it starts.
        WriteFile(getEncryptString("http://b/|2026/01/01 00/00/00", "YOUR_CNF_KEY") & vbCrLf, FilePath("SEOINSERT.LOG"))
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/", "http://d/")
        ' With CheckBox1 set, moving in either direction must pass over any logged URL. From a the
        ' next entry is c, and from c the previous one is a.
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
            ' Box 5 is left empty so that the round trip is checked for an empty value as well as
            ' a filled one.
            boxes(i).Text = If(i = 4, "", "値" & i)
        Next
        Dim p As String = FilePath("site.cnf")
        Queue(p, "OK")
        f.Button5.PerformClick()
        ' The file must hold no plain "値", so every value has to be encrypted.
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
        ' ReadFile decrypts the saved list with the .cnf key string, so the saved file must be
        ' encrypted line by line and in list order.
        Check(String.Join(",", ReadFile(p)) = "http://a/,http://b/,http://c/", "all three saved")
    End Sub

    Public Shared Sub Job10_DeleteFirstAndLast()
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/")
        ' "Yes" confirms the deletion and "OK" answers the message after it. Each of the three
        ' deletions needs its own pair.
        Queue("Yes", "OK")
        f.Button6.PerformClick()
        ' Deleting a at index 0 leaves b and c. The current entry becomes b and the highest index
        ' drops from 2 to 1.
        Check(f.ComboBox1.Text = "http://b/" AndAlso f.Label12.Text = "1", "first deleted")
        f.Button4.PerformClick()
        Queue("Yes", "OK")
        f.Button6.PerformClick()
        ' From c, the last entry, deleting moves back to b. That leaves one entry, so both
        ' counters show "0".
        Check(f.ComboBox1.Text = "http://b/" AndAlso f.Label12.Text = "0" AndAlso f.Label14.Text = "0", "last deleted")
        Queue("Yes", "OK")
        f.Button6.PerformClick()
        Check(f.ComboBox1.Text = "" AndAlso f.Label12.Text = "0", "only entry deleted")
    End Sub

    Public Shared Sub Job10_11_RefuseHomePage()
        ' No list is loaded, so the home page is current. Each of the two buttons uses one "OK"
        ' for its refusal message.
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
        ' Adding the same URL a second time must leave the count at 2 and show the duplicate
        ' message instead.
        Check(f.Label12.Text = "2" AndAlso Saw("既にURLが登録"), "duplicate refused")
    End Sub

    Public Shared Sub Job12_RegisterCompleteByF8()
        Dim f As Form1 = WithList("http://a/", "http://b/")
        f.登録完了ToolStripMenuItem.PerformClick()
        Check(strLogUrl.Length = 1 AndAlso strLogUrl(0).StartsWith("http://a/|"), "logged")
        ' The in-memory entry must equal the decrypted first line of the log, while the raw file
        ' must contain no "http".
        Check(LoadLogFile()(0) = strLogUrl(0) AndAlso Not File.ReadAllText(FilePath("SEOINSERT.LOG")).Contains("http"), "encrypted in the log")
        Check(f.ComboBox1.Text = "http://b/", "went to next")
        Queue(CType(Sub(v As Form)
                        Dim l As ListView = CType(v, Form4).ListView1
                        Check(l.Items.Count = 1 AndAlso l.Items(0).Text = "http://a/", "LOG viewer lists it")
                        v.Close()
                    End Sub, Action(Of Form)))
        f.LOGビューワーToolStripMenuItem.PerformClick()
    End Sub

    Public Shared Sub Job13_14_21_LicensedMenusRefuseWhileModeOff()
        Dim f As Form1 = Start("OK", "OK", "OK", "OK", "OK", "OK")
        f.外部URLファイルの取り込みToolStripMenuItem.PerformClick()
        f.拡張パックのインポートToolStripMenuItem.PerformClick()
        f.URLリストの最適化ToolStripMenuItem1.PerformClick()
        f.LOGファイルの削除ToolStripMenuItem.PerformClick()
        f.LOGファイルのバックアップToolStripMenuItem.PerformClick()
        f.LOGファイルの継承ToolStripMenuItem.PerformClick()
        Check(Messages.FindAll(Function(m) m.Contains("ライセンスが登録されていません")).Count = 6, "six refusals")
    End Sub

    Public Shared Sub Job13_ImportTextMerges()
        Dim f As Form1 = WithList("http://a/", "http://b/")
        MODE = True
        ' The answers are queued in order: the first "OK" answers the message before the dialog,
        ' the path answers the dialog, and the last "OK" answers the result. b is already listed
        ' and c comes twice, so only one URL is added and two are excluded.
        Queue("OK", FilePath("in.txt", "http://b/", "http://c/", "http://c/"), "OK")
        f.外部URLファイルの取り込みToolStripMenuItem.PerformClick()
        Check(f.Label12.Text = "2" AndAlso Saw("取り込み件数：1") AndAlso Saw("排除された件数：2"), "one added, two excluded")
    End Sub

    Public Shared Sub Job13_ImportIntoEmptyList()
        Dim f As Form1 = Start()
        MODE = True
        ' With no list loaded, the whole file is taken, and x and y give a highest index of 1.
        Queue("OK", FilePath("in.txt", "http://x/", "http://y/"), "OK")
        f.外部URLファイルの取り込みToolStripMenuItem.PerformClick()
        Check(f.Label12.Text = "1" AndAlso f.ComboBox1.Text = "http://x/", "zero-list path takes the whole file")
    End Sub

    Public Shared Sub Job14_15_ExtensionPackRoundTrip()
        Dim f As Form1 = WithList("http://a/", "http://b/", "http://c/")
        Dim p As String = FilePath("pack.add")
        Queue(p, "OK")
        f.外部拡張パック作成ToolStripMenuItem.PerformClick()
        ' The pack is read back with the addon key string, not the .cnf one.
        Check(String.Join(",", ReadFileAddon(p)) = "http://a/,http://b/,http://c/", "pack holds all three")
        ' UrlFile rewrites list.url, so the second form loads c and d. Merging a and b from the
        ' pack gives four entries and a highest index of 3.
        Dim g As Form1 = WithList("http://c/", "http://d/")
        MODE = True
        Queue("OK", p, "OK")
        g.拡張パックのインポートToolStripMenuItem.PerformClick()
        Check(g.Label12.Text = "3" AndAlso Saw("排除された件数：1"), "a, b merged, c excluded")
    End Sub

    Public Shared Sub Job16_OptimiseDropsFailures()
        ' The first pass runs before the listener starts. The blank entry alone must stop the
        ' optimisation and leave both entries in place.
        Dim g As Form1 = WithList("", "http://localhost:8766/ok")
        MODE = True
        Queue("OK", "OK", "OK")
        g.URLリストの最適化ToolStripMenuItem1.PerformClick()
        Check(g.Label12.Text = "1" AndAlso Saw("最適化に失敗") AndAlso Not Saw("最適化が完了"), "a blank entry stops it, the list kept")
        ' Answers that the failed pass left unused are dropped so that they do not answer the
        ' second pass.
        Answers.Clear()
        Dim l As New System.Net.HttpListener
        l.Prefixes.Add("http://localhost:8766/")
        l.Start()
        Dim serve As New System.Threading.Thread(
            Sub()
                Try
                    Do
                        Dim c As System.Net.HttpListenerContext = l.GetContext()
                        Dim path As String = c.Request.Url.AbsolutePath
                        ' The listener answers "/missing" with 404 and "/err" with a page
                        ' containing "Error". Every other path gets a 200 welcome page.
                        If path = "/missing" Then c.Response.StatusCode = 404
                        Dim b() As Byte = System.Text.Encoding.ASCII.GetBytes(If(path = "/err", "<p>Error</p>", "<p>welcome</p>"))
                        c.Response.OutputStream.Write(b, 0, b.Length)
                        c.Response.Close()
                    Loop
                Catch ex As Exception
                End Try
            End Sub)
        serve.IsBackground = True
        serve.Start()
        Dim f As Form1 = WithList("http://localhost:8766/ok", "http://localhost:8766/missing", "http://localhost:8766/err")
        MODE = True
        Queue("OK", "OK")
        f.URLリストの最適化ToolStripMenuItem1.PerformClick()
        l.Stop()
        ' Only the 200 page survives, so the highest index is 0 and the deleted count is 2.
        Check(f.Label12.Text = "0" AndAlso f.ComboBox1.Text = "http://localhost:8766/ok" AndAlso Saw("削除件数)：2"), "200 kept, 404 and error page dropped")
    End Sub

    Public Shared Sub Job18_VersionInfo()
        Dim f As Form1 = Start()
        f.バージョン情報ToolStripMenuItem.PerformClick()
        ' The Harness never answers Form5, so the click returns only after Form5 closes itself on
        ' its timer.
        Check(f.Visible, "splash closed by itself")
    End Sub

    Public Shared Sub Job19_LicenceRefused()
        ' The licence server program answers "NG" to every request. It is started first, and the
        ' two-second sleep gives it time to begin listening.
        Dim stub As Process = Process.Start("mono", Path.GetFullPath("stubs/LicenseServer/bin/Debug/net48/LicenseServer.exe"))
        Try
            Threading.Thread.Sleep(2000)
            Dim f As Form1 = Start("OK", "OK")
            f.ライセンス認証ToolStripMenuItem.PerformClick()
            Dim f2 As Form2 = CType(f.OwnedForms.First(Function(o) TypeOf o Is Form2), Form2)
            ' With the box still empty, the first click must ask for a key without contacting the
            ' server.
            f2.Button1.PerformClick()
            f2.TextBox1.Text = "ANY-KEY"
            f2.Button1.PerformClick()
            Check(Saw("ライセンスキーを入力") AndAlso Saw("ライセンスを確認できませんでした"), "empty key asked for, key refused")
            ' A refused key must leave both MODE and the mode file's first line unchanged.
            Check(Not MODE AndAlso LoadModeFile()(0) = "False", "MODE stays off")
        Finally
            stub.Kill()
        End Try
    End Sub

    Public Shared Sub Job21_LogDeleteBackupInherit()
        Dim f As Form1 = WithList("http://a/", "http://b/")
        ' The final check expects a in the log, so Button8 must register the current entry before
        ' the backup is taken.
        f.Button8.PerformClick()
        MODE = True
        Dim b As String = FilePath("backup.LOG")
        Queue(b, "OK")
        f.LOGファイルのバックアップToolStripMenuItem.PerformClick()
        Queue("OK", "OK")
        f.LOGファイルの削除ToolStripMenuItem.PerformClick()
        Check(strLogUrl Is Nothing AndAlso Not File.Exists(FilePath("SEOINSERT.LOG")) AndAlso f.Label15.Text = "0", "deleted")
        Queue("OK", b, "OK")
        ' Inheriting copies the backup back into the deleted log and reloads it, so entry a
        ' returns.
        f.LOGファイルの継承ToolStripMenuItem.PerformClick()
        Check(strLogUrl.Length = 1 AndAlso strLogUrl(0).StartsWith("http://a/|"), "backup inherited")
    End Sub

    Public Shared Sub Job22_CloseConfirmation()
        ' "Cancel" answers the close confirmation and must keep the form open and visible.
        Dim f As Form1 = Start("Cancel")
        f.Close()
        Check(Not f.IsDisposed AndAlso f.Visible, "Cancel keeps the window")
        Queue("OK")
        f.Close()
        Check(Saw("終了します") AndAlso Not f.Visible, "OK closes")
    End Sub
End Class
