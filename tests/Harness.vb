' The test program's runner: runs each test on a Form1 made as the program makes it, with the data
' files in a temporary folder, answers the modal boxes and file dialogs the test queued, and
' prints "N passed, N failed".
Imports System.IO
Imports System.Reflection

Module Harness
    Public Answers As New Queue(Of Object)
    Public Messages As New List(Of String)
    Public Dir As String
    Dim passed, failed As Integer

    Sub Main()
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, AddressOf Answer
        t.Start()
        For Each m As MethodInfo In GetType(Tests).GetMethods(BindingFlags.Public Or BindingFlags.Static)
            Dir = Path.Combine(Path.GetTempPath(), "seoinsert-test-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(Dir)
            stCurrentDir = Dir
            strLogUrl = Nothing
            MODE = False
            Answers.Clear()
            Messages.Clear()
            Try
                m.Invoke(Nothing, Nothing)
                passed += 1
                Console.WriteLine("PASS " & m.Name)
            Catch ex As TargetInvocationException
                failed += 1
                Console.WriteLine("FAIL " & m.Name & ": " & ex.InnerException.Message)
            End Try
            For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                f.Dispose()
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    ''' <summary>
    ''' Answers the open modal window with the next queued answer: a button text for a message box,
    ''' a path for a file dialog, an action for any other form.
    ''' </summary>
    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If Not f.Modal OrElse TypeOf f Is Form5 Then Continue For
            Dim n As String = f.GetType().Name
            If n = "MessageBoxForm" Then
                Messages.Add(CStr(Field(f, "msgbox_text")))
                If Answers.Count = 0 Then Throw New Exception("no answer for: " & Messages(Messages.Count - 1))
                Dim b As String = CStr(Answers.Dequeue())
                For Each c As Control In f.Controls
                    If TypeOf c Is Button AndAlso c.Text = b Then CType(c, Button).PerformClick()
                Next
            ElseIf n = "DialogForm" Then
                Dim d As Object = Field(f, "owner")
                Dim p As String = CStr(Answers.Dequeue())
                If p Is Nothing Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    CType(Field(d, "fileNameComboBox"), ComboBox).Text = p
                    CType(Field(d, "openSaveButton"), Button).PerformClick()
                End If
            ElseIf Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is Action(Of Form) Then
                CType(Answers.Dequeue(), Action(Of Form))(f)
            End If
            Return
        Next
    End Sub

    Private Function Field(ByVal o As Object, ByVal name As String) As Object
        Dim t As Type = o.GetType()
        Do
            Dim fi As FieldInfo = t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        Loop
    End Function

    ''' <summary>
    ''' A Form1 as the program makes it, shown, with these answers queued for what it asks.
    ''' </summary>
    Public Function Start(ByVal ParamArray answer As Object()) As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Queue(answer)
        Return f
    End Function

    Public Sub Queue(ByVal ParamArray answer As Object())
        For Each a As Object In answer
            Answers.Enqueue(a)
        Next
    End Sub

    Public Sub Check(ByVal ok As Boolean, ByVal what As String)
        If Not ok Then Throw New Exception(what & " (messages: " & String.Join(" / ", Messages) & ")")
    End Sub

    Public Function Saw(ByVal s As String) As Boolean
        Return Messages.Exists(Function(m) m.Contains(s))
    End Function

    Public Function FilePath(ByVal name As String, ByVal ParamArray lines As String()) As String
        Dim p As String = Path.Combine(Dir, name)
        If lines.Length > 0 Then File.WriteAllLines(p, lines)
        Return p
    End Function
End Module
