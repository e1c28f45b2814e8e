' Choosing the folder, starting and stopping, and taking requests, with the rules that taking a
' request rests on.
Public Class RequestTests

    ''' <summary>
    ''' Program's timer calls AnswerDialog for each open folder dialog. The handler selects the
    ''' "Personal" child of the tree's first root node and presses the button whose text equals
    ''' Choice. The lambda captures Choice itself, not its value, so setting Choice later turns the
    ''' same handler from OK into Cancel.
    ''' </summary>
    <Fact>
    Public Sub BrowsePutsTheChosenFolderIntoTheBox()
        Using Program As New Program()
            Dim Form As Form1 = Program.Start()
            Dim Choice As String = "OK"
            Program.AnswerDialog = Sub(Dialog As Form)
                                       Dim Tree As TreeView = Dialog.Controls.OfType(Of TreeView)().Single()
                                       Tree.SelectedNode = Tree.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(Node) Node.Text = "Personal")
                                       Dialog.Controls.OfType(Of Button)().First(Function(Button) Button.Text = Choice).PerformClick()
                                   End Sub

            Form.CommandCMNFOLDER.PerformClick()
            ' The check runs right after PerformClick, so it relies on the dialog having been
            ' answered and closed within the click.
            Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), Form.TextCMNFOLDER.Text)

            ' A known value goes in first, so Cancel can be seen to leave the box unchanged.
            Form.TextCMNFOLDER.Text = Program.Common
            Choice = "Cancel"
            Form.CommandCMNFOLDER.PerformClick()
            Assert.Equal(Program.Common, Form.TextCMNFOLDER.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("\\サーバーマシン名\Work")>
    Public Sub RefusesToStartWithoutAFolder(ByVal Folder As String)
        ' Both values must give the same single message, leave the box enabled and keep TimerFAX
        ' off.
        Using Program As New Program()
            Dim Form As Form1 = Program.Start()
            ' Messages is cleared after Start, so boxes shown while the form opens are not
            ' counted.
            Program.Messages.Clear()
            Form.TextCMNFOLDER.Text = Folder
            Form.CommandOK.PerformClick()

            Assert.Equal({"共有フォルダが指定されていません。"}, Program.Messages)
            Assert.True(Form.TextCMNFOLDER.Enabled)
            Assert.False(Form.TimerFAX.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartSavesTheFolderAndStopEnablesItAgain()
        ' Starting locks the folder box and the browse button, changes the caption and turns on
        ' TimerFAX. A second click undoes each of these.
        Using Program As New Program()
            Dim Form As Form1 = Program.Start()
            Program.StartTaking()
            Assert.False(Form.TextCMNFOLDER.Enabled)
            Assert.False(Form.CommandCMNFOLDER.Enabled)
            Assert.Equal("ＦＡＸ送信依頼 取得停止(&S)", Form.CommandOK.Text)
            Assert.True(Form.TimerFAX.Enabled)

            Form.CommandOK.PerformClick()
            Assert.True(Form.TextCMNFOLDER.Enabled)
            Assert.True(Form.CommandCMNFOLDER.Enabled)
            Assert.Equal("ＦＡＸ送信依頼 取得開始(&S)", Form.CommandOK.Text)
            Assert.False(Form.TimerFAX.Enabled)

            ' Start disposes the first form before opening a new one, so the new box has to show
            ' the folder the first form kept.
            Assert.Equal(Program.Common, Program.Start().TextCMNFOLDER.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TurnsEachRequestIntoASendMission()
        Using Program As New Program()
            ' The requests are written before the form opens. The wait ends once RUN holds two
            ' mission files.
            Program.Request("a.ini", "[FAX]" & vbCrLf & "NO=03-1111-1111" & vbCrLf & "[DOC]" & vbCrLf & "FILE=a.tif" & vbCrLf)
            Program.Request("b.ini", "[FAX]" & vbCrLf & "NO=03-2222-2222" & vbCrLf & "[DOC]" & vbCrLf & "FILE=b.tif" & vbCrLf)
            Dim Form As Form1 = Program.Start()
            Program.StartTaking()
            Program.WaitUntil(Function() Program.Missions().Length = 2)

            ' Each list row shows a request's file name. Row order is not relied on, so the names
            ' are sorted.
            Assert.Equal({"a.ini", "b.ini"}, Form.ListViewFAX.Items.Cast(Of ListViewItem)().Select(Function(Row) Row.Text).OrderBy(Function(Name) Name))
            ' Taken requests are removed from the shared folder.
            Assert.Empty(Directory.GetFiles(Program.Common))
            For Each Name As String In {"a", "b"}
                ' Each mission is found by its File line, which joins the shared folder and the
                ' document name with a backslash, as in "File=" & Common & "\a.tif".
                Dim Mission As String = Program.Missions().Single(Function(Text) Text.Contains("File=" & Program.Common & "\" & Name & ".tif"))
                ' New String("1"c, 4) gives "1111", so the mission for a must hold "Fax=03-1111-"
                ' and the one for b "Fax=03-2222-". This pairs each number with its document.
                Assert.Contains("Fax=03-" & New String(If(Name = "a", "1"c, "2"c), 4) & "-", Mission)
                Assert.Contains("DocParam=1", Mission)
            Next
        End Using
    End Sub

    ''' <summary>A document outside the shared folder is refused, and the scan stops there.</summary>
    <Theory>
    <InlineData("..\x.tif")>
    <InlineData("..\{0}2\x.tif")>
    Public Sub RefusesADocumentOutsideTheFolder(ByVal Document As String)
        Using Program As New Program()
            ' {0} becomes the shared folder's own name. For a folder /tmp/abc, the second case is
            ' "..\abc2\x.tif", a sibling whose path begins with the shared folder's path as text.
            Document = String.Format(Document, Path.GetFileName(Program.Common))
            ' The sibling exists only for this test. It is removed at the end, because
            ' Program.Dispose deletes only Engine and Common.
            Directory.CreateDirectory(Program.Common & "2")
            For Each Name As String In {"a.ini", "b.ini"}
                ' Both requests name the same outside document, and their lines end in vbLf alone.
                Program.Request(Name, "[FAX]" & vbLf & "NO=03-1111-1111" & vbLf & "[DOC]" & vbLf & "FILE=" & Document & vbLf)
            Next
            Program.Start()
            Program.Messages.Clear()
            Program.StartTaking()
            Program.WaitUntil(Function() Program.Messages.Count = 1)
            ' Waiting longer and pumping messages gives a second message time to appear if the
            ' scan went on to the other request.
            Threading.Thread.Sleep(500)
            Application.DoEvents()

            Assert.Equal({"送信原稿ファイルが共有フォルダ内にありません: " & Document}, Program.Messages)
            ' Only one of the two requests is left, so the scan dealt with one and stopped before
            ' the other.
            Assert.Single(Directory.GetFiles(Program.Common))
            Assert.Empty(Program.Missions())
            Directory.Delete(Program.Common & "2")
        End Using
    End Sub

    <Fact>
    Public Sub ReadsKeysInOtherCaseAndWithBlanks()
        Using Program As New Program()
            ' Section and key names are in other cases, with blanks around the key and the value.
            Program.Request("a.ini", "[fax]" & vbLf & "  No =  03-1111-1111  " & vbLf & "[Doc]" & vbLf & "file=a.tif" & vbLf)
            Program.Start()
            Program.StartTaking()
            Program.WaitUntil(Function() Program.Missions().Length = 1)

            ' The Fax line must end right after the number, so the value's trailing blanks are
            ' dropped.
            Assert.Contains("Fax=03-1111-1111" & Environment.NewLine, Program.Missions()(0))
            Assert.Contains("File=" & Program.Common & "\a.tif" & Environment.NewLine, Program.Missions()(0))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheEngineErrorAsItsMessage()
        Using Program As New Program()
            Program.Request("a.ini", "[FAX]" & vbLf & "NO=03-1111-1111" & vbLf & "[DOC]" & vbLf & "FILE=a.tif" & vbLf)
            Program.Start()
            Program.Messages.Clear()
            ' RUN is removed after the form has opened normally but before taking starts. The
            ' message must be the engine's error text as it stands.
            Directory.Delete(Program.Run)
            Program.StartTaking()
            Program.WaitUntil(Function() Program.Messages.Count = 1)

            Assert.Equal({"送信命令フォルダが存在しません"}, Program.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' A request that cannot be deleted (made immutable here, as a lock held by another program would
    ''' on Windows) is shown, and taken at a later scan once it can be.
    ''' </summary>
    <Fact>
    Public Sub TakesARequestThatCouldNotBeDeletedAtALaterScan()
        Using Program As New Program()
            Dim Request As String = Path.Combine(Program.Common, "a.ini")
            Program.Request("a.ini", "[FAX]" & vbLf & "NO=03-1111-1111" & vbLf & "[DOC]" & vbLf & "FILE=a.tif" & vbLf)
            Program.Start()
            Program.Messages.Clear()
            ' chattr +i makes the file immutable, so deleting it fails. Finally clears the flag
            ' even on a timeout, so Dispose can delete Common.
            Process.Start("chattr", "+i " & Request).WaitForExit()
            Try
                Program.StartTaking()
                Program.WaitUntil(Function() Program.Messages.Count = 1)
            Finally
                Process.Start("chattr", "-i " & Request).WaitForExit()
            End Try
            ' The timer goes on scanning after the failure and takes the request once it can be
            ' deleted.
            Program.WaitUntil(Function() Program.Missions().Length = 1)

            ' The message must name the request by its full path.
            Assert.Contains(Request, Program.Messages.Single())
        End Using
    End Sub
End Class
