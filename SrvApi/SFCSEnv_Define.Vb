Module SFCSEnv_Define

    Public Const SFCSENV_MAX_LINE As Short = 4
 
    Public Const SFCSENV_SEC_RUNVERSION As String = "Version"
    Public Const SFCSENV_KEY_RUNPRODUCT As String = "Product"
    Public Const SFCSENV_KEY_RUNMAJOR As String = "Major"
    Public Const SFCSENV_KEY_RUNMINOR As String = "Minor"
    Public Const SFCSENV_KEY_RUNREVISION As String = "Revision"
    Public Const SFCSENV_VAL_RUNPRODUCT As String = "SfCs"
    Public Const SFCSENV_SEC_RUNSFCS As String = "StarFax"
    Public Const SFCSENV_KEY_RUNRUN As String = "Run"
    Public Const SFCSENV_KEY_RUNACTIVE As String = "Acount"
    Public Const SFCSENV_SEC_LINE0 As String = "Line0"
    Public Const SFCSENV_SEC_LINE1 As String = "Line1"
    Public Const SFCSENV_SEC_LINE2 As String = "Line2"
    Public Const SFCSENV_SEC_LINE3 As String = "Line3"
    Public Const SFCSENV_KEY_LINERUN As String = "Run"
    Public Const SFCSENV_KEY_LINESEND As String = "Send"
    Public Const SFCSENV_KEY_LINERECV As String = "Receive"
    Public Const SFCSENV_KEY_LINEMDM As String = "Modem"
    Public Const SFCSENV_SEC_AUTODEL As String = "AutoDel"
    Public Const SFCSENV_KEY_AUTOTX As String = "AutoTx"
    Public Const SFCSENV_KEY_AUTOTXTIME As String = "AutoTxTime"
    Public Const SFCSENV_KEY_AUTORX As String = "AutoRx"
    Public Const SFCSENV_KEY_AUTORXTIME As String = "AutoRxTime"

    Public Const SFCSENV_SEC_WARNING As String = "Warning"
    Public Const SFCSENV_KEY_DISKFREEINST As String = "DiskFreeInstall"
    Public Const SFCSENV_KEY_DISKFREECTRL As String = "DiskFreeCtrl"
    Public Const SFCSENV_KEY_DISKFREEDATA As String = "DiskFreeData"

    Public Const SFCSENV_KEY_SENDIDXNUM As String = "SendIndexNum"
    Public Const SFCSENV_KEY_RECVIDXNUM As String = "RecvIndexNum"
    Public Const SFCSENV_KEY_QUEIDXNUM As String = "QueIndexNum"
    Public Const SFCSENV_KEY_DUSENDIDXNUM As String = "DustSendIndexNum"
    Public Const SFCSENV_KEY_DURECVIDXNUM As String = "DustRecvIndexNum"

    Public Const SFCSENV_SMODE_SENDMIS As Short = 0
    Public Const SFCSENV_SMODE_RECVINFO As Short = 1
    Public Const SFCSENV_SMODE_SENDINFO As Short = 2
    Public Const SFCSENV_SMODE_QUEINFO As Short = 3
    Public Const SFCSENV_SMODE_RECVDELMIS As Short = 4
    Public Const SFCSENV_SMODE_SENDDELMIS As Short = 5
    Public Const SFCSENV_SMODE_QUEDELMIS As Short = 6
    Public Const SFCSENV_SMODE_PRTMIS As Short = 7
    Public Const SFCSENV_SMODE_EMSMIS As Short = 8
    Public Const SFCSENV_SMODE_RECVADDNOTI As Short = 9
    Public Const SFCSENV_SMODE_SENDADDNOTI As Short = 10
    Public Const SFCSENV_SMODE_RECVDELNOTI As Short = 11
    Public Const SFCSENV_SMODE_SENDDELNOTI As Short = 12
 
    Public Const SFCSENV_SERVICE_STOP As Short = 0
    Public Const SFCSENV_SERVICE_SERVICE As Short = 1
    Public Const SFCSENV_SERVICE_TRAY As Short = 2
 
    Public Const SFCSENV_SUCCESS As Short = 0
    Public Const SFCSENV_ERR_NoRegInstall As Short = 1
    Public Const SFCSENV_ERR_NoInstall As Short = 2
    Public Const SFCSENV_ERR_NoRegCtrl As Short = 3
    Public Const SFCSENV_ERR_NoCtrl As Short = 4
    Public Const SFCSENV_ERR_NoRegData As Short = 5
    Public Const SFCSENV_ERR_NoData As Short = 6
    Public Const SFCSENV_ERR_NoFolder As Short = 7
    Public Const SFCSENV_ERR_PARAM_MODE As Short = 100
    Public Const SFCSENV_NG As Short = 1
End Module
