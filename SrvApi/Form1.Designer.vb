<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows フォーム デザイナで生成されたコード "
    'フォームは、コンポーネント一覧に後処理を実行するために、破棄をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerFAX = New System.Windows.Forms.Timer(Me.components)
        Me.ListViewFAX = New AxMSComctlLib.AxListView
        Me.ProgressFAX = New AxMSComctlLib.AxProgressBar
        Me.TextCMNFOLDER = New System.Windows.Forms.TextBox
        Me.CommandCMNFOLDER = New System.Windows.Forms.Button
        Me.CommandCancel = New System.Windows.Forms.Button
        Me.CommandOK = New System.Windows.Forms.Button
        Me.SFCSSendFax1 = New AxSFCSLib.AxSFCSSendFax
        Me.SFCSEnv1 = New AxSFCSLib.AxSFCSEnv
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        CType(Me.ListViewFAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressFAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFCSSendFax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFCSEnv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerFAX
        '
        Me.TimerFAX.Interval = 1000
        '
        'ListViewFAX
        '
        Me.ListViewFAX.Location = New System.Drawing.Point(8, 256)
        Me.ListViewFAX.Name = "ListViewFAX"
        Me.ListViewFAX.OcxState = CType(resources.GetObject("ListViewFAX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ListViewFAX.Size = New System.Drawing.Size(513, 73)
        Me.ListViewFAX.TabIndex = 7
        '
        'ProgressFAX
        '
        Me.ProgressFAX.Location = New System.Drawing.Point(392, 224)
        Me.ProgressFAX.Name = "ProgressFAX"
        Me.ProgressFAX.OcxState = CType(resources.GetObject("ProgressFAX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ProgressFAX.Size = New System.Drawing.Size(129, 25)
        Me.ProgressFAX.TabIndex = 6
        '
        'TextCMNFOLDER
        '
        Me.TextCMNFOLDER.AcceptsReturn = True
        Me.TextCMNFOLDER.AutoSize = False
        Me.TextCMNFOLDER.BackColor = System.Drawing.SystemColors.Window
        Me.TextCMNFOLDER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextCMNFOLDER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextCMNFOLDER.Location = New System.Drawing.Point(8, 160)
        Me.TextCMNFOLDER.MaxLength = 0
        Me.TextCMNFOLDER.Name = "TextCMNFOLDER"
        Me.TextCMNFOLDER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextCMNFOLDER.Size = New System.Drawing.Size(433, 18)
        Me.TextCMNFOLDER.TabIndex = 2
        Me.TextCMNFOLDER.Text = ""
        '
        'CommandCMNFOLDER
        '
        Me.CommandCMNFOLDER.BackColor = System.Drawing.SystemColors.Control
        Me.CommandCMNFOLDER.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandCMNFOLDER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandCMNFOLDER.Location = New System.Drawing.Point(448, 160)
        Me.CommandCMNFOLDER.Name = "CommandCMNFOLDER"
        Me.CommandCMNFOLDER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandCMNFOLDER.Size = New System.Drawing.Size(73, 25)
        Me.CommandCMNFOLDER.TabIndex = 3
        Me.CommandCMNFOLDER.Text = "参照(&B)"
        '
        'CommandCancel
        '
        Me.CommandCancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandCancel.Location = New System.Drawing.Point(216, 344)
        Me.CommandCancel.Name = "CommandCancel"
        Me.CommandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandCancel.Size = New System.Drawing.Size(89, 25)
        Me.CommandCancel.TabIndex = 8
        Me.CommandCancel.Text = "終了(&E)"
        '
        'CommandOK
        '
        Me.CommandOK.BackColor = System.Drawing.SystemColors.Control
        Me.CommandOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandOK.Location = New System.Drawing.Point(8, 224)
        Me.CommandOK.Name = "CommandOK"
        Me.CommandOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandOK.Size = New System.Drawing.Size(169, 25)
        Me.CommandOK.TabIndex = 5
        Me.CommandOK.Text = "ＦＡＸ送信依頼 取得開始(&S)"
        '
        'SFCSSendFax1
        '
        Me.SFCSSendFax1.Enabled = True
        Me.SFCSSendFax1.Location = New System.Drawing.Point(40, 344)
        Me.SFCSSendFax1.Name = "SFCSSendFax1"
        Me.SFCSSendFax1.OcxState = CType(resources.GetObject("SFCSSendFax1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SFCSSendFax1.Size = New System.Drawing.Size(25, 25)
        Me.SFCSSendFax1.TabIndex = 9
        '
        'SFCSEnv1
        '
        Me.SFCSEnv1.Enabled = True
        Me.SFCSEnv1.Location = New System.Drawing.Point(8, 344)
        Me.SFCSEnv1.Name = "SFCSEnv1"
        Me.SFCSEnv1.OcxState = CType(resources.GetObject("SFCSEnv1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SFCSEnv1.Size = New System.Drawing.Size(25, 25)
        Me.SFCSEnv1.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(513, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "操作２　ＦＡＸ送信を取得してＦＡＸ送信を行います。"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(513, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "操作１　クライアント、サーバーの両方から読み書き可能な共有ファルダを指定します。"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(465, 97)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "STARFAX Engine をご検討いただき、まことにありがとうございます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このサンプルプログラムは、以下の機能をもっています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  　クライアント" & _
        "よりＦＡＸ送信原稿と相手先ＦＡＸ番号を指定して、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  サーバー側で実際にＦＡＸ送信を行います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    そして、このプログラムはサーバー側のプログラムです。"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(8, 120)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(512, 1)
        Me.Line2.TabIndex = 11
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(8, 336)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(512, 1)
        Me.Line1.TabIndex = 12
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(530, 379)
        Me.Controls.Add(Me.ListViewFAX)
        Me.Controls.Add(Me.ProgressFAX)
        Me.Controls.Add(Me.TextCMNFOLDER)
        Me.Controls.Add(Me.CommandCMNFOLDER)
        Me.Controls.Add(Me.CommandCancel)
        Me.Controls.Add(Me.CommandOK)
        Me.Controls.Add(Me.SFCSSendFax1)
        Me.Controls.Add(Me.SFCSEnv1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "サーバー側プログラム"
        CType(Me.ListViewFAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressFAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFCSSendFax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFCSEnv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents TimerFAX As System.Windows.Forms.Timer
    Public WithEvents ListViewFAX As AxMSComctlLib.AxListView
    Public WithEvents CommandCancel As System.Windows.Forms.Button
    Public WithEvents ProgressFAX As AxMSComctlLib.AxProgressBar
    Public WithEvents TextCMNFOLDER As System.Windows.Forms.TextBox
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents CommandOK As System.Windows.Forms.Button
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents CommandCMNFOLDER As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents SFCSSendFax1 As AxSFCSLib.AxSFCSSendFax
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents SFCSEnv1 As AxSFCSLib.AxSFCSEnv
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。　
    'コード エディタを使って変更しないでください。
#End Region
End Class
