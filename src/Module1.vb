' Values and file helpers shared by Form1 and the other forms: the home page, the data folder,
' the registration log and the licence flag, and the encrypted files (.cnf, .url, .add, the log
' and the mode file). Every encrypted line is AES under a key derived from a key string.
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation

Module Module1
    ''' <summary>
    ''' The help page that ships beside the program; init and F1 open it, and delete and add refuse it.
    ''' </summary>
    Public ReadOnly CON_HOME_URL As String = New Uri(Path.Combine(Application.StartupPath, "help.html")).AbsoluteUri
    ''' <summary>
    ''' The folder of the file dialogs and of the log and mode files.
    ''' </summary>
    Public stCurrentDir As String = Application.StartupPath
    ''' <summary>
    ''' The decrypted log entries, "url|yyyy/MM/dd HH/mm/ss".
    ''' </summary>
    Public strLogUrl As String()
    ''' <summary>
    ''' The licence flag; True only after the licence server has accepted a key.
    ''' </summary>
    Public MODE As Boolean

    'ログファイルとモードファイルの場所
    Private Function LogPath() As String
        Return Path.Combine(stCurrentDir, "SEOINSERT.LOG")
    End Function

    Public Function ModePath() As String
        Return Path.Combine(stCurrentDir, "SEOINSERT.MOD")
    End Function

    ''ファイルの確認と作成
    Public Sub ChkFiles()
        If Not File.Exists(LogPath()) Then
            WriteFile("", LogPath())
        End If
        If Not File.Exists(ModePath()) Then
            WriteFile(getEncryptString("False", "YOUR_CNF_KEY") & vbCrLf, ModePath())
        End If
    End Sub

    Public Function LoadLogFile() As String()
        Return ReadFile(LogPath())
    End Function

    Public Sub WriteLogFile(ByVal s As String)
        File.AppendAllText(LogPath(), s)
    End Sub

    Public Sub DeleteLogFile()
        File.Delete(LogPath())
    End Sub

    Public Sub CopyLogFile(ByVal dest As String)
        File.Copy(LogPath(), dest, True)
    End Sub

    Public Sub ReplaceLogFile(ByVal src As String)
        File.Copy(src, LogPath(), True)
    End Sub

    Public Function LoadModeFile() As String()
        Return ReadFile(ModePath())
    End Function

    ''暗号化
    Private Function getAes(ByVal key As String) As Aes
        Dim a As Aes = Aes.Create()
        a.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(key))
        Return a
    End Function

    ''' <summary>
    ''' Encrypts s under the key string to one line of Base64: the random IV, then the cipher text.
    ''' </summary>
    Public Function getEncryptString(ByVal s As String, ByVal key As String) As String
        Using a As Aes = getAes(key)
            Dim b() As Byte = Encoding.UTF8.GetBytes(s)
            Dim c() As Byte = a.CreateEncryptor().TransformFinalBlock(b, 0, b.Length)
            Dim r(a.IV.Length + c.Length - 1) As Byte
            a.IV.CopyTo(r, 0)
            c.CopyTo(r, a.IV.Length)
            Return Convert.ToBase64String(r)
        End Using
    End Function

    ''復号化
    Private Function getDecryptLines(ByVal path As String, ByVal key As String) As String()
        Dim str() As String = File.ReadAllLines(path)
        Using a As Aes = getAes(key)
            Dim i As Integer
            For i = 0 To str.Length - 1
                Dim b() As Byte = Convert.FromBase64String(str(i))
                Dim iv(15) As Byte
                Array.Copy(b, iv, 16)
                a.IV = iv
                str(i) = Encoding.UTF8.GetString(a.CreateDecryptor().TransformFinalBlock(b, 16, b.Length - 16))
            Next
        End Using
        Return str
    End Function

    Public Function ReadFile(ByVal path As String) As String()
        Return getDecryptLines(path, "YOUR_CNF_KEY")
    End Function

    Public Function ReadFileAddon(ByVal path As String) As String()
        Return getDecryptLines(path, "YOUR_ADDON_KEY")
    End Function

    Public Function ReadFileNormal(ByVal path As String) As String()
        Return File.ReadAllLines(path)
    End Function

    Public Sub WriteFile(ByVal s As String, ByVal path As String)
        File.WriteAllText(path, s)
    End Sub

    ''' <summary>
    ''' The MAC address of this machine's first network adapter that has one, or "".
    ''' </summary>
    Public Function getMac() As String
        For Each n As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If n.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso n.GetPhysicalAddress().GetAddressBytes().Length > 0 Then
                Return n.GetPhysicalAddress().ToString()
            End If
        Next
        Return ""
    End Function
End Module
