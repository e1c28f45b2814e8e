' Test helpers: Form1 opened in this process on a stand-in engine of its own, and the program run in
' a child process as start.sh runs it.

''' <summary>
''' An engine folder with RUN and a shared folder, both new; SFCS_FOLDER points at the engine. Start
''' opens Form1 as the program does. A timer keeps the text of each message box and closes it, and
''' hands a folder dialog to AnswerDialog.
''' </summary>
Friend Class Program
    Implements IDisposable

    Public ReadOnly Engine As String = NewFolder()
    Public ReadOnly Run As String = Path.Combine(Engine, "RUN")
    Public ReadOnly Common As String = NewFolder()
    Public ReadOnly Messages As New List(Of String)
    Public Form As Form1
    Public AnswerDialog As Action(Of Form)
    Private WithEvents MessageCatcher As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New()
        Directory.CreateDirectory(Run)
        Environment.SetEnvironmentVariable("SFCS_FOLDER", Engine)
    End Sub

    Public Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    ''' <summary>Opens Form1, closing the one opened before.</summary>
    Public Function Start() As Form1
        CloseForm()
        Form = New Form1()
        Form.Show()
        Return Form
    End Function

    ''' <summary>Writes a request into the shared folder.</summary>
    Public Sub Request(ByVal Name As String, ByVal Text As String)
        File.WriteAllText(Path.Combine(Common, Name), Text)
    End Sub

    ''' <summary>Puts the shared folder into the box and presses 取得開始.</summary>
    Public Sub StartTaking()
        Form.TextCMNFOLDER.Text = Common
        Form.CommandOK.PerformClick()
    End Sub

    Public Function Missions() As String()
        Return Directory.GetFiles(Run).Select(Function(Mission) File.ReadAllText(Mission)).ToArray()
    End Function

    ''' <summary>Runs the message loop until Done is true; fails after 15 seconds.</summary>
    Public Sub WaitUntil(ByVal Done As Func(Of Boolean))
        Dim Limit As Date = Now.AddSeconds(15)
        While Not Done()
            Assert.True(Now < Limit, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Sub MessageCatcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles MessageCatcher.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                Box.Close()
            ElseIf Box.GetType().Name = "DialogForm" AndAlso AnswerDialog IsNot Nothing Then
                AnswerDialog(Box)
            End If
        Next
    End Sub

    Private Sub CloseForm()
        If Form IsNot Nothing Then Form.Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MessageCatcher.Dispose()
        CloseForm()
        Application.DoEvents()
        Directory.Delete(Engine, True)
        Directory.Delete(Common, True)
    End Sub
End Class

''' <summary>
''' The program in a child process, started as start.sh starts it, with SFCS_FOLDER given or
''' unset. Its windows are found and clicked by name with xdotool.
''' </summary>
Friend Class ChildProgram
    Implements IDisposable

    Public ReadOnly Process As Process

    Public Sub New(ByVal Engine As String)
        Dim Folder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        Dim Info As New ProcessStartInfo(Path.Combine(Folder, "SrvApi"), "SrvApi.exe")
        Info.WorkingDirectory = Folder
        Info.UseShellExecute = False
        Info.EnvironmentVariables.Remove("SFCS_FOLDER")
        If Engine IsNot Nothing Then Info.EnvironmentVariables("SFCS_FOLDER") = Engine
        Process = Process.Start(Info)
    End Sub

    ''' <summary>The visible window whose name fits Pattern; "" when none shows in 15 s.</summary>
    Public Shared Function Find(ByVal Pattern As String) As String
        Dim Limit As Date = Now.AddSeconds(15)
        Do
            Dim Found As String = Xdotool("search --onlyvisible --name """ & Pattern & """").Split(ChrW(10))(0)
            If Found <> "" OrElse Now > Limit Then Return Found
            Threading.Thread.Sleep(200)
        Loop
    End Function

    ''' <summary>Clicks the visible window whose name fits Pattern; False when none shows in 15 s.</summary>
    Public Shared Function Click(ByVal Pattern As String) As Boolean
        Dim Found As String = Find(Pattern)
        If Found <> "" Then Xdotool("mousemove --window " & Found & " 5 5 click 1")
        Return Found <> ""
    End Function

    Private Shared Function Xdotool(ByVal Arguments As String) As String
        Dim Info As New ProcessStartInfo("xdotool", Arguments)
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Using Tool As Process = Process.Start(Info)
            Dim Output As String = Tool.StandardOutput.ReadToEnd()
            Tool.WaitForExit()
            Return Output.Trim()
        End Using
    End Function

    ''' <summary>True when the program ends within 10 seconds.</summary>
    Public Function Ended() As Boolean
        Return Process.WaitForExit(10000)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Process.HasExited Then Process.Kill()
        Process.WaitForExit()
    End Sub
End Class
