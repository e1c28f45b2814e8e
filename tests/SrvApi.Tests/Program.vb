' Test helpers: Form1 opened in this process on a stand-in engine of its own, and the program run in
' a child process as start.sh runs it.

''' <summary>
''' An engine folder with RUN and a shared folder, both new; SFCS_FOLDER points at the engine. Start
''' opens Form1 as the program does. A timer keeps the text of each message box and closes it.
''' </summary>
Friend Class Program
    Implements IDisposable

    Public ReadOnly Engine As String = NewFolder()
    Public ReadOnly Run As String = Path.Combine(Engine, "RUN")
    Public ReadOnly Common As String = NewFolder()
    Public ReadOnly Messages As New List(Of String)
    Public Form As Form1
    Private WithEvents MessageCatcher As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub New()
        Directory.CreateDirectory(Run)
        Environment.SetEnvironmentVariable("SFCS_FOLDER", Engine)
    End Sub

    Public Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    Public Function Start() As Form1
        Form = New Form1()
        Form.Show()
        Return Form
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
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MessageCatcher.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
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
        Dim Folder As String = AppDomain.CurrentDomain.BaseDirectory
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
