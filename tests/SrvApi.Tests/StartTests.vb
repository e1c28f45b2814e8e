' Starting the program and leaving it.
Public Class StartTests

    <Fact>
    Public Sub OpensAfterTheServiceWarningAndShowsTheSavedFolder()
        Using Program As New Program()
            ' The folder is saved under SrvApr, Setting, CMNFOLDER before the form opens.
            SaveSetting("SrvApr", "Setting", "CMNFOLDER", Program.Common)
            Dim Form As Form1 = Program.Start()

            ' Messages is not cleared, so Single also shows that no other box came up while the
            ' form opened.
            Assert.EndsWith(" が動作していないので、" & vbCrLf & "送信命令ファイルを作成しても、実際に送信動作は行われません。", Program.Messages.Single())
            Assert.True(Form.Visible)
            Assert.Equal(Program.Common, Form.TextCMNFOLDER.Text)
            Assert.Equal("ＦＡＸ送信依頼ファイル", Form.ListViewFAX.Columns.Cast(Of ColumnHeader)().Single().Text)
            Assert.Equal(0, Form.ProgressFAX.Minimum)
            ' The range is set through AxProgressBar's Min and Max, which hand on to Minimum and
            ' Maximum.
            Assert.Equal(4, Form.ProgressFAX.Maximum)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        ' Using disposes Child before Program, so a child that is still running is killed before
        ' its folders are deleted.
        Using Program As New Program(), Child As New ChildProgram(Program.Engine)
            Assert.True(ChildProgram.Click("^OK$"))
            ' The second click presses the window named &E, and the child must then end within 10
            ' seconds.
            Assert.True(ChildProgram.Click("&E"))
            Assert.True(Child.Ended())
        End Using
    End Sub

    ''' <summary>No engine folder set, or no RUN folder: a message, and the program ends.</summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub RefusesToStartWithoutTheEngine(ByVal EngineInstalled As Boolean)
        Using Program As New Program()
            ' Without RUN, or with SFCS_FOLDER removed from the child's environment when
            ' EngineInstalled is False, the child must show a box to dismiss with OK and then end.
            Directory.Delete(Program.Run)
            Using Child As New ChildProgram(If(EngineInstalled, Program.Engine, Nothing))
                Assert.True(ChildProgram.Click("^OK$"))
                Assert.True(Child.Ended())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub RefusesASecondCopy()
        Using Program As New Program(), First As New ChildProgram(Program.Engine)
            Assert.True(ChildProgram.Click("^OK$"))
            ' The first copy must be past its box and showing &E before the second one starts.
            Assert.NotEqual("", ChildProgram.Find("&E"))
            Using Second As New ChildProgram(Program.Engine)
                Assert.True(ChildProgram.Click("^OK$"))
                Assert.True(Second.Ended())
            End Using
            ' The second copy ends, but the first must still be running.
            Assert.False(First.Process.HasExited)
        End Using
    End Sub
End Class
