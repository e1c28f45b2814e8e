' Polls a shared folder for fax request files and turns each one into a STARFAX Engine send
' mission. Form1_Load refuses to run as a second copy, checks the engine setup and restores the
' folder path from the registry. CommandOK_Click validates and saves that path, then starts or
' stops TimerFAX. Each timer tick advances a five-step progress counter. On the step at zero,
' FaxProc works through the *.ini requests: it logs each name in the list, reads the fax number
' and document name, deletes the request and submits the document through SFCSSendFax1.
' s_strCommonFolder is set only when polling starts and is the base for every path built during a
' scan.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	Private Const s_cstTITLE As String = "サーバー側プログラム"
	
	''' <summary>
	''' True while polling is running; CommandOK_Click flips it and uses it to decide whether its
	''' click starts or stops polling.
	''' </summary>
	Private s_bFaxProc As Boolean
	''' <summary>
	''' Tick counter cycling 0 to 4 and shown in ProgressFAX; FaxProc runs only on the tick where it
	''' is 0, so once every five ticks.
	''' </summary>
	Private s_lProcLoop As Integer
	''' <summary>
	''' Set for the whole of a tick so that ticks arriving while that tick is still running return
	''' at once.
	''' </summary>
	Private s_bProcBusy As Boolean
	
	Private s_strCommonFolder As String
	
	Private Declare Sub Sleep Lib "KERNEL32" (ByVal dwMilliseconds As Integer)
	Private Declare Function GetPrivateProfileString Lib "KERNEL32"  Alias "GetPrivateProfileStringA"(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Public Sub New()
        MyBase.New()
        ' A form created directly becomes the default instance only if none exists yet;
        ' DefInstance sets m_InitializingDefInstance so the instance it constructs registers
        ' itself here.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'スタートアップ フォームについては、最初に作成されたインスタンスが既定インスタンスになります。
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#Region "アップグレード ウィザードのサポート コード"
    Private Shared m_vb6FormDefInstance As Form1
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As Form1
        Get
            ' A disposed default instance is replaced by a new one instead of being returned.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Form1()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Form1)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '前処理：プログラムを二重起動できなくする
        If UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("すでに「サーバー側プログラム」は起動されています。", MsgBoxStyle.Critical, s_cstTITLE)
            Me.Close()
            End
        End If

        '   STARFAX Engine がインストールされているか確認する
        If (SFCSEnv1.CheckInstall <> SFCSENV_SUCCESS) Then
            MsgBox("STARFAX Engine がインストールされていない、" & vbCrLf & _
                "もしくは STARFAX Engine 環境設定プログラム でフォルダ環境が設定されていません。", MsgBoxStyle.Critical, s_cstTITLE)
            Me.Close()
            End
        End If

        If (SFCSEnv1.CheckSubFolder(0) <> SFCSENV_SUCCESS) Then
            MsgBox("送信命令フォルダが存在しません。" & vbCrLf & _
                "STARFAX Engine を１度起動することにより、" & vbCrLf & _
                "送信命令フォルダが作成されます。", MsgBoxStyle.Critical, s_cstTITLE)
            Me.Close()
            End
        End If

        If (SFCSEnv1.CheckServiceStatus = SFCSENV_SERVICE_STOP) Then
            MsgBox("STARFAX Engine が動作していないので、" & vbCrLf & _
                "送信命令ファイルを作成しても、実際に送信動作は行われません。", MsgBoxStyle.Exclamation, s_cstTITLE)
        End If


        ' The default value is a placeholder path that CommandOK_Click refuses, so polling cannot
        ' start until the user picks a real folder.
        TextCMNFOLDER.Text = GetSetting("SrvApr", "Setting", "CMNFOLDER", "\\サーバーマシン名\Work")

        'ListView を作成する
        DiplayListHeader()

        'プログレスバーを初期化する
        ProgressFAX.Min = 0
        ' Matches the counter values 0 to 4 that TimerFAX_Tick writes into the bar.
        ProgressFAX.Max = 4

        'タイマーの初速
        s_bFaxProc = False
        s_lProcLoop = 0
        s_bProcBusy = False
        TimerFAX.Enabled = False


    End Sub

    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
    End Sub

    Private Sub CommandCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandCancel.Click
        ' End stops the process immediately after the empty Closed handler returns.
        Form1_Closed(Me, New System.EventArgs())
        End
    End Sub


    Private Sub CommandCMNFOLDER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandCMNFOLDER.Click
        Dim Dlg As New FolderBrowserDialog()
        Dlg.Description = "共有ファルダ"

        If Dlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            TextCMNFOLDER.Text = Dlg.SelectedPath
        End If

    End Sub

    Private Sub CommandOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOK.Click
        If (s_bFaxProc = True) Then
            '送信依頼の取得とＦＡＸ送信を止める
            s_bFaxProc = False

            TextCMNFOLDER.Enabled = True
            CommandCMNFOLDER.Enabled = True

            CommandOK.Text = "ＦＡＸ送信依頼 取得開始(&S)"
            TimerFAX.Enabled = False

        Else

            If (TextCMNFOLDER.Text = "") Then
                MsgBox("共有フォルダが指定されていません。", MsgBoxStyle.Critical, s_cstTITLE)

            ElseIf (TextCMNFOLDER.Text = "\\サーバーマシン名\Work") Then
                MsgBox("共有フォルダが指定されていません。", MsgBoxStyle.Critical, s_cstTITLE)

            Else

                SaveSetting("SrvApr", "Setting", "CMNFOLDER", TextCMNFOLDER.Text)

                s_strCommonFolder = TextCMNFOLDER.Text
                ' FaxProc joins file names straight onto this path, so it must end with a
                ' backslash. For example, "\\srv\Work" becomes "\\srv\Work\".
                If (VB.Right(s_strCommonFolder, 1) <> "\") Then
                    s_strCommonFolder = s_strCommonFolder & "\"
                End If

                '送信依頼の取得とＦＡＸ送信を開始する
                s_bFaxProc = True

                ' Locked while polling so the box cannot drift away from the s_strCommonFolder
                ' value that scans use.
                TextCMNFOLDER.Enabled = False
                CommandCMNFOLDER.Enabled = False

                CommandOK.Text = "ＦＡＸ送信依頼 取得停止(&S)"
                TimerFAX.Enabled = True
            End If
        End If

    End Sub

    Private Sub TimerFAX_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimerFAX.Tick
        ' MsgBox calls inside FaxProc run a message loop, so the timer keeps ticking while a box
        ' is open; this guard makes those ticks do nothing.
        If (s_bProcBusy = True) Then Exit Sub
        s_bProcBusy = True

        ProgressFAX.Value = s_lProcLoop

        If (s_lProcLoop = 0) Then
            ' A failure such as a request that cannot be deleted is shown and ends this scan only;
            ' the busy flag below is still reset, so the next scan tries again.
            Try
                ' Only when the counter is 0. For example, counter values 0,1,2,3,4 give one scan
                ' per five ticks.
                FaxProc()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, s_cstTITLE)
            End Try
        End If

        s_lProcLoop = s_lProcLoop + 1
        If (s_lProcLoop >= 5) Then
            s_lProcLoop = 0
        End If

        s_bProcBusy = False
    End Sub

	Private Sub DiplayListHeader()
		ListViewFAX.ColumnHeaders.Clear()
		ListViewFAX.ColumnHeaders.Add( , , "ＦＡＸ送信依頼ファイル", 3840)
	End Sub
	
	Private Sub FaxProc()
        Dim strSendFullPath As String
        Dim strSEND As String
        Dim strFAX As String
        Dim strDocFile As String
        Dim Item As Object
        Dim strDocFullPath As String
        Dim lErrCode As Integer

        '送信対象
        strSEND = s_strCommonFolder & "*.ini"

        ' Dir with a pattern restarts the search on every call and returns the first match.
        ' Because each handled request is deleted before the next pass, every pass picks up the
        ' next remaining file; an exit before the Kill leaves that request in place for the next
        ' scan.
        While (Dir(strSEND) <> "")

            '発見した 送信対象ファイルをフルパスに変換する
            strSendFullPath = s_strCommonFolder & Dir(strSEND)
            ' A request that cannot be opened for reading ends this scan; it is retried on the
            ' next one.
            If (SUB_CheckReadFile(strSendFullPath) <> True) Then
                Exit While

            End If


            ' Item is late-bound. Passing 1 as the index puts each new entry at the top of the
            ' list.
            Item = ListViewFAX.ListItems.Add(1)
            Item.Text = Dir(strSEND)


            '送信原稿ファイルを取得する
            strFAX = ReadINI(strSendFullPath, "FAX", "NO")
            strDocFile = ReadINI(strSendFullPath, "DOC", "FILE")
            ' The document name comes from the request file and may hold relative parts such as
            ' "..\"; SUB_CheckDocPath decides whether the joined path is usable.
            strDocFullPath = s_strCommonFolder & strDocFile

            'SEND依頼ファイル消込み
            Kill(strSendFullPath)

            If (SUB_CheckDocPath(strDocFullPath) <> True) Then
                MsgBox("送信原稿ファイルが共有フォルダ内にありません: " & strDocFile, MsgBoxStyle.Exclamation, s_cstTITLE)
                Exit While

            End If

            ' The send and document settings are reset before each request so that each mission
            ' holds only this request's number and document.
            SFCSSendFax1.ResetSendInfo()
            lErrCode = SFCSSendFax1.AddSendInfo(strFAX, "", "", "", "", "", "", "", "", "", "", "", SFCSSENDFAX_SPEED_AUTO, SFCSSENDFAX_COMP_AUTO, SFCSSENDFAX_ECM_AUTO)
            If (lErrCode <> SFCSSENDFAX_SUCCESS) Then
                MsgBox("メモリエラーが発生しました", MsgBoxStyle.Critical, s_cstTITLE)
                Exit While

            End If


            SFCSSendFax1.ResetDocInfo()
            lErrCode = SFCSSendFax1.AddDocInfo(strDocFullPath)
            If (lErrCode <> SFCSSENDFAX_SUCCESS) Then
                MsgBox("メモリエラーが発生しました", MsgBoxStyle.Critical, s_cstTITLE)
                Exit While


            End If

            SFCSSendFax1.SetDocInfoParam(SFCSSENDFAX_DOCPAPAME_DELETE)

            lErrCode = SFCSSendFax1.MakeSendMission("", "", "", "")
            ' Success needs no action. Each mission error below only shows a message, and the loop
            ' goes on to the next request, while the earlier checks end the scan. Codes not listed
            ' are silently ignored.
            If (lErrCode = SFCSSENDFAX_SUCCESS) Then

            ElseIf (lErrCode = SFCSSENDFAX_ERR_NoMisFolder) Then
                MsgBox("送信命令フォルダが存在しません", MsgBoxStyle.Exclamation, s_cstTITLE)

            ElseIf (lErrCode = SFCSSENDFAX_ERR_GetMisFolder) Then
                MsgBox("送信命令フォルダの取得に失敗しました", MsgBoxStyle.Exclamation, s_cstTITLE)

            ElseIf (lErrCode = SFCSSENDFAX_ERR_GetTempFolder) Then
                MsgBox("一時フォルダの取得に失敗しました", MsgBoxStyle.Exclamation, s_cstTITLE)

            ElseIf (lErrCode = SFCSSENDFAX_ERR_GetTempFile) Then
                MsgBox("一時ファイルの取得に失敗しました", MsgBoxStyle.Exclamation, s_cstTITLE)

            ElseIf (lErrCode = SFCSSENDFAX_ERR_MakeMisName) Then
                MsgBox("送信命令ファイル名の作成に失敗しました", MsgBoxStyle.Exclamation, s_cstTITLE)

            Else
                If (lErrCode = SFCSSENDFAX_ERR_PARAM_INFO) Then
                    MsgBox("パラメータエラー: 送信命令ファイル作成情報が指定されていません。", MsgBoxStyle.Exclamation, s_cstTITLE)

                Else
                    If (lErrCode = SFCSSENDFAX_ERR_PARAM_SENDNUM) Then
                        MsgBox("パラメータエラー: 相手先数の指定が 0 です。", MsgBoxStyle.Exclamation, s_cstTITLE)

                    Else
                        If (lErrCode = SFCSSENDFAX_ERR_PARAM_SENDINFO) Then
                            MsgBox("パラメータエラー: 相手先情報が指定されていません。", MsgBoxStyle.Exclamation, s_cstTITLE)

                        Else
                            If (lErrCode = SFCSSENDFAX_ERR_PARAM_FAX) Then
                                MsgBox("パラメータエラー: FAX番号が指定されていません。", MsgBoxStyle.Exclamation, s_cstTITLE)

                            Else
                                If (lErrCode = SFCSSENDFAX_ERR_PARAM_DOCorCOVER) Then
                                    MsgBox("パラメータエラー: 送信原稿ファイル、送付状ファイルが、ともに指定されていません。", MsgBoxStyle.Exclamation, s_cstTITLE)

                                Else
                                    If (lErrCode = SFCSSENDFAX_ERR_PARAM_DOCNAME) Then
                                        MsgBox("パラメータエラー: 送信原稿ファイル名が指定されていません。", MsgBoxStyle.Exclamation, s_cstTITLE)

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        End While
    End Sub


    Function SUB_CheckReadFile(ByRef strFileName As String) As Boolean
        Dim No As Integer

        No = Err.Number

        If (No < 0) Then
            Error 5
        End If

        If (No = 1) Then
            SUB_CheckReadFile = False
        Else
            Try
                ' File number 1 is fixed and is closed right away; the open serves only as a
                ' probe, and any failure returns False.
                FileOpen(1, strFileName, OpenMode.Binary, OpenAccess.Read)

                FileClose(1)

                SUB_CheckReadFile = True
            Catch
                SUB_CheckReadFile = False
            End Try
        End If

    End Function


    Private Function SUB_CheckDocPath(ByVal strPath As String) As Boolean
        Try
            ' GetFullPath resolves "..", so "\\srv\Work\..\x.doc" becomes "\\srv\x.doc" before the
            ' prefix test. Invalid path text throws and returns False.
            Dim strBase As String = System.IO.Path.GetFullPath(s_strCommonFolder)
            Dim strFull As String = System.IO.Path.GetFullPath(strPath)
            ' Without the trailing separator, "\\srv\Work" would also match "\\srv\WorkX\...".
            If (VB.Right(strBase, 1) <> System.IO.Path.DirectorySeparatorChar) Then
                strBase = strBase & System.IO.Path.DirectorySeparatorChar
            End If
            ' A path equal to or shorter than the folder itself names no file inside it. For
            ' example, "\\srv\Work\" has the same length as the base and is rejected.
            If (strFull.Length <= strBase.Length) Then
                Return False
            End If
            ' The comparison ignores case because Windows paths do. For example,
            ' "\\SRV\work\a.doc" matches base "\\srv\Work\".
            Return (String.Compare(strFull, 0, strBase, 0, strBase.Length, True) = 0)
        Catch
            Return False
        End Try
    End Function


    Function ReadINI(ByRef FName As String, ByRef sSection As String, ByRef sKey As String) As String
        Dim i As Integer
        ' The fixed 512-character buffer receives the value; the API cuts longer values to 511
        ' characters plus a terminating null.
        Dim strBuf As New VB6.FixedLengthString(512)

        i = GetPrivateProfileString(sSection, sKey, "", strBuf.Value, 512, FName)
        ' Keeps the text before the first null. A missing key yields the "" default, so the null
        ' is at position 1 and the result is empty.
        ReadINI = VB.Left(strBuf.Value, InStr(strBuf.Value, Chr(0)) - 1)
    End Function

End Class
