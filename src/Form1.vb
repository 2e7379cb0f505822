' Drives the main window: it keeps an in-memory list of directory URLs (strUrl) and a current
' position, and loads entries into WebBrowser1 through Web_read. After each completed load it
' writes the saved site details from TextBox1–TextBox12 into page inputs whose name attribute
' matches one of the candidate name arrays. Next and previous move the position and can skip URLs
' already in the registration log (strLogUrl) via chkPosList and chkLog; the register-complete
' handler appends the current URL with a timestamp to that log before advancing. Menu handlers
' import and export the URL list and site details as encrypted files, merge external lists without
' duplicates, prune URLs whose pages fail or show error text, and manage the log file. intMaxList,
' intPosList and intLogList are the shared counters that handlers pass to ViewRepaint after
' changing them, and MODE, loaded at startup, gates the licensed actions.
Imports System.IO
Imports System.Text

Public Class Form1
    ''' <summary>
    ''' Highest index of strUrl, set from Length - 1 after most list changes; several handlers treat
    ''' 0 as an empty list and stop early.
    ''' </summary>
    Dim intMaxList As Integer
    ''' <summary>
    ''' Index into strUrl of the entry last loaded by the list navigation; delete, register and
    ''' import handlers all read strUrl at this index.
    ''' </summary>
    Dim intPosList As Integer
    ''' <summary>
    ''' Number shown in Label15 as processed; it is reset on log deletion and recomputed from
    ''' strLogUrl after each log reload.
    ''' </summary>
    Dim intLogList As Integer
    ''' <summary>
    ''' The working URL list that every navigation, import, export and pruning step reads and
    ''' replaces.
    ''' </summary>
    Dim strUrl() As String
    ''' <summary>
    ''' Staging array for URLs read from an imported file before they are merged into strUrl.
    ''' </summary>
    Dim strInUrl() As String
    ''' <summary>
    ''' All elements of the most recently completed page; getInput and setOptionSelect search it by
    ''' name, so it must be set before setInput runs.
    ''' </summary>
    Dim doc As HtmlElementCollection
    '登録サイト情報
    Dim strSite() As String
    ''' <summary>
    ''' Each set* array lists candidate name attributes for one form field, in priority order;
    ''' getInput takes the first name that yields a text-like input, so put the most specific names
    ''' first.
    ''' </summary>
    Dim setName As String()
    Dim setEmail As String()
    Dim setURL As String()
    Dim setId As String()
    Dim setPass As String()
    Dim setPass2 As String()
    Dim setTitle As String()
    Dim setMessage As String()
    Dim setBanner As String()
    Dim setKeyword As String()
    Dim setCategory As String()
    Dim setAdminMessage As String()
    Dim setOption1 As String()
    Dim setOption2 As String()
    Dim setOption3 As String()
    Dim setOption4 As String()
    Dim setOption5 As String()
    ''20090606
    Dim setMacd As String()


    ''' <summary>
    ''' Startup sequence run from the constructor after the controls exist: prepares files, opens
    ''' the home page, loads the registration log and the mode value, and shows the counters.
    ''' </summary>
    Private Sub init()
        ' ログファイルの読み込み
        ChkFiles()
        ' Keeps script errors on the visited directory pages from raising dialogs during automated
        ' filling.
        WebBrowser1.ScriptErrorsSuppressed = True
        Web_read(CON_HOME_URL)
        reload_site()
        ChkFiles()

        '再起動時のログ読み込み
        Try
            ' A missing or unreadable log is tolerated: strLogUrl stays as it was and intLogList
            ' stays 0, so no URL is skipped as logged.
            strLogUrl = LoadLogFile()
            intLogList = strLogUrl.Length
        Catch ex As Exception

        End Try

        Try
            Dim strMod() As String
            strMod = LoadModeFile()
            ' MODE is tested with If Not MODE by the licensed menu handlers; when the mode file
            ' cannot be read the form closes instead.
            MODE = strMod(0)
        Catch ex As Exception
            MsgBox("致命的なエラーが発生しました。再インストールしてください。", MsgBoxStyle.Critical)
            Me.Close()
            Exit Sub
        End Try

        ''読み込み中表示を開く
        f6.Owner = Me
        ' f6 is made visible by WebBrowser1_Navigating and hidden by DocumentCompleted, so it
        ' tracks page loads from here on.
        f6.Show()

        ''表示の更新
        ViewRepaint()

    End Sub

    '表示更新処理
    Private Sub ViewRepaint()
        ' The labels show intMaxList as the list count and intPosList as the position, both as raw
        ' zero-based values.
        Label12.Text = intMaxList
        Label14.Text = intPosList
        Label15.Text = intLogList
    End Sub

    ''StringをWebに移行
    Public Sub Web_read(ByVal s As String)
        ToolStripStatusLabel1.Text = "WEBサイトを読み込み中...."
        ' Navigation is asynchronous; form filling happens later in WebBrowser1_DocumentCompleted,
        ' not here.
        WebBrowser1.Navigate(s)
        ' ComboBox1 records the requested URL, not the page reached by clicking links, and the
        ' delete and add handlers compare against it.
        ComboBox1.Text = s
    End Sub

    ''データファイルの再読込
    Private Sub reload_site()
        '1.URLリスト
        ChkFiles()

    End Sub

    ''' <summary>
    ''' Created in the constructor before init so the Navigating handler triggered by init's first
    ''' Web_read can already set its Visible property.
    ''' </summary>
    Dim f6 As Form6

    ''コンストラクタ
    Public Sub New()
        '親クラスのコンストラクタを実行する
        MyBase.New()
        ' The name arrays are filled before InitializeComponent and init, because init's first
        ' navigation can complete and call setInput, which reads them.
        setName = {"name", "Name", "NAME", "user", "User", "nm", "Nm", "Fname"}
        setEmail = {"email", "EMAIL", "MAIL", "mail", "Fmail", "kaku", "Femail"}
        setURL = {"url", "Url", "URL", "Furl", "siteurl"}
        setId = {"id", "ID", "Id", "userid", "USERID", "UserId"}
        setPass = {"pass", "Pass", "PASS", "password", "Password", "PASSWORD", "del", "pw", "Fpass", "pwd"}
        setPass2 = {"pass2", "Pass2", "PASS2", "password2", "Password2", "PASSWORD2", "del2", "pw2", "Fpass2", "pwd2"}
        setTitle = {"title", "Title", "TITLE", "sub", "Ftitle", "site", "sitename", "siteurl"}
        setMessage = {"message", "Message", "MESSAGE", "comment", "COMMENT", "Comment", "Fsyoukai", "msg", "sitecomment"}
        setBanner = {"banner", "Banner", "BANNER", "Fbana_url", "b_url", "sitebanner"}
        setKeyword = {"Fkey", "key", "keyword", "sitekeyword"}
        setCategory = {"Fadd_kt"}
        setAdminMessage = {"Fto_admin"}
        setOption1 = {"Fkt1"}
        setOption2 = {"Fkt2"}
        setOption3 = {"Fkt3"}
        setOption4 = {"Fkt4"}
        setOption5 = {"Fkt5"}
        '20090606
        setMacd = {"m4j-1"}
        ' Must exist before init runs, since init and the navigation events it starts set f6.Owner
        ' and f6.Visible.
        f6 = New Form6
        'スプラッシュの表示
        ShowSplash()

        'デザイナによって作成されたコード
        InitializeComponent()

        ' Runs after InitializeComponent because init touches WebBrowser1, the labels and
        ' ComboBox1.
        init()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks, so the constructor does not continue to InitializeComponent until Form5
    ''' is closed.
    ''' </summary>
    Private Sub ShowSplash()
        Dim f5 As New Form5()
        f5.ShowDialog()
        f5.Dispose()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'キャッシュを戻る
        Try
            ' Exceptions from GoBack, for example when there is no history, are swallowed so the
            ' button does nothing.
            WebBrowser1.GoBack()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'キャッシュを進む
        Try
            WebBrowser1.GoForward()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' At the last index the handler returns without reloading or refreshing the counters.
        If intPosList = intMaxList Then
            Return
        End If

        ''登録済みの対象外を行う場合
        If CheckBox1.Checked Then
            ' With skipping on, chkPosList returns the next index not found in the log, or the
            ' unchanged index if every later one is logged. Example: position 2, maximum 5, URLs 3
            ' and 4 logged and 5 not, gives 5.
            intPosList = chkPosList(intPosList, True) '対象外なら飛ばすと同時に設定
        Else
            intPosList = intPosList + 1
        End If


        ViewRepaint()
        ' When nothing later was unlogged, the position is unchanged and the same page is simply
        ' reloaded.
        Web_read(strUrl(intPosList))
    End Sub

    '対象外をスルーする関数
    Private Function chkPosList(ByVal p As Integer, ByVal b As Boolean)
        ' Scans forward (b True) or backward from p for the first URL that chkLog reports as not
        ' logged, and returns its index; if the scan finds none, p is returned unchanged. The
        ' starting index itself is never tested.
        Dim oldp As Integer = p
        Dim flg As Boolean = False

        If b = True Then '++
            Dim i As Integer
            For i = p + 1 To intMaxList
                If chkLog(strUrl(i)) = True Then
                    p = i
                    flg = True
                    Exit For
                End If
            Next
        Else
            Dim i As Integer
            For i = p - 1 To 0 Step -1
                If chkLog(strUrl(i)) = True Then
                    p = i
                    flg = True
                    Exit For
                End If
            Next
        End If

        ' No qualifying index was found in the scanned direction, so the caller stays where it
        ' was.
        If flg = False Then
            p = oldp
        End If

        Return p
    End Function


    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            ' At the first entry nothing happens. Any exception later in the handler, such as an
            ' empty strUrl, is swallowed.
            If intPosList = 0 Then
                Exit Sub
            End If

            If CheckBox1.Checked Then
                intPosList = chkPosList(intPosList, False) '対象外なら飛ばすと同時に設定
            Else
                intPosList = intPosList - 1
            End If


            ViewRepaint()

            Web_read(strUrl(intPosList))
        Catch ex As Exception

        End Try

    End Sub


    ''HTMLの取得と設定
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ToolStripStatusLabel1.Text = "WEBサイト読み込み完了"
        '全要素の抽出
        doc = WebBrowser1.Document.All
        f6.Visible = False
        ' Filling happens on every completed load, including pages reached by following links,
        ' which overwrites anything typed into matching fields there.
        setInput()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        saveSite()
    End Sub

    '指定項目のを抽出
    Private Function getInput(ByVal str As String()) As HtmlElementCollection
        Dim el As HtmlElementCollection
        Dim i As Integer
        Dim ex As Exception
        Try
            ' Tries names in array order and stops at the first whose first match is a text,
            ' password or textarea input. Example: a page with a hidden "name" and a text "user"
            ' skips "name", "Name", "NAME" and stops at "user". When no name qualifies, Nothing is
            ' returned and nothing is filled. Lookup errors are swallowed by the Try.
            For i = 0 To str.Length - 1
                el = doc.GetElementsByName(str(i))
                '抽出要素が０以外、属性の確認
                If el.Count <> 0 AndAlso (el(0).GetAttribute("type") = "text" Or el(0).GetAttribute("type") = "password" Or el(0).GetAttribute("type") = "textarea") Then
                    Exit For
                End If
            Next
            If i = str.Length Then el = Nothing

        Catch ex
        End Try
        Return el
    End Function

    '値の設定
    Private Sub setInputValue(ByVal val As String, ByVal inp As HtmlElementCollection)
        Dim i As Integer
        If inp Is Nothing Then Exit Sub
        For i = 0 To inp.Count - 1
            ' Every element with the chosen name receives the value, not only the first one.
            inp(i).InnerText = val
        Next
    End Sub

    Private Sub setInput()
        Dim col As HtmlElementCollection
        col = getInput(setName)
        setInputValue(TextBox1.Text, col)
        col = getInput(setEmail)
        setInputValue(TextBox2.Text, col)
        col = getInput(setURL)
        setInputValue(TextBox3.Text, col)
        col = getInput(setId)
        setInputValue(TextBox4.Text, col)
        col = getInput(setPass)
        setInputValue(TextBox5.Text, col)
        ' The confirmation password field receives the same TextBox5 value as the main password.
        col = getInput(setPass2)
        setInputValue(TextBox5.Text, col)
        col = getInput(setTitle)
        setInputValue(TextBox6.Text, col)
        col = getInput(setBanner)
        setInputValue(TextBox7.Text, col)
        col = getInput(setKeyword)
        setInputValue(TextBox8.Text, col)
        col = getInput(setMessage)
        setInputValue(TextBox9.Text, col)
        col = getInput(setCategory)
        setInputValue(TextBox10.Text, col)
        col = getInput(setAdminMessage)
        setInputValue(TextBox11.Text, col)

        ' The same category keyword from TextBox12 is offered to all five selection lists, Fkt1 to
        ' Fkt5.
        setOptionSelect(TextBox12.Text, setOption1)
        setOptionSelect(TextBox12.Text, setOption2)
        setOptionSelect(TextBox12.Text, setOption3)
        setOptionSelect(TextBox12.Text, setOption4)
        setOptionSelect(TextBox12.Text, setOption5)
        ''20090606追加
        col = getInput(setMacd)
        ' The "m4j-1" field is filled with the value returned by getMac rather than from a text
        ' box.
        setInputValue(getMac(), col)

    End Sub

    ''###################################################
    ''オプションの設定が得意でないためチェックスルー
    ''###################################################

    Private Sub setOptionSelect(ByVal s As String, ByVal str As String())
        Dim el As HtmlElementCollection
        Dim i As Integer
        Dim t As Integer
        Dim ex As Exception
        Try
            For i = 0 To str.Length
                el = doc.GetElementsByName(str(i))
                '抽出要素が０以外、属性の確認
                If el.Count <> 0 Then
                    '値の設定
                    For t = 0 To el(0).Children.Count
                        ' Picks the first option whose text contains s; each name in the array is
                        ' tried, so every matching list gets a selection. An empty TextBox12
                        ' matches the first option, because IndexOf of an empty string is 0.
                        If el(0).Children(t).InnerText.IndexOf(s) <> -1 Then
                            el(0).Children(t).SetAttribute("selected", "true")
                            Exit For
                        End If
                    Next
                End If
            Next
        Catch ex
        End Try
    End Sub


    'URLの削除
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' The home URL is never removed, because it is not part of the registration list.
        If ComboBox1.Text = CON_HOME_URL Then
            MsgBox("このURLは削除できません", MsgBoxStyle.Information)
            Exit Sub
        End If

        If MsgBox("現在のURLを削除します" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        ' Deletion proceeds only if the browser was reached through the list, which keeps a page
        ' reached by clicking links from deleting the wrong entry.
        If ComboBox1.Text <> strUrl(intPosList) Then
            ''消すときは慎重に
            MsgBox("URLリストに登録されていません" & vbCrLf & "登録されているURLより移動している可能性があります", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim i As Integer
        Dim c As Integer = 0
        Dim strUrls As String()
        ' Copies every entry except the current one and its copies into strUrls, shifting later
        ' entries down.
        For i = 0 To intMaxList
            If Not i = intPosList Then '同じURLでなかったら詰める
                If Not strUrl(i) = strUrl(intPosList) Then
                    ReDim Preserve strUrls(c)
                    strUrls(c) = strUrl(i)
                    c = c + 1
                End If
            End If
        Next

        ' When nothing is left, the list becomes one empty slot, as after an optimisation.
        If strUrls Is Nothing Then
            ReDim strUrls(0)
        End If

        '初期化し詰める
        strUrl = Nothing
        strUrl = strUrls

        intMaxList = strUrl.Length - 1

        MsgBox("URLを削除しました", MsgBoxStyle.Information)
        ' Keeps the position valid after removal. Example: [a,b,c] at position 1 becomes [a,c] and
        ' loads c; at position 2 it becomes [a,b], 1 is less than 2, so the position moves to the
        ' last index, 1, and loads b.
        If intMaxList < intPosList Then intPosList = intMaxList
        ViewRepaint()
        Web_read(strUrl(intPosList))

    End Sub

    'URLの追加
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim i As Integer
        Dim chkstr As String = ""
        '1、リクエストと同じものは除く
        If ComboBox1.Text = CON_HOME_URL Then
            MsgBox("このURLは登録できません", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Exact string comparison, so a URL that differs only by a trailing slash or letter case
        ' counts as new.
        For i = 0 To intMaxList
            If ComboBox1.Text = strUrl(i) Then
                MsgBox("既にURLが登録されています", MsgBoxStyle.Information)
                Exit Sub
            End If
        Next
        ' The new URL goes at the end and the current position does not change.
        intMaxList = intMaxList + 1
        ReDim Preserve strUrl(intMaxList)
        strUrl(intMaxList) = ComboBox1.Text

        ViewRepaint()
        MsgBox("URLを追加しました", MsgBoxStyle.Information)

    End Sub

    Private Sub 登録サイト情報の上書き保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 登録サイト情報の上書き保存ToolStripMenuItem.Click
        saveSite()
    End Sub

    ''site情報の保存
    Private Sub saveSite()
        Try
            ' Thirteen values are encrypted one per line in TextBox1 to TextBox13 order; the
            ' site-info load handler assigns str(0) to str(12) back in the same order, so both
            ' must change together.
            Dim s As String = getEncryptString(TextBox1.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox2.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox3.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox4.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox5.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox6.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox7.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox8.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox9.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox10.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox11.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox12.Text, "YOUR_CNF_KEY") & vbCrLf
            s = s & getEncryptString(TextBox13.Text, "YOUR_CNF_KEY") & vbCrLf

            Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()
            saveFileDialog1.FileName = ""
            saveFileDialog1.InitialDirectory = stCurrentDir

            saveFileDialog1.Filter = "cnfファイル(*.cnf)|*.cnf"
            saveFileDialog1.FilterIndex = 1
            saveFileDialog1.Title = "ファイル名を入力し保存してください"
            saveFileDialog1.RestoreDirectory = True

            ' Cancelling leaves without either message box.
            If (saveFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub

            WriteFile(s, saveFileDialog1.FileName)

        Catch ex As Exception
            MsgBox("サイト情報を保存できませんでした", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        MsgBox("サイト情報を保存しました。", MsgBoxStyle.Information)


    End Sub


    'ヘルプを見る
    Private Sub ヘルプToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem1.Click

        Web_read(CON_HOME_URL)

    End Sub

    'ライセンス認証 
    Private Sub ライセンス認証ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ライセンス認証ToolStripMenuItem.Click
        Dim f2 As New Form2
        f2.Show(Me)


        Form2.Dispose()

    End Sub

    Private Sub 外部URLの取り込みToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' A zero maximum is treated as no list, so nothing is logged.
        If intMaxList = 0 Then
            Exit Sub
        End If

        ''処理済みであれば戻る
        Try
            Dim i As Integer
            For i = 0 To strLogUrl.Length - 1
                ' An entry that starts with the displayed URL counts as already registered. This
                ' is stricter than chkLog, which matches the URL anywhere in an entry. If
                ' strLogUrl is Nothing, the swallowed exception skips the prompt.
                If 0 = strLogUrl(i).IndexOf(ComboBox1.Text) Then
                    If Not (MsgBox("既に登録されています" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                        Exit Sub
                    End If
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try

        'Log出力後
        WriteLogFile(getEncryptString(strUrl(intPosList) & "|" & System.DateTime.Now.ToString("yyyy/MM/dd HH/mm/ss"), "YOUR_CNF_KEY") & vbCrLf)
        ''ログの再読み込み
        strLogUrl = Nothing
        ' The log is reread after writing, so chkLog and the next skip decision see the entry just
        ' added.
        strLogUrl = LoadLogFile()

        ' The log entry stores strUrl(intPosList) with a "|" and a "yyyy/MM/dd HH/mm/ss"
        ' timestamp, encrypted; the handler then advances through the next-URL handler, which
        ' refreshes the labels unless already at the last entry.
        intLogList = strLogUrl.Length
        '次へ

        Button4_Click_1(sender, e)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        ' The menu items and function-key shortcuts in this group call the matching button
        ' handlers, so they behave identically.
        Button1_Click_1(sender, e)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Button2_Click_1(sender, e)

    End Sub

    Private Sub URLをもどるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLをもどるToolStripMenuItem.Click

        Button3_Click_1(sender, e)

    End Sub

    Private Sub 次のURLへToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 次のURLへToolStripMenuItem.Click

        Button4_Click_1(sender, e)

    End Sub

    Private Sub 現在のToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 現在のToolStripMenuItem.Click

        Button6_Click_1(sender, e)

    End Sub

    Private Sub 現在のURLを登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 現在のURLを登録ToolStripMenuItem.Click

        Button7_Click(sender, e)

    End Sub

    Private Sub 登録完了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 登録完了ToolStripMenuItem.Click

        Button8_Click(sender, e)

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        '登録サイト情報の読み込み
        Try

            Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
            openFileDialog1.FileName = ""
            openFileDialog1.InitialDirectory = stCurrentDir


            openFileDialog1.Filter = "cnfファイル(*.cnf)|*.cnf"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.Title = "CNFファイルを選択してください"
            openFileDialog1.RestoreDirectory = True


            If (openFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub

            Dim str() As String

            ' If ReadFile returns fewer than 13 values, the boxes before the missing index have
            ' already been overwritten when the failure message appears.
            str = ReadFile(openFileDialog1.FileName)

            TextBox1.Text = str(0)
            TextBox2.Text = str(1)
            TextBox3.Text = str(2)
            TextBox4.Text = str(3)
            TextBox5.Text = str(4)
            TextBox6.Text = str(5)
            TextBox7.Text = str(6)
            TextBox8.Text = str(7)
            TextBox9.Text = str(8)
            TextBox10.Text = str(9)
            TextBox11.Text = str(10)
            TextBox12.Text = str(11)
            TextBox13.Text = str(12)

        Catch ex As Exception
            MsgBox("サイト情報の読み込みに失敗しました", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        MsgBox("サイト情報を読み込みました。", MsgBoxStyle.Information)

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'URLファイルの読み込み

        Try


            Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
            openFileDialog1.FileName = ""
            openFileDialog1.InitialDirectory = stCurrentDir


            openFileDialog1.Filter = "urlファイル(*.url)|*.url"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.Title = "URLファイルを選択してください"
            openFileDialog1.RestoreDirectory = True


            If (openFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub

            ' Replaces the whole list rather than appending to it, and restarts at the first
            ' entry.
            strUrl = ReadFile(openFileDialog1.FileName)

            intMaxList = strUrl.Length - 1
            intPosList = 0

            ViewRepaint()
        Catch ex As Exception
            MsgBox("URLファイルの読み込みが失敗しました", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' Reached only on success, because the Catch exits before this line.
        Web_read(strUrl(0))
        MsgBox("読み込みが完了しました", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Writes strUrl entries 0 through intMaxList, each encrypted on its own line, under the
    ''' same key string used for site information.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        '登録URLファイルとして保存
        If intMaxList = 0 Then
            MsgBox("保存できるURLが存在しません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            Dim Lp As Integer
            If intMaxList = 0 Then Exit Sub

            Dim s As String
            For Lp = 0 To intMaxList
                s = s & getEncryptString(strUrl(Lp), "YOUR_CNF_KEY") & vbCrLf
            Next


            Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()
            saveFileDialog1.FileName = ""
            saveFileDialog1.InitialDirectory = stCurrentDir


            saveFileDialog1.Filter = "urlファイル(*.url)|*.url"
            saveFileDialog1.FilterIndex = 1
            saveFileDialog1.Title = "ファイル名を入力し保存してください"
            saveFileDialog1.RestoreDirectory = True


            If (saveFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub


            ViewRepaint()

            WriteFile(s, saveFileDialog1.FileName)
        Catch ex As Exception
            MsgBox("URLファイルが保存できませんでした。", MsgBoxStyle.Information)
            Exit Sub
        End Try

        MsgBox("URLファイルを保存しました。", MsgBoxStyle.Information)


    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub 外部URLファイルの取り込みToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 外部URLファイルの取り込みToolStripMenuItem.Click
        ' Licensed-only: requires MODE to be true.
        If Not MODE Then
            MsgBox("ライセンスが登録されていません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        '指定書式のURLファイルを取り込むファイルが返されていない場合は、外部にファイルは所得できない。

        Dim count As Integer = 0 '成功件数
        Dim exclusion As Integer = 0 '重複して排除された件数
        Try

            If MsgBox("現在のURLリスト末尾に外部テキスト形式によるURLを追加します。よろしいですか？" & vbCrLf &
            "※既存URLリストと重複しているURLは追加されません。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If


            Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
            openFileDialog1.FileName = ""
            openFileDialog1.InitialDirectory = stCurrentDir

            openFileDialog1.Filter = "すべてのファイル(*.*)|*.*"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.Title = "追加するURLが記載されているファイルを選択してください"
            openFileDialog1.RestoreDirectory = True


            If (openFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub


            ' Reads a plain-text URL file; the result feeds both merge paths below.
            strInUrl = ReadFileNormal(openFileDialog1.FileName)

            Dim Lp As Integer
            '無条件で取り込む
            If intMaxList = 0 Then
                ' With intMaxList at 0 the file is taken without duplicate checks, starting at
                ' index 0. Example: importing [x,y] sets strUrl(0)=x and strUrl(1)=y, then
                ' intMaxList is recomputed as 1.
                For Lp = 0 To strInUrl.Length - 1
                    ReDim Preserve strUrl(intMaxList)
                    strUrl(intMaxList) = strInUrl(Lp)
                    intMaxList = intMaxList + 1
                    count = count + 1 '成功件数カウント
                Next
            Else
                '末尾に取り込む
                For Lp = 0 To strInUrl.Length - 1
                    ' chkUrl scans the growing strUrl, so a URL repeated inside the file is also
                    ' counted as excluded after its first copy is added.
                    If Not chkUrl(strInUrl(Lp)) Then
                        intMaxList = intMaxList + 1
                        ReDim Preserve strUrl(intMaxList)
                        strUrl(intMaxList) = strInUrl(Lp)
                        count = count + 1 '成功件数カウント
                    Else
                        exclusion = exclusion + 1
                    End If
                Next
            End If

            ' Recomputed from the array because the zero path leaves intMaxList one higher than
            ' the last index.
            intMaxList = strUrl.Length - 1

            ViewRepaint() 'ビューの更新
            ' The position is unchanged, so this reloads the current entry with the enlarged list
            ' in place.
            Web_read(strUrl(intPosList))

        Catch ex As Exception
            MsgBox("テキストファイルの取り込みに失敗しました", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        MsgBox("テキストファイルの取り込みが完了しました" & vbCrLf & _
               "取り込み件数：" & count & vbCrLf & _
               "重複により排除された件数：" & exclusion, _
               MsgBoxStyle.Information)


    End Sub

    ''#####################################################
    Private Sub URLリストの最適化ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLリストの最適化ToolStripMenuItem1.Click

        'サーバーのエラーが返ったら、そのエラーページをチェック
        ' エラーページが返ってこなければOK

        If Not MODE Then
            MsgBox("ライセンスが登録されていません。", MsgBoxStyle.Information)
            Exit Sub
        End If


        ' A zero maximum is treated as an empty list and pruning does not start.
        If intMaxList = 0 Then
            Exit Sub
        End If


        Console.WriteLine(Now.ToString)
        If MsgBox("最適化を開始します。よろしいですか？" & _
                  vbCrLf & vbCrLf & _
                  "(最適化とはURLリストを一つずつテストし、サーバからエラー（リンクが切れている場合等）が返ってきた場合に該当URLをリストより削除する機能です。" & _
                  vbCrLf & _
                  vbCrLf & _
                  "※　すべてのURLを確認するため数分～数時間かかる場合があります。", _
                  MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then


            Exit Sub
        End If

        Dim f3 As New Form3
        f3.Label1.Text = "URLリストを最適化しています、しばらくお待ちください......"

        f3.Show(Me)

        ' The bar starts at 1 and advances once per URL, so n URLs finish at n + 1, which equals
        ' intMaxList + 2. Example: 10 URLs give a maximum of 11.
        f3.ProgressBar1.Maximum = intMaxList + 2
        f3.ProgressBar1.Minimum = 0
        f3.ProgressBar1.Value = 1

        f3.ProgressBar1.Style = ProgressBarStyle.Continuous '//動的に更新されるプログレスバー

        f3.Refresh()

        Dim i As Integer
        Dim m As String
        Dim strUrls As String()

        Dim n As Integer = 0

        Dim wc As New System.Net.WebClient
        Dim chc As Integer = 0
        ' Each URL is checked synchronously on the UI thread; only pages that answer 200 and
        ' contain none of the chkUrlError markers are copied into strUrls.
        For i = 0 To strUrl.Length - 1
            f3.ProgressBar1.Value += 1

            Try
                '最適化のソース

                '獲得するURL
                m = strUrl(i)
                'WebRequestインスタンスの作成
                Dim req As System.Net.HttpWebRequest =
                    CType(System.Net.HttpWebRequest.Create(m),
                    System.Net.HttpWebRequest)

                Dim res As System.Net.HttpWebResponse = Nothing
                Try
                    ''' 試行
                    'サーバーからの応答を受信するためのHttpWebResponseを取得
                    res = CType(req.GetResponse(), System.Net.HttpWebResponse)
                    '応答したURIを表示する

                    Console.WriteLine(res.ResponseUri)
                    '応答ステータスコードを表示する
                    Console.WriteLine("{0}:{1}",
                        res.StatusCode, res.StatusDescription)
                    ' Exactly status 200 continues; any other status that does not throw is
                    ' counted as removed. Error statuses arrive as a WebException from
                    ' GetResponse.
                    If res.StatusCode.ToString() = "OK" Then
                        'HTMLのコードを獲得メソッド呼び出し
                        '返されたHTMLソースを格納する
                        Dim st As IO.Stream = wc.OpenRead(strUrl(i))
                        'Shift JISで取得する
                        Dim sjisEnc As System.Text.Encoding =
                            System.Text.Encoding.GetEncoding("Shift_JIS")
                        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(st, sjisEnc)
                        Dim sss As String = sr.ReadToEnd()
                        sr.Close()
                        st.Close()

                        ' The page is fetched a second time with WebClient and decoded as
                        ' Shift_JIS before the text check.
                        If Not chkUrlError(sss) Then
                            '成功 urlの登録
                            ReDim Preserve strUrls(chc)
                            strUrls(chc) = strUrl(i)
                            chc = chc + 1
                        Else
                            n = n + 1
                        End If

                    Else
                        '404等のエラーの場合
                        n = n + 1
                    End If
                Catch ex As System.Net.WebException
                    ''' 例外
                    'HTTPプロトコルエラーかどうかを調べる
                    If ex.Status = System.Net.WebExceptionStatus.ProtocolError Then
                        'HttpWebResponseを取得
                        Dim errres As System.Net.HttpWebResponse =
                            CType(ex.Response, System.Net.HttpWebResponse)
                        '応答したURIを表示する
                        Console.WriteLine(errres.ResponseUri)
                        '応答ステータスコードを表示する
                        Console.WriteLine("{0}:{1}",
                            errres.StatusCode, errres.StatusDescription)
                    Else
                        Console.WriteLine(ex.Message)
                    End If
                    ' Protocol errors and network failures both drop the URL and add to the
                    ' removed count.
                    n = n + 1
                Finally
                    If res IsNot Nothing Then
                        res.Close()
                    End If
                End Try
            Catch ex As Exception
                ' The list is left as it was, since the URLs after this one were never checked.
                MsgBox("URL最適化に失敗しました。", MsgBoxStyle.Critical)
                f3.Dispose()
                Exit Sub
            End Try

            ' Repaints the window between requests, since the loop keeps the message loop busy.
            Me.Update()

        Next

        strUrl = Nothing

        ' When no URL survives, the list becomes one empty slot with intMaxList 0, which the other
        ' handlers treat as empty.
        If strUrls Is Nothing Then
            ReDim strUrls(0)
        End If

        strUrl = strUrls

        If strUrl.Length <> 0 Then
            intMaxList = strUrl.Length - 1 '更新
        Else
            intMaxList = 0
        End If

        ' The position restarts at the first kept URL because old indexes no longer match the
        ' shortened list.
        intPosList = 0

        ViewRepaint()
        f3.Dispose() '表示を消す
        Web_read(strUrl(intPosList))

        Console.WriteLine(Now.ToString)
        MsgBox("最適化が完了しました！" & vbCrLf & "サーバエラー件数(削除件数)：" & n, MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Returns True when the page text, upper-cased, contains any marker string. Markers must
    ''' therefore be written in upper case or in characters ToUpper leaves unchanged. A page
    ''' containing the word "error" anywhere, even in script, counts as failed.
    ''' </summary>
    Private Function chkUrlError(ByVal s As String)
        Dim flg As Boolean = False

        Dim msg() As String = { _
        "新規登録は停止されています", _
        "RELATED SEARCHES", _
        "ERROR", _
        "THIS DOMAIN HAS BEEN BLOCKED", _
        "HPTOUROKUSERVICE.COM", _
        "FORBIDDEN", _
        "WELCOME TO 2ICH.NET"}

        Dim i As Integer
        For i = 0 To msg.Length - 1
            If s.ToUpper().IndexOf(msg(i)) <> -1 Then
                flg = True
                Exit For
            End If
        Next

        Return flg
    End Function

    'ログファイルに登録されているかを確認する関数
    Public Function chkLog(ByVal url As String) As Boolean
        ' Returns True when the URL is not found in any log entry, so True means not yet
        ' registered; the inverted result is what chkPosList relies on.
        Dim flg As Boolean = True
        'LogUrlの最大、確認
        Try
            Dim i As Integer

            For i = 0 To strLogUrl.Length - 1
                If strLogUrl(i).IndexOf(url) <> -1 Then
                    flg = False
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try

        Return flg 'あればFalse
    End Function

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LOGファイルビューワーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fires for list navigation and for link clicks alike, so f6 appears for every load until
    ''' DocumentCompleted hides it.
    ''' </summary>
    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        f6.Visible = True
        ToolStripStatusLabel1.Text = "WEBサイトを読み込み中...."
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        ShowSplash()
    End Sub

    ''拡張パックのインポート
    Private Sub 拡張パックのインポートToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 拡張パックのインポートToolStripMenuItem.Click


        ' Same flow as the text-file import, except that it reads an .add pack with ReadFileAddon.
        If Not MODE Then
            MsgBox("ライセンスが登録されていません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        '指定書式のURLファイルを取り込むファイルが返されていない場合は、外部にファイルは所得できない。

        Dim count As Integer = 0 '成功件数
        Dim exclusion As Integer = 0 '重複して排除された件数
        Try

            If MsgBox("現在のURLリスト末尾にURL拡張パックを追加します。よろしいですか？" & vbCrLf &
            "※既存URLリストと重複しているURLは追加されません。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If


            Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
            openFileDialog1.FileName = ""
            openFileDialog1.InitialDirectory = stCurrentDir

            openFileDialog1.Filter = "addファイル(*.add)|*.add"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.Title = "追加するURLが記載されているファイルを選択してください"
            openFileDialog1.RestoreDirectory = True


            If (openFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub


            ' The result is merged using the same zero-list and duplicate rules as the text
            ' import.
            strInUrl = ReadFileAddon(openFileDialog1.FileName)

            Dim Lp As Integer
            '無条件で取り込む
            If intMaxList = 0 Then
                For Lp = 0 To strInUrl.Length - 1
                    ReDim Preserve strUrl(intMaxList)
                    strUrl(intMaxList) = strInUrl(Lp)
                    intMaxList = intMaxList + 1
                    count = count + 1 '成功件数カウント
                Next
            Else
                '末尾に取り込む
                For Lp = 0 To strInUrl.Length - 1
                    ' Exact-match duplicates against the current list, including URLs added
                    ' earlier in this same loop, are counted as excluded.
                    If Not chkUrl(strInUrl(Lp)) Then
                        intMaxList = intMaxList + 1
                        ReDim Preserve strUrl(intMaxList)
                        strUrl(intMaxList) = strInUrl(Lp)
                        count = count + 1 '成功件数カウント
                    Else
                        exclusion = exclusion + 1
                    End If
                Next
            End If

            intMaxList = strUrl.Length - 1

            ViewRepaint() 'ビューの更新
            Web_read(strUrl(intPosList))

        Catch ex As Exception
            MsgBox("URL拡張パックの取り込みに失敗しました", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        MsgBox("URL拡張パックの取り込みが完了しました" & vbCrLf & _
               "取り込み件数：" & count & vbCrLf & _
               "重複により排除された件数：" & exclusion, _
               MsgBoxStyle.Information)


    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps the window open when the user cancels the confirmation.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If MsgBox("SEO INSERTを終了します。よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            e.Cancel = True
        End If
    End Sub

    ''外部拡張パックの作成
    Private Sub 外部拡張パック作成ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 外部拡張パック作成ToolStripMenuItem.Click

        ' Its menu item is hidden in the designer, so this runs only if Visible is changed. It
        ' writes the same range of entries as the .url export but under a different key string.
        If intMaxList = 0 Then
            MsgBox("保存できるURLが存在しません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        Try
            Dim Lp As Integer
            If intMaxList = 0 Then Exit Sub

            Dim s As String
            For Lp = 0 To intMaxList
                s = s & getEncryptString(strUrl(Lp), "YOUR_ADDON_KEY") & vbCrLf
            Next

            Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()
            saveFileDialog1.FileName = ""
            saveFileDialog1.InitialDirectory = stCurrentDir


            saveFileDialog1.Filter = "addファイル(*.add)|*.add"
            saveFileDialog1.FilterIndex = 1
            saveFileDialog1.Title = "ファイル名を入力し保存してください"
            saveFileDialog1.RestoreDirectory = True


            If (saveFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub


            ViewRepaint()

            WriteFile(s, saveFileDialog1.FileName)
        Catch ex As Exception
            MsgBox("URLファイルが保存できませんでした。", MsgBoxStyle.Information)
            Exit Sub
        End Try

        MsgBox("URLファイルを保存しました。", MsgBoxStyle.Information)
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''データの比較
    Private Function chkUrl(ByVal s As String)
        Dim flg As Boolean = False

        Dim i As Integer
        For i = 0 To strUrl.Length - 1
            If s = strUrl(i) Then
                flg = True
                Exit For
            End If
        Next

        Return flg
    End Function

    ''LOGビューワー
    Private Sub LOGビューワーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGビューワーToolStripMenuItem.Click
        '取り込まれているURLLIST表示 
        Dim f4 As New Form4()
        ' Shown modally and disposed right after, so no Form4 instance outlives the viewer.
        f4.ShowDialog()
        f4.Dispose()

    End Sub


    Private Sub LOGファイルの削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGファイルの削除ToolStripMenuItem.Click
        '1、LOGファイルの削除
        '2、LOGファイルのフラッシュ

        If Not MODE Then
            MsgBox("ライセンスが登録されていません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        If MsgBox("LOGファイルを削除し初期化します。よろしいですか？" & vbCrLf & _
               "注意）ログファイルを削除するとこれまでの登録結果がすべて失われます。",
               MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' After deletion strLogUrl is Nothing, so chkLog treats every URL as unlogged and the
        ' register handler skips its duplicate prompt until a new entry is written.
        DeleteLogFile()
        intLogList = 0

        strLogUrl = Nothing

        ViewRepaint()

        MsgBox("LOGファイル削除しました。", MsgBoxStyle.Information)

    End Sub

    Private Sub LOGファイルのバックアップToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGファイルのバックアップToolStripMenuItem.Click

        If Not MODE Then
            MsgBox("ライセンスが登録されていません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        '指定場所にファイルをコピーする
        Try
            Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()
            ' Copies the current log to the chosen path; the default file name is ".LOG".
            saveFileDialog1.FileName = ".LOG"
            saveFileDialog1.InitialDirectory = stCurrentDir

            saveFileDialog1.Filter = "LOGファイル(*.LOG)|*.LOG"
            saveFileDialog1.FilterIndex = 1
            saveFileDialog1.Title = "ファイル名を入力し保存してください"
            saveFileDialog1.RestoreDirectory = True

            If (saveFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub

            CopyLogFile(saveFileDialog1.FileName)

        Catch ex As Exception
            MsgBox("LOGファイルの保存に失敗しました。", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        MsgBox("LOGファイルを保存しました。", MsgBoxStyle.Information)
    End Sub

    Private Sub LOGファイルの継承ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGファイルの継承ToolStripMenuItem.Click

        If Not MODE Then
            MsgBox("ライセンスが登録されていません。", MsgBoxStyle.Information)
            Exit Sub
        End If

        If MsgBox("LOGファイルを継承します。よろしいですか？" & vbCrLf & _
               "注意）ログファイルを継承するとこれまでの登録結果がすべて失われます。",
               MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Try
            'LOGファイルの選択 
            Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
            openFileDialog1.FileName = ".LOG"
            openFileDialog1.InitialDirectory = stCurrentDir

            openFileDialog1.Filter = "LOGファイル(*.LOG)|*.LOG"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.Title = "ファイル名を入力し保存してください"
            openFileDialog1.RestoreDirectory = True

            If (openFileDialog1.ShowDialog() = DialogResult.Cancel) Then Exit Sub

            ' The chosen log replaces the current one and is then reloaded.
            ReplaceLogFile(openFileDialog1.FileName)
            '新しいできたLOGファイルの取り込み
            Try
                ' A failure to reload here is swallowed, so the completion message still appears
                ' and the previous strLogUrl and count stay.
                strLogUrl = LoadLogFile()
                intLogList = strLogUrl.Length
            Catch ex As Exception
            End Try

        Catch ex As Exception
            MsgBox("LOGファイルの継承に失敗しました。", MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '表示更新
        ViewRepaint()

        MsgBox("LOGファイルの継承が完了しました。", MsgBoxStyle.Information)
    End Sub

End Class
