/*
 * Declares the COM interop types through which managed code creates SFCSLib ActiveX controls and
 * calls them over IDispatch. Each of the five control classes holds extern InternalCall methods,
 * so the runtime forwards every call to the underlying COM object, which matches it by DispId.
 * Results come back as int or string returns, or through ref parameters. Each coclass interface
 * shares its dispatch interface's GUID, so new SFCSLogSned() yields the matching class. The log
 * controls load records and read them by index, while the others fill lists through reset and add
 * calls that a single mission call then uses.
 */
namespace SFCSLib
{

[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
[global::System.Runtime.InteropServices.GuidAttribute("409A4E39-6249-43EE-AC41-D285AD07C429")]
[global::System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("SFCSLib._DSFCSLogSnedEvents\0\0")]
public partial class SFCSLogSnedClass : _DSFCSLogSned, SFCSLogSned, _DSFCSLogSnedEvents_Event
{
    /// <summary>
    /// PreserveSig means a failing call hands its status code back as the return value instead of
    /// raising a COMException. Callers therefore have to check the returned int themselves, since
    /// nothing throws for them.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int Load(short sDlg);
    /// <summary>
    /// Takes no arguments and returns void, so the caller gets nothing back from this call. DispId
    /// 2 places it between Load at 1 and Reload at 3, and _DSFCSLogSned binds the same number to
    /// Release, so the two declarations stay aligned.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Release();
    /// <summary>
    /// Reload takes the same sDlg flag as Load, so both should be given the same value.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int Reload(short sDlg);
    /// <summary>
    /// The record count belongs to the most recent Load or Reload. lRec arguments in the item
    /// getters should stay within this count for the current load.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetRecCount();
    /// <summary>
    /// Fills pGet by reference through a BSTR. The string is only meaningful when the returned
    /// status shows success, so callers should not read pGet before checking that status.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetRecItemString(int lRec, short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Same contract as GetRecItemString, but it writes an int through plGet. The value in plGet is
    /// only usable after the return code has been checked.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetRecItemInt(int lRec, short sItem, ref int plGet);
    /// <summary>
    /// Clears the pending list of job ids before a new deletion batch. Leaving this out lets ids
    /// from an earlier batch carry over into the next MakeDelMission call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetDelInfo();
    /// <summary>
    /// Queues one job id for deletion without deleting anything yet. Adding the same id twice is
    /// passed straight to the server, and this wrapper does nothing to filter duplicates.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddDelInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pJobID);
    /// <summary>
    /// Acts on the ids collected since the last ResetDelInfo. The expected order is ResetDelInfo,
    /// then AddDelInfo for each job, then this call. Its return value is the only signal of whether
    /// the batch succeeded.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeDelMission();
    /// <summary>
    /// DispId -552 is the standard AboutBox id and must stay fixed for containers that rely on it.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void AboutBox();
}

[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
[global::System.Runtime.InteropServices.GuidAttribute("4B067C5B-7226-407F-B29A-5CB60531FB0D")]
[global::System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("SFCSLib._DSFCSLogRecvEvents\0\0")]
public partial class SFCSLogRecvClass : _DSFCSLogRecv, SFCSLogRecv, _DSFCSLogRecvEvents_Event
{
    /// <summary>
    /// Receive-log twin of SFCSLogSnedClass, with the same DispIds and signatures. Any change made
    /// to one declaration should be mirrored in the other.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int Load(short sDlg);
    /// <summary>
    /// Mirrors SFCSLogSnedClass.Release at DispId 2. Like that method it takes no argument and
    /// returns void, so anything it changes can only show up in later calls on the same object.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Release();
    /// <summary>
    /// Takes the same short sDlg as Load at DispId 1 and also returns an int. Nothing in this
    /// declaration checks sDlg, so any short, from -32768 to 32767, reaches the server unchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int Reload(short sDlg);
    /// <summary>
    /// Returns the count directly as the int, not through a ref parameter. This sets it apart from
    /// the item getters at DispIds 5 and 6, whose int return is a separate result and whose data
    /// arrives by reference.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetRecCount();
    /// <summary>
    /// Picks one field by the pair lRec and sItem and writes it into pGet. Because pGet is ref, the
    /// caller's current string goes in as a BSTR, and whatever the server writes back replaces the
    /// caller's variable when the call returns.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetRecItemString(int lRec, short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Integer counterpart of GetRecItemString at DispId 6, using the same lRec and sItem pair.
    /// Which getter suits a given sItem is up to the caller, because nothing in these declarations
    /// maps item numbers to string or int fields.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int GetRecItemInt(int lRec, short sItem, ref int plGet);
    /// <summary>
    /// Starts a fresh deletion list, and must be called before the AddDelInfo calls of each new
    /// batch.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetDelInfo();
    /// <summary>
    /// Adds one pJobID, marshalled as a BSTR, to the receive-log deletion list and returns an int.
    /// The string has no ref, so it only travels to the server and the caller's variable is never
    /// changed.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddDelInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pJobID);
    /// <summary>
    /// Runs the batch queued since the last ResetDelInfo. PreserveSig means a failure comes back
    /// only as this return value.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeDelMission();
    /// <summary>
    /// Carries the same reserved -552 id as AboutBox on the other control classes. It returns void
    /// and takes no arguments.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void AboutBox();
}

[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
[global::System.Runtime.InteropServices.GuidAttribute("68789A01-2565-4306-9BDD-203493D6D57C")]
[global::System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("SFCSLib._DSFCSPrtFileEvents\0\0")]
public partial class SFCSPrtFileClass : _DSFCSPrtFile, SFCSPrtFile, _DSFCSPrtFileEvents_Event
{
    /// <summary>
    /// Clears the document list, so a new print batch does not also print files queued earlier.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetDocInfo();
    /// <summary>
    /// Appends one document name to the list that MakePrintMission at DispId 3 reads, after
    /// ResetDocInfo at DispId 1 has emptied it. The int it returns belongs to this single addition,
    /// so a caller adding three files gets three separate results to check.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddDocInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDocName);
    /// <summary>
    /// Prints every document added since the last ResetDocInfo. Failure is reported only through
    /// the returned int.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakePrintMission();
    /// <summary>
    /// Keeps the reserved -552 id, although this class numbers its other methods only from 1 to 3.
    /// Containers therefore find it at the same id as on every other control here.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void AboutBox();
}

[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
[global::System.Runtime.InteropServices.GuidAttribute("F19C3906-E2E7-4E89-91BF-2909F8503F3B")]
[global::System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("SFCSLib._DSFCSSendMailEvents\0\0")]
public partial class SFCSSendMailClass : _DSFCSSendMail, SFCSSendMail, _DSFCSSendMailEvents_Event
{
    /// <summary>
    /// The recipient, cc and attachment lists are each reset separately. Every list that is not
    /// reset before a new mail keeps the entries from the previous mail.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetToInfo();
    /// <summary>
    /// Adds one To address as a BSTR. Mailing two recipients takes ResetToInfo, then AddToInfo
    /// twice, and each AddToInfo call returns its own int.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddToInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pToAddress);
    /// <summary>
    /// Clears only the Cc list. The To list reset at DispId 1 and the attachment list reset at
    /// DispId 5 each have their own call, so this one leaves them as they are.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetCcInfo();
    /// <summary>
    /// Adds one Cc address after ResetCcInfo. A mail with no Cc recipients needs the reset and no
    /// AddCcInfo calls at all, which leaves the Cc list empty when MakeEMailMission runs.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddCcInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCcAddress);
    /// <summary>
    /// Empties the attachment list, the third of the three lists MakeEMailMission reads. It is
    /// void, like the other two resets, so it reports nothing back.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetAttachInfo();
    /// <summary>
    /// Adds one attachment named by pAttachName. The name is sent as a BSTR and interpreted by the
    /// server, so this declaration sets no rule on its format. Each call returns its own int.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddAttachInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAttachName);
    /// <summary>
    /// Sends to the accumulated To, Cc and attachment lists, with only the subject and body passed
    /// in directly. Any list left uncleared from the last mail goes out again.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeEMailMission([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pSubject, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTheBody);
    /// <summary>
    /// Reserved -552 id, outside the 1 to 7 range that the mail methods use. This keeps AboutBox
    /// apart from them in dispatch lookups.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void AboutBox();
}

[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate | System.Runtime.InteropServices.TypeLibTypeFlags.FControl)]
[global::System.Runtime.InteropServices.GuidAttribute("D073E414-9992-4C02-9C5B-BF771408804C")]
[global::System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
[global::System.Runtime.InteropServices.ComSourceInterfacesAttribute("SFCSLib._DSFCSSendFaxEvents\0\0")]
public partial class SFCSSendFaxClass : _DSFCSSendFax, SFCSSendFax, _DSFCSSendFaxEvents_Event
{
    /// <summary>
    /// Clears the recipient list. The following AddSendInfo or AddSendInfoEx calls then build the
    /// recipients of the next fax.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetSendInfo();
    /// <summary>
    /// The string fields are positional BSTRs, and swapping two of them compiles without complaint
    /// while sending the wrong data. The three trailing shorts are passed on unchecked.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddSendInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFax, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCompany, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDivision, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pPosition, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTitle, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTelephone, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pZipCode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAddress1, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAddress2, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFCode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFreeArea, short sSpeed, short sComp, short sEcm);
    /// <summary>
    /// Clears the document list for the next fax. Without this, documents from the previous job are
    /// sent again.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ResetDocInfo();
    /// <summary>
    /// Appends one document name, as a BSTR, to the fax document list that the MakeSendMission
    /// variants read. The int return belongs to this single document, so each added file can be
    /// checked on its own.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddDocInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDocName);
    /// <summary>
    /// Applies one short setting to the document list. Its effect relative to the AddDocInfo calls
    /// is decided by the server.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void SetDocInfoParam(short sParam);
    /// <summary>
    /// Uses the recipients and documents gathered since the last resets. The parameter name pAcount
    /// is the declared name as it stands, and COM dispatch binds by position here.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeSendMission([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCoverName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserInfo, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserID, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAcount);
    /// <summary>
    /// Extends AddSendInfo with three extra trailing arguments: sLine, sPriority and the string
    /// pTime. Every argument before them keeps the same order as in AddSendInfo.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int AddSendInfoEx([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFax, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCompany, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDivision, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pPosition, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTitle, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTelephone, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pZipCode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAddress1, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAddress2, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFCode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFreeArea, short sSpeed, short sComp, short sEcm, short sLine, short sPriority, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTime);
    /// <summary>
    /// The result here comes only from the returned int, which is PreserveSig behavior.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int SetupPrinter([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFolder, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFileName);
    /// <summary>
    /// Returns a BSTR directly rather than a status code, so a failure cannot be told apart by a
    /// status value here.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string TerminatePrinter();
    /// <summary>
    /// Same as MakeSendMission, with a font name and a font size inserted after the cover name.
    /// Argument order matters because the binding is positional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(10)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeSendMissionEx([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCoverName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFontName, short sFontSize, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserInfo, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserID, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAcount);
    /// <summary>
    /// Writes a transfer file instead of queueing a send. It takes no account argument, unlike the
    /// MakeSendMission variants.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(11)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeTransFileForMailToFax([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTransFile, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCoverName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFontName, short sFontSize, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserInfo, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserID);
    /// <summary>
    /// Same arguments as MakeSendMissionEx, with the target shared folder added in front.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(12)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int MakeSendMissionToSharedFolder([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pSharedFolder, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCoverName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFontName, short sFontSize, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserInfo, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserID, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAcount);
    /// <summary>
    /// Uses the reserved -552 id, well apart from the 1 to 12 range this class gives its fax
    /// methods.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void AboutBox();
}

/// <summary>
/// Late-bound dispatch interface, so calls go through IDispatch and are matched by the DispId on
/// each member, not by the position of the declaration. Renumbering or reusing a DispId redirects
/// calls to a different server method, while reordering the declarations has no effect.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("B53308B5-639F-4983-8B18-00D3115C5F1D")]
public interface _DSFCSEnv
{
    /// <summary>
    /// Takes no input and returns an explicitly marshalled I4. What each returned value means is
    /// decided by the server, because this declaration only carries the 32-bit number back to the
    /// caller.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int CheckInstall();
    /// <summary>
    /// lMode chooses which subfolder is checked. GetSubFolder takes the same lMode, so the two
    /// calls should agree on its values.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int CheckSubFolder([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)] int lMode);
    /// <summary>
    /// A parameterless query, like CheckInstall, whose whole answer is the I4 return value. No ref
    /// argument is involved, so nothing else changes on the caller's side.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int CheckServiceStatus();
    /// <summary>
    /// Every folder getter writes its path into pGet and returns an I4 status. The path is only
    /// valid after that status has been checked.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetSfcsFolder([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Same shape as GetSfcsFolder: the status is the return value and the path arrives through the
    /// ref BSTR pGet. C# requires an assignable variable for ref, so a literal or a property cannot
    /// be passed here.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetCtrlFolder([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Follows the same out-by-ref pattern as the two getters before it. The caller passes a string
    /// variable and reads it after checking the returned I4.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetDataFolder([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// lMode is marked In, so only the caller's value travels to the server and nothing is copied
    /// back into it. pGet travels both ways and receives the folder path for that mode.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetSubFolder([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)] int lMode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// pDefault is a caller-supplied fallback passed to the server along with the section and key.
    /// The result comes back in pGet, while the return value is a status.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetRunInfoString([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pSection, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pKey, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDefault, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Unlike GetRunInfoString, the value itself comes back as the return, so here an int is a
    /// setting and not a status. The default goes in through lDefault.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetRunInfoInt([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pSection, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pKey, [global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)] int lDefault);
    /// <summary>
    /// A folder getter with the same pGet pattern as DispIds 4 to 7, but numbered 10, after the
    /// run-info getters at 8 and 9. Changing this 10 would send dispatch calls for GetViewerFolder
    /// somewhere else.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(10)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.I4)]
    int GetViewerFolder([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// DispId -552 is the standard dispatch id for AboutBox. Keep this value so that containers
    /// which look the member up by that id still find it.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void AboutBox();
}

/// <summary>
/// Dispatch interface for the SFCSLogSnedClass control. Its DispIds 1 to 9 and -552 match that
/// class one for one. FHidden keeps it out of user-facing type browsers, and the coclass interface
/// SFCSLogSned reuses its GUID.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("B61578A6-55C0-4A96-AE55-4D6478BFD1C9")]
public interface _DSFCSLogSned
{
    /// <summary>
    /// Begins the record sequence: Load, then GetRecCount, then the item getters for each record.
    /// The short sDlg is passed through as is and the int result comes back unchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int Load(short sDlg);
    /// <summary>
    /// A void member at DispId 2. It is one of three members here that return nothing, together
    /// with ResetDelInfo and AboutBox.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Release();
    /// <summary>
    /// Shares Load's signature, a short in and an int out. Either call fits a Func&lt;short,
    /// int&gt; delegate, so code can choose between loading and reloading without changing its call
    /// shape.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int Reload(short sDlg);
    /// <summary>
    /// Parameterless, and its int return is used directly as the number of records. The other
    /// int-returning members of this interface pair their return with an argument or a ref result.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecCount();
    /// <summary>
    /// lRec is an int and sItem is a short. Item numbers must therefore fit in the range -32768 to
    /// 32767, while record indexes can go up to 2147483647.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecItemString(int lRec, short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Writes the integer field into plGet by reference. C# requires a ref argument to be
    /// definitely assigned, so the caller must initialise the int, for example to 0, before the
    /// call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecItemInt(int lRec, short sItem, ref int plGet);
    /// <summary>
    /// Void and argument-free. It opens a deletion batch that AddDelInfo fills and MakeDelMission
    /// carries out.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetDelInfo();
    /// <summary>
    /// Takes one job id as a BSTR and returns an int for that id alone. A batch of three ids
    /// therefore gives three results before MakeDelMission runs.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int AddDelInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pJobID);
    /// <summary>
    /// Takes no arguments because the ids have already been handed over through AddDelInfo. Its int
    /// return is the only value it gives back.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int MakeDelMission();
    /// <summary>
    /// Reserved AboutBox id, also used on _DSFCSEnv, _DSFCSLogRecv, _DSFCSLogQue and _DSFCSLogDiff.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void AboutBox();
}

/// <summary>
/// Coclass interface. Because of ComImport together with CoClass, new SFCSLogSned() in C# creates
/// an SFCSLogSnedClass and returns it typed as this interface. It adds no members, and its GUID
/// equals that of _DSFCSLogSned.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.GuidAttribute("B61578A6-55C0-4A96-AE55-4D6478BFD1C9")]
[global::System.Runtime.InteropServices.CoClassAttribute(typeof(SFCSLogSnedClass))]
public interface SFCSLogSned : _DSFCSLogSned, _DSFCSLogSnedEvents_Event
{
}

/// <summary>
/// Managed event interface for the send-log control, hidden from COM by ComVisible(false). It
/// declares no events, so code has nothing to subscribe to through it.
/// </summary>
[global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
public interface _DSFCSLogSnedEvents_Event
{
}

/// <summary>
/// Dispatch interface for SFCSLogRecvClass, the same as _DSFCSLogSned member for member but with
/// its own GUID. Its calls reach the receive-log control and not the send-log one.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("C23059CB-F27B-46D9-9BA4-279EA980DB54")]
public interface _DSFCSLogRecv
{
    /// <summary>
    /// Loads the receive-log records that GetRecCount at DispId 4 then counts. sDlg is a short
    /// passed through unchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int Load(short sDlg);
    /// <summary>
    /// Returns void, like its send-log counterpart at the same DispId 2.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Release();
    /// <summary>
    /// Takes the same short sDlg argument as Load at DispId 1 and returns an int.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int Reload(short sDlg);
    /// <summary>
    /// The record count that a caller uses as the loop bound for the item getters at DispIds 5 and
    /// 6.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecCount();
    /// <summary>
    /// Reads one string field. pGet is ref, so a variable must be passed, not a literal or a
    /// property. The caller's previous value is replaced by what the server writes back.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecItemString(int lRec, short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Reads one int field into plGet. The field is addressed by the same lRec and sItem pair that
    /// GetRecItemString uses.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecItemInt(int lRec, short sItem, ref int plGet);
    /// <summary>
    /// The void start of a receive-log deletion batch, at the same DispId 7 as on the send-log
    /// interface.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetDelInfo();
    /// <summary>
    /// Queues one job id. pJobID only goes in, with no ref, so the caller's string stays unchanged,
    /// and the int return covers this id alone.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int AddDelInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pJobID);
    /// <summary>
    /// Acts on every id added since ResetDelInfo and takes no other input. Its int return is the
    /// only result it gives.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int MakeDelMission();
    /// <summary>
    /// Reserved AboutBox id, the same value that _DSFCSLogSned uses.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void AboutBox();
}

/// <summary>
/// Coclass interface mapped to SFCSLogRecvClass, so new SFCSLogRecv() creates the receive-log
/// control. It shares the GUID of _DSFCSLogRecv and adds no members.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.GuidAttribute("C23059CB-F27B-46D9-9BA4-279EA980DB54")]
[global::System.Runtime.InteropServices.CoClassAttribute(typeof(SFCSLogRecvClass))]
public interface SFCSLogRecv : _DSFCSLogRecv, _DSFCSLogRecvEvents_Event
{
}

/// <summary>
/// An empty event interface for the receive-log control, invisible to COM. It exposes no events.
/// </summary>
[global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
public interface _DSFCSLogRecvEvents_Event
{
}

/// <summary>
/// Dispatch interface for the print-file control, identified by its GUID. It declares no members,
/// so calls to ResetDocInfo, AddDocInfo and MakePrintMission go through the declarations on
/// SFCSPrtFileClass.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("D35C0C33-9F90-45E7-A725-465485EDDE64")]
public interface _DSFCSPrtFile
{
}

/// <summary>
/// Coclass interface that makes new SFCSPrtFile() create an SFCSPrtFileClass. It carries the same
/// GUID as _DSFCSPrtFile.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.GuidAttribute("D35C0C33-9F90-45E7-A725-465485EDDE64")]
[global::System.Runtime.InteropServices.CoClassAttribute(typeof(SFCSPrtFileClass))]
public interface SFCSPrtFile : _DSFCSPrtFile, _DSFCSPrtFileEvents_Event
{
}

/// <summary>
/// Event interface for the print-file control. It is hidden from COM and declares no events.
/// </summary>
[global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
public interface _DSFCSPrtFileEvents_Event
{
}

/// <summary>
/// Dispatch interface for the mail control. It declares no members, so the recipient, Cc and
/// attachment methods are reached through SFCSSendMailClass.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("A904AAC1-D97A-4C90-A4E5-AEE67E252F90")]
public interface _DSFCSSendMail
{
}

/// <summary>
/// Coclass interface that makes new SFCSSendMail() create an SFCSSendMailClass, under the same GUID
/// as _DSFCSSendMail.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.GuidAttribute("A904AAC1-D97A-4C90-A4E5-AEE67E252F90")]
[global::System.Runtime.InteropServices.CoClassAttribute(typeof(SFCSSendMailClass))]
public interface SFCSSendMail : _DSFCSSendMail, _DSFCSSendMailEvents_Event
{
}

/// <summary>
/// Event interface for the mail control. ComVisible(false) keeps it from COM, and it declares no
/// events.
/// </summary>
[global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
public interface _DSFCSSendMailEvents_Event
{
}

/// <summary>
/// Dispatch interface for the fax control, declaring DispIds 1 to 6. SFCSSendFaxClass declares
/// those six plus DispIds 7 to 12 and -552.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("AF0A2E2F-0176-4ADD-905A-984A0E83FADC")]
public interface _DSFCSSendFax
{
    /// <summary>
    /// The first of two separate resets on this interface. ResetDocInfo at DispId 3 handles the
    /// document list, so a completely new fax calls both.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetSendInfo();
    /// <summary>
    /// Fifteen arguments: twelve BSTR strings, then three shorts. A recipient known only by a fax
    /// number still needs all twelve strings passed, because C# gives these parameters no default
    /// values.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int AddSendInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFax, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCompany, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDivision, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pPosition, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTitle, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pTelephone, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pZipCode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAddress1, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAddress2, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFCode, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pFreeArea, short sSpeed, short sComp, short sEcm);
    /// <summary>
    /// A void reset at DispId 3 for the document list. The recipient list has its own reset at
    /// DispId 1.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetDocInfo();
    /// <summary>
    /// Adds one document name as a BSTR and returns an int for that document alone.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int AddDocInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pDocName);
    /// <summary>
    /// Takes a single short and returns void, so the caller gets no result from it. It is the only
    /// member here that passes a bare short.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SetDocInfoParam(short sParam);
    /// <summary>
    /// Four BSTR arguments in a fixed order: cover name, user info, user id, then pAcount.
    /// Recipients and documents are not arguments here, because they come from the earlier add
    /// calls.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int MakeSendMission([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pCoverName, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserInfo, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pUserID, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pAcount);
}

/// <summary>
/// Coclass interface that makes new SFCSSendFax() create an SFCSSendFaxClass. It shares the GUID of
/// _DSFCSSendFax.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.GuidAttribute("AF0A2E2F-0176-4ADD-905A-984A0E83FADC")]
[global::System.Runtime.InteropServices.CoClassAttribute(typeof(SFCSSendFaxClass))]
public interface SFCSSendFax : _DSFCSSendFax, _DSFCSSendFaxEvents_Event
{
}

/// <summary>
/// Event interface for the fax control. It is hidden from COM and declares no events.
/// </summary>
[global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
public interface _DSFCSSendFaxEvents_Event
{
}

/// <summary>
/// Dispatch interface with the same DispIds 1 to 9 as the two log interfaces, plus GetRecComStatus
/// at 10 and AboutBox at -552. It has its own GUID.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("EF768A85-0875-4131-8A18-B89DD73527EF")]
public interface _DSFCSLogQue
{
    /// <summary>
    /// Same short-in, int-out Load as on the send and receive log interfaces, at the same DispId 1.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int Load(short sDlg);
    /// <summary>
    /// Void member at DispId 2, matching Release on the other two log interfaces.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Release();
    /// <summary>
    /// Reload with the short sDlg argument, the same as at DispId 3 elsewhere.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int Reload(short sDlg);
    /// <summary>
    /// Parameterless record count. It bounds lRec for the item getters and for GetRecComStatus.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecCount();
    /// <summary>
    /// Reads a string field into pGet by lRec and sItem, in the same form as on the other log
    /// interfaces.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecItemString(int lRec, short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Reads an int field into plGet by lRec and sItem. plGet must be assigned before it is passed
    /// by ref.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecItemInt(int lRec, short sItem, ref int plGet);
    /// <summary>
    /// Void reset that begins a deletion batch for this interface.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetDelInfo();
    /// <summary>
    /// Adds one job id as a BSTR, with an int result for that id.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int AddDelInfo([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string pJobID);
    /// <summary>
    /// Runs the batch collected through AddDelInfo and takes no arguments.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(9)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int MakeDelMission();
    /// <summary>
    /// Found only on this interface. For one record lRec it writes a status into plGetStatus and
    /// also returns an int, so one call gives back two values. Unlike the item getters it takes no
    /// sItem.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(10)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecComStatus(int lRec, ref int plGetStatus);
    /// <summary>
    /// Reserved AboutBox id, placed after DispId 10 in declaration order. The binding depends on
    /// the id and not on that position.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void AboutBox();
}

/// <summary>
/// Dispatch interface whose getters take no record index. One group has Recv in its names and one
/// has Send, and both read fields by sItem alone. Two more getters each return a job id string by
/// reference.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("DB709EAB-70F9-456B-803E-0C169D06306B")]
public interface _DSFCSLogDiff
{
    /// <summary>
    /// A parameterless int getter at DispId 1 that leads the Recv group. The Recv item getters at
    /// DispIds 2 and 3 follow it.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(1)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecvAddNoti();
    /// <summary>
    /// Like GetRecItemString on the log interfaces, but without lRec, so sItem alone selects the
    /// field written into pGet.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(2)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecvRecItemString(short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// The int counterpart of GetRecvRecItemString. It writes into plGet, which must be assigned
    /// before the call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(3)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecvRecItemInt(short sItem, ref int plGet);
    /// <summary>
    /// The Send-side twin of GetRecvAddNoti, at DispId 4, where the Send group begins.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(4)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetSendAddNoti();
    /// <summary>
    /// Send-side string reader. sItem selects the field, and pGet receives it by reference.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(5)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetSendRecItemString(short sItem, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGet);
    /// <summary>
    /// Send-side int reader, shaped like GetRecvRecItemInt, with plGet passed by reference.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(6)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetSendRecItemInt(short sItem, ref int plGet);
    /// <summary>
    /// Returns an int and also fills pGetJobID by reference with a job id string. The caller
    /// therefore reads both values after one call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(7)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetRecvDelNoti([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGetJobID);
    /// <summary>
    /// The Send-side twin of GetRecvDelNoti, returning a job id through pGetJobID.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(8)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int GetSendDelNoti([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string pGetJobID);
    /// <summary>
    /// Reserved AboutBox id, shared with the other log dispatch interfaces.
    /// </summary>
    [global::System.Runtime.InteropServices.DispIdAttribute(-552)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void AboutBox();
}

/// <summary>
/// Event dispinterface that declares no event methods. Unlike the control dispatch interfaces it is
/// marked FDispatchable without FHidden.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("1C5C7B4D-2661-4EF5-B5EB-B47F2CFE8BCA")]
public interface _DSFCSEnvEvents
{
}

/// <summary>
/// Event dispinterface paired by name with _DSFCSLogQue. It declares no members.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("82439B90-793B-4EAF-AE4A-279DC5B1B102")]
public interface _DSFCSLogQueEvents
{
}

/// <summary>
/// Named in SFCSLogSnedClass's ComSourceInterfaces string, whose names are separated by a null
/// character and closed by a double null. It declares no event methods, so the send-log control
/// exposes no callbacks here.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("3CCE4726-13D3-4394-B6AB-E49DB0A2F41C")]
public interface _DSFCSLogSnedEvents
{
}

/// <summary>
/// The source interface that SFCSLogRecvClass names in its ComSourceInterfaces attribute. It is
/// empty, so no receive-log events can be handled.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("EB6773DA-AB02-452E-8716-A53A2997E44D")]
public interface _DSFCSLogRecvEvents
{
}

/// <summary>
/// Event dispinterface paired by name with _DSFCSLogDiff. It has its own GUID and no members.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("10F23C8E-98F9-4A7C-A735-6D7E81ECADC9")]
public interface _DSFCSLogDiffEvents
{
}

/// <summary>
/// The source interface that SFCSSendFaxClass lists in ComSourceInterfaces. It declares no event
/// methods.
/// </summary>
[global::System.Runtime.InteropServices.ComImportAttribute]
[global::System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
[global::System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
[global::System.Runtime.InteropServices.GuidAttribute("58CD5E09-D40D-4650-9822-C49DB6DF4734")]
public interface _DSFCSSendFaxEvents
{
}


}
