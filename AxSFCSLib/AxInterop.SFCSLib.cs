/*
 * Wraps six SFCSLib ActiveX controls as Windows Forms AxHost controls so that managed code can
 * call them. Each wrapper keeps the control's dispatch interface in its ocx field. AxHost fills
 * that field through AttachInterfaces once it has created the control from the CLSID; off Windows
 * NT, the overridden CreateHandle fills it from a ProgID instead. Every public method tests ocx,
 * throws InvalidActiveXStateException while it is null, and otherwise forwards its arguments
 * unchanged and hands back the control's result. CreateSink connects a per-control multicaster to
 * the control's event interface, DetachSink disconnects it, and exceptions in these hooks and in
 * AttachInterfaces are swallowed.
 */
namespace AxSFCSLib
{
    using System;
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;

	
	/// <summary>
	/// AxHost 类封装给定控件的激活 Microsoft
	/// ActiveX 控件的属性、方法和事件。因为 ActiveX
	/// 控件通常至少使用成百上千的方法和属性，所以
	/// 不可能在这里列出所有。相反，由您负责以
	/// 指定适合您的应用程序需要的成员。
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{6952f734-d439-428f-a663-1cb315c2ac86}")]
	[DesignTimeVisible(true)]
public class AxSFCSEnv : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Dispatch interface of the hosted control, and the only state the public methods use. It
		/// is null until AttachInterfaces or CreateHandle assigns it.
		/// </summary>
		private SFCSLib._DSFCSEnv ocx;
        /// <summary>
        /// Sink object handed to the connection point in CreateSink; each CreateSink call builds a
        /// new one.
        /// </summary>
        private AxSFCSEnvEventMulticaster eventMulticaster;
        /// <summary>
        /// Connection handle from CreateSink that DetachSink uses to disconnect. It stays null if
        /// no connection was ever made.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// AxHost creates the control from this CLSID string, which is the same value as the
		/// ClsidAttribute on the class. SetAboutBoxDelegate routes the host's About verb to
		/// AboutBox.
		/// </summary>
		public AxSFCSEnv() : base("6952f734-d439-428f-a663-1cb315c2ac86")
		{
			SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}

	
		public virtual int CheckInstall()
		{
			// Each wrapper method begins with this guard, so a call made before the control exists
			// fails at once instead of dereferencing null.
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CheckInstall", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The int comes straight from the control; the wrapper neither interprets nor checks
			// it.
			int ret = ocx.CheckInstall();
			return ret;
		}

	
		/// <summary>
		/// 磁盘检查
		/// </summary>
		/// <param name="lMode">0 - (RUN), 1 - (LOG), 2 - (GETFILE), 3 - (PUTFILE).</param>
		public virtual int CheckSubFolder(int lMode)
		{
			// lMode is not range-checked here, so values other than the four listed above reach
			// the control as they are.
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CheckSubFolder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The control decides what a mode outside 0 to 3 produces; this line only forwards it.
			int ret = ocx.CheckSubFolder(lMode);
			return ret;
		}

	
		/// <summary>
		/// Check SFCS service status, If SFCS doesn't run, SFCS service will run.
		/// </summary>
		public virtual int CheckServiceStatus()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CheckServiceStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Whether the service is started is decided inside the control; the wrapper waits for
			// the call to return and passes back its int.
			int ret = ocx.CheckServiceStatus();
			return ret;
		}

	
		/// <param name="pGet">SFCS路径.</param>
		public virtual int GetSfcsFolder(ref string pGet)
		{
			// Same guard pattern; GetSfcsFolder and the other folder getters differ only in the
			// control method they call.
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSfcsFolder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// pGet is passed by ref, so the control writes the path into the caller's variable,
			// and the status comes back separately as the int.
			int ret = ocx.GetSfcsFolder(ref pGet);
			return ret;
		}

	
		/// <param name="pGet">求能取控制路径.</param>
		public virtual int GetCtrlFolder(ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCtrlFolder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Same ref pattern as GetSfcsFolder: the path arrives in pGet, not in the return
			// value.
			int ret = ocx.GetCtrlFolder(ref pGet);
			return ret;
		}

	
		/// <param name="pGet">求能取制造数据文件区路径.</param>
		public virtual int GetDataFolder(ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDataFolder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The data folder path comes back through pGet; the returned int is only the control's
			// status.
			int ret = ocx.GetDataFolder(ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 求能取子路径
		/// </summary>
		/// <param name="lMode">0 - (RUN), 1 - (LOG), 2 - (GETFILE), 3 - (PUTFILE).</param>
		/// <param name="pGet">对应模式路径.</param>
		public virtual int GetSubFolder(int lMode, ref string pGet)
		{
			// lMode uses the same four values as CheckSubFolder, and here too it is not
			// range-checked.
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSubFolder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The folder for the chosen mode is written into pGet; for example, lMode 1 asks for
			// the LOG folder.
			int ret = ocx.GetSubFolder(lMode, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 通过KEY取得String值
		/// </summary>
		/// <param name="pSection">KEY值组.</param>
		/// <param name="pKey">KEY值.</param>
		/// <param name="pDefault">如果取不出，返回的数据.</param>
		/// <param name="pGet">数据.</param>
		public virtual int GetRunInfoString(string pSection, string pKey, string pDefault, ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRunInfoString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// No fallback happens in this wrapper; pDefault is only handed to the control, which
			// is what puts it into pGet when the key can't be read.
			int ret = ocx.GetRunInfoString(pSection, pKey, pDefault, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 通过KEY取得int值
		/// </summary>
		/// <param name="pSection">KEY值组.</param>
		/// <param name="pKey">KEY值.</param>
		/// <param name="lDefault">如果取不出，返回的数据.</param>
		public virtual int GetRunInfoInt(string pSection, string pKey, int lDefault)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRunInfoInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Unlike GetRunInfoString, the value itself is the return value here rather than
			// arriving through a ref parameter, so there is no separate status.
			int ret = ocx.GetRunInfoInt(pSection, pKey, lDefault);
			return ret;
		}

	
		/// <param name="pGet">查看器路径.</param>
		public virtual int GetViewerFolder(ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetViewerFolder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The viewer path arrives in pGet by ref, like the other folder getters.
			int ret = ocx.GetViewerFolder(ref pGet);
			return ret;
		}


		/// <summary>
		/// 显示对话框
		/// </summary>
		public virtual void AboutBox()
		{
			// AboutBox is also reached through the About verb registered in the constructor, and
			// like the other methods it throws while ocx is null.
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		/// <summary>
		/// AxHost calls this to hook up events after the control is created. A new multicaster is
		/// built and connected to the control's connection point for _DSFCSEnvEvents. Any
		/// exception, including one from ocx still being null, is swallowed, and the control then
		/// runs without an event connection.
		/// </summary>
		protected override void CreateSink()
		{
			try 
            {
                // The multicaster is created before the cookie because ConnectionPointCookie needs
                // the sink object to register.
                eventMulticaster = new AxSFCSEnvEventMulticaster(this);
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(SFCSLib._DSFCSEnvEvents));
			}
			catch (Exception) 
			{
			}
		}

		/// <summary>
		/// AxHost calls this when it lets go of the control's events. If CreateSink never set
		/// cookie, the call below meets null and that exception is swallowed like any other.
		/// </summary>
		protected override void DetachSink()
		{
			try 
			{
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}

		/// <summary>
		/// ActiveX is hosted on Windows only. Elsewhere the control makes no window and takes its
		/// object from the class registered under its ProgID. A failure is swallowed as in
		/// AttachInterfaces, so ocx stays null and calls throw InvalidActiveXStateException.
		/// </summary>
		protected override void CreateHandle()
		{
			// Environment.OSVersion.Platform reports Win32NT on NT-based Windows, and that case
			// goes through the normal AxHost window creation.
			if (Environment.OSVersion.Platform == PlatformID.Win32NT)
			{
				base.CreateHandle();
				return;
			}
			try 
			{
				// The null check stops a repeated CreateHandle from replacing an object already
				// obtained. An empty server name makes CreateObject create the object on the local
				// machine.
				if (ocx == null) ocx = (SFCSLib._DSFCSEnv)Microsoft.VisualBasic.Interaction.CreateObject("SFCSLib.SFCSEnv.1", "");
			}
			catch (Exception) 
			{
			}
		}

		/// <summary>
		/// AxHost calls this once the control object exists, so ocx can be set before any wrapper
		/// method is used.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try 
			{
				// GetOcx returns the object AxHost created. If the cast to _DSFCSEnv fails, the
				// exception is swallowed and ocx keeps its earlier value.
				ocx = (SFCSLib._DSFCSEnv)GetOcx();
			}
			catch (Exception) 
			{
			}
		}

	
	}

	/// <summary>
	/// Summary description for _DSFCSEnvEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxSFCSEnvEventMulticaster : SFCSLib._DSFCSEnvEvents
	{
		private AxSFCSEnv parent;

		/// <summary>
		/// One multicaster is made per CreateSink call and holds the wrapper that created it.
		/// </summary>
		public AxSFCSEnvEventMulticaster(AxSFCSEnv parent)
		{
	        this.parent = parent;
		}
	}



	/// <summary>
	/// AxHost 类封装给定控件的激活 Microsoft
	/// ActiveX 控件的属性、方法和事件。因为 ActiveX
	/// 控件通常至少使用成百上千的方法和属性，所以
	/// 不可能在这里列出所有。相反，由您负责以
	/// 指定适合您的应用程序需要的成员。
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{6d47a8a9-a14a-4ef7-9d51-5d5f53dafd56}")]
	[DesignTimeVisible(true)]
	public class AxSFCSLogQue : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Dispatch interface of the log queue control. Off Windows NT nothing assigns it, because
		/// this wrapper has no CreateHandle override.
		/// </summary>
		private SFCSLib._DSFCSLogQue ocx;
        private AxSFCSLogQueEventMulticaster eventMulticaster;
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// CLSID string for AxHost, the same value as the ClsidAttribute; the About verb is wired
		/// to AboutBox as in AxSFCSEnv.
		/// </summary>
		public AxSFCSLogQue() : base("6d47a8a9-a14a-4ef7-9d51-5d5f53dafd56")
		{
			SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}

	
		/// <summary>
		/// 读取文件
		/// </summary>
		/// <param name="sDlg">机种</param>
		public virtual int Load(short sDlg)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Load", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// sDlg is forwarded as a short. The wrapper keeps no records of its own, so all loaded
			// data stays inside the control.
			int ret = ocx.Load(sDlg);
			return ret;
		}

	
		/// <summary>
		/// 释放内存
		/// </summary>
		public virtual void Release()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Release", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The wrapper still holds ocx after Release, so later calls are forwarded to the
			// control as before; it does not track what was released.
			ocx.Release();
		}

	
		/// <summary>
		/// 读取文件
		/// </summary>
		/// <param name="sDlg">机种</param>
		public virtual int Reload(short sDlg)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reload", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Same signature and forwarding as Load, so any difference between the two lies inside
			// the control.
			int ret = ocx.Reload(sDlg);
			return ret;
		}

		public virtual int GetRecCount()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The count is not cached; each call asks the control again.
			int ret = ocx.GetRecCount();
			return ret;
		}

	
		/// <summary>
		/// 得到指定字段的内容
		/// </summary>
		/// <param name="lRec">记录行数</param>
		/// <param name="sItem">指定字段</param>
		/// <param name="pGet">返回内容(不能是NULL)</param>
		public virtual int GetRecItemString(int lRec, short sItem, ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecItemString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// lRec and sItem reach the control unchecked, and the field text is written into pGet
			// by ref.
			int ret = ocx.GetRecItemString(lRec, sItem, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 得到指定字段的内容
		/// </summary>
		/// <param name="lRec">记录行数</param>
		/// <param name="sItem">指定字段</param>
		/// <param name="plGet">返回内容(不能是NULL)</param>
		public virtual int GetRecItemInt(int lRec, short sItem, ref int plGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecItemInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// plGet is written through ref; whatever the control leaves there is what the caller
			// sees.
			int ret = ocx.GetRecItemInt(lRec, sItem, ref plGet);
			return ret;
		}

	
		/// <summary>
		/// 清除删除条件
		/// </summary>
		public virtual void ResetDelInfo()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetDelInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Following the summaries, a delete request is built with ResetDelInfo, then
			// AddDelInfo for each job ID, then MakeDelMission. The wrapper forwards each step and
			// does not enforce that order.
			ocx.ResetDelInfo();
		}

	
		/// <summary>
		/// 	设定删除条件
		/// </summary>
		public virtual int AddDelInfo(string pJobID)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddDelInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// pJobID is forwarded as given; the wrapper does not check it for null or for
			// duplicates.
			int ret = ocx.AddDelInfo(pJobID);
			return ret;
		}

	
		/// <summary>
		/// 创建删除要求
		/// </summary>
		public virtual int MakeDelMission()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MakeDelMission", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Builds the request from the conditions the control holds at this moment.
			int ret = ocx.MakeDelMission();
			return ret;
		}

	
		/// <summary>
		/// 	查询此条记录的发送状态
		/// </summary>
		/// <param name="lRec">记录的序号</param>
		/// <param name="plGetStatus">状态GOOD or BAD</param>
		public virtual int GetRecComStatus(int lRec, ref int plGetStatus)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecComStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The status arrives in plGetStatus by ref; the int returned is the control's own
			// result, separate from that status.
			int ret = ocx.GetRecComStatus(lRec, ref plGetStatus);
			return ret;
		}


		/// <summary>
		/// 显示对话框
		/// </summary>
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		/// <summary>
		/// Same event hookup as AxSFCSEnv, using _DSFCSLogQueEvents; a failure leaves the control
		/// without events.
		/// </summary>
		protected override void CreateSink()
		{
			try 
            {
                eventMulticaster = new AxSFCSLogQueEventMulticaster(this);
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(SFCSLib._DSFCSLogQueEvents));
			}
			catch (Exception) 
			{
			}
		}

		/// <summary>
		/// Swallows the exception from a null or already broken connection, so teardown continues.
		/// </summary>
		protected override void DetachSink()
		{
			try 
			{
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try 
			{
				// A failed cast leaves ocx unset, and every public method then throws
				// InvalidActiveXStateException.
				ocx = (SFCSLib._DSFCSLogQue)GetOcx();
			}
			catch (Exception) 
			{
			}
		}

	
	}

	/// <summary>
	/// Summary description for _DSFCSLogQueEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxSFCSLogQueEventMulticaster : SFCSLib._DSFCSLogQueEvents
	{
		private AxSFCSLogQue parent;

		/// <summary>
		/// Stores the owning wrapper; one multicaster is made per CreateSink call.
		/// </summary>
		public AxSFCSLogQueEventMulticaster(AxSFCSLogQue parent)
		{
	        this.parent = parent;
		}
	}



	/// <summary>
	/// AxHost 类封装给定控件的激活 Microsoft
	/// ActiveX 控件的属性、方法和事件。因为 ActiveX
	/// 控件通常至少使用成百上千的方法和属性，所以
	/// 不可能在这里列出所有。相反，由您负责以
	/// 指定适合您的应用程序需要的成员。
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{409a4e39-6249-43ee-ac41-d285ad07c429}")]
	[DesignTimeVisible(true)]
public class AxSFCSLogSned : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Dispatch interface of the send log control. This wrapper has the same forwarding members
		/// as AxSFCSLogQue except GetRecComStatus.
		/// </summary>
		private SFCSLib._DSFCSLogSned ocx;
        private AxSFCSLogSnedEventMulticaster eventMulticaster;
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// AxHost creates this control from the CLSID string, which matches the class attribute.
		/// </summary>
		public AxSFCSLogSned() : base("409a4e39-6249-43ee-ac41-d285ad07c429")
		{
			SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}

	
		/// <summary>
		/// 读取文件
		/// </summary>
		/// <param name="sDlg">机种</param>
		public virtual int Load(short sDlg)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Load", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// sDlg goes to the control as a short, and the loaded data stays inside the control.
			int ret = ocx.Load(sDlg);
			return ret;
		}

	
		/// <summary>
		/// 释放内存
		/// </summary>
		public virtual void Release()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Release", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// ocx is kept after Release, so the wrapper forwards later calls as before.
			ocx.Release();
		}

	
		/// <summary>
		/// 读取文件
		/// </summary>
		/// <param name="sDlg">机种</param>
		public virtual int Reload(short sDlg)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reload", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Forwarded exactly like Load.
			int ret = ocx.Reload(sDlg);
			return ret;
		}

		public virtual int GetRecCount()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Not cached; each call asks the control.
			int ret = ocx.GetRecCount();
			return ret;
		}

	
		/// <summary>
		/// 得到指定字段的内容
		/// </summary>
		/// <param name="lRec">记录行数</param>
		/// <param name="sItem">指定字段</param>
		/// <param name="pGet">返回内容(不能是NULL)</param>
		public virtual int GetRecItemString(int lRec, short sItem, ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecItemString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Record and field indices are passed unchecked, and the text comes back through pGet.
			int ret = ocx.GetRecItemString(lRec, sItem, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 得到指定字段的内容
		/// </summary>
		/// <param name="lRec">记录行数</param>
		/// <param name="sItem">指定字段</param>
		/// <param name="plGet">返回内容(不能是NULL)</param>
		public virtual int GetRecItemInt(int lRec, short sItem, ref int plGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecItemInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The integer field value comes back in plGet by ref.
			int ret = ocx.GetRecItemInt(lRec, sItem, ref plGet);
			return ret;
		}

	
		/// <summary>
		/// 清除删除条件
		/// </summary>
		public virtual void ResetDelInfo()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetDelInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Clears the delete conditions held in the control, which is the first step before
			// AddDelInfo and MakeDelMission.
			ocx.ResetDelInfo();
		}

	
		/// <summary>
		/// 	设定删除条件
		/// </summary>
		public virtual int AddDelInfo(string pJobID)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddDelInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The job ID is forwarded unchanged.
			int ret = ocx.AddDelInfo(pJobID);
			return ret;
		}

	
		/// <summary>
		/// 创建删除要求
		/// </summary>
		public virtual int MakeDelMission()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MakeDelMission", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Uses whatever delete conditions the control holds when this is called.
			int ret = ocx.MakeDelMission();
			return ret;
		}


		/// <summary>
		/// 显示对话框
		/// </summary>
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		protected override void CreateSink()
		{
			try 
            {
                eventMulticaster = new AxSFCSLogSnedEventMulticaster(this);
                // Connects to _DSFCSLogSnedEvents; errors are swallowed.
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(SFCSLib._DSFCSLogSnedEvents));
			}
			catch (Exception) 
			{
			}
		}

		protected override void DetachSink()
		{
			try 
			{
				// A null cookie is tolerated here, because the exception is caught.
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try 
			{
				// A failed cast leaves ocx unset, so the wrapper methods throw.
				ocx = (SFCSLib._DSFCSLogSned)GetOcx();
			}
			catch (Exception) 
			{
			}
		}

	
	}

	/// <summary>
	/// Summary description for _DSFCSLogSnedEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxSFCSLogSnedEventMulticaster : SFCSLib._DSFCSLogSnedEvents
	{
		private AxSFCSLogSned parent;

		/// <summary>
		/// Stores the owning wrapper.
		/// </summary>
		public AxSFCSLogSnedEventMulticaster(AxSFCSLogSned parent)
		{
	        this.parent = parent;
		}
	}



	/// <summary>
	/// AxHost 类封装给定控件的激活 Microsoft
	/// ActiveX 控件的属性、方法和事件。因为 ActiveX
	/// 控件通常至少使用成百上千的方法和属性，所以
	/// 不可能在这里列出所有。相反，由您负责以
	/// 指定适合您的应用程序需要的成员。
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{4b067c5b-7226-407f-b29a-5cb60531fb0d}")]
	[DesignTimeVisible(true)]
	public class AxSFCSLogRecv : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Dispatch interface of the receive log control; its members mirror AxSFCSLogSned.
		/// </summary>
		private SFCSLib._DSFCSLogRecv ocx;
        private AxSFCSLogRecvEventMulticaster eventMulticaster;
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// AxHost creates this control from the CLSID string given here.
		/// </summary>
		public AxSFCSLogRecv() : base("4b067c5b-7226-407f-b29a-5cb60531fb0d")
		{
			SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}

	
		/// <summary>
		/// 读取文件
		/// </summary>
		/// <param name="sDlg">机种</param>
		public virtual int Load(short sDlg)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Load", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Forwards sDlg; the records stay in the control.
			int ret = ocx.Load(sDlg);
			return ret;
		}

	
		/// <summary>
		/// 释放内存
		/// </summary>
		public virtual void Release()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Release", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// ocx is kept, so calls after Release still reach the control.
			ocx.Release();
		}

	
		/// <summary>
		/// 读取文件
		/// </summary>
		/// <param name="sDlg">机种</param>
		public virtual int Reload(short sDlg)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Reload", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Forwarded like Load.
			int ret = ocx.Reload(sDlg);
			return ret;
		}

		public virtual int GetRecCount()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Each call asks the control for the current count.
			int ret = ocx.GetRecCount();
			return ret;
		}

	
		/// <summary>
		/// 得到指定字段的内容
		/// </summary>
		/// <param name="lRec">记录行数</param>
		/// <param name="sItem">指定字段</param>
		/// <param name="pGet">返回内容(不能是NULL)</param>
		public virtual int GetRecItemString(int lRec, short sItem, ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecItemString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The field text arrives through pGet; lRec and sItem are not checked here.
			int ret = ocx.GetRecItemString(lRec, sItem, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 得到指定字段的内容
		/// </summary>
		/// <param name="lRec">记录行数</param>
		/// <param name="sItem">指定字段</param>
		/// <param name="plGet">返回内容(不能是NULL)</param>
		public virtual int GetRecItemInt(int lRec, short sItem, ref int plGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecItemInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// plGet receives the integer field by ref.
			int ret = ocx.GetRecItemInt(lRec, sItem, ref plGet);
			return ret;
		}

	
		/// <summary>
		/// 清除删除条件
		/// </summary>
		public virtual void ResetDelInfo()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetDelInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Starts a new set of delete conditions inside the control.
			ocx.ResetDelInfo();
		}

	
		/// <summary>
		/// 	设定删除条件
		/// </summary>
		public virtual int AddDelInfo(string pJobID)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddDelInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Adds one job ID condition, forwarded unchanged.
			int ret = ocx.AddDelInfo(pJobID);
			return ret;
		}

	
		/// <summary>
		/// 创建删除要求
		/// </summary>
		public virtual int MakeDelMission()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MakeDelMission", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Builds the delete request from the conditions gathered so far.
			int ret = ocx.MakeDelMission();
			return ret;
		}


		/// <summary>
		/// 显示对话框
		/// </summary>
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		protected override void CreateSink()
		{
			try 
            {
                eventMulticaster = new AxSFCSLogRecvEventMulticaster(this);
                // Connects to _DSFCSLogRecvEvents; errors are swallowed.
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(SFCSLib._DSFCSLogRecvEvents));
			}
			catch (Exception) 
			{
			}
		}

		protected override void DetachSink()
		{
			try 
			{
				// Disconnect failures, including a never-set cookie, are swallowed.
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try 
			{
				// If this cast fails, ocx stays unset.
				ocx = (SFCSLib._DSFCSLogRecv)GetOcx();
			}
			catch (Exception) 
			{
			}
		}

	
	}

	/// <summary>
	/// Summary description for _DSFCSLogRecvEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxSFCSLogRecvEventMulticaster : SFCSLib._DSFCSLogRecvEvents
	{
		private AxSFCSLogRecv parent;

		/// <summary>
		/// Stores the owning wrapper.
		/// </summary>
		public AxSFCSLogRecvEventMulticaster(AxSFCSLogRecv parent)
		{
	        this.parent = parent;
		}
	}



	/// <summary>
	/// AxHost 类封装给定控件的激活 Microsoft
	/// ActiveX 控件的属性、方法和事件。因为 ActiveX
	/// 控件通常至少使用成百上千的方法和属性，所以
	/// 不可能在这里列出所有。相反，由您负责以
	/// 指定适合您的应用程序需要的成员。
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{4a794f3d-fcc4-42b4-9376-212bbaf9d25f}")]
	[DesignTimeVisible(true)]
	public class AxSFCSLogDiff : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Dispatch interface of the control that reports send and receive log changes.
		/// </summary>
		private SFCSLib._DSFCSLogDiff ocx;
        private AxSFCSLogDiffEventMulticaster eventMulticaster;
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// AxHost creates this control from the CLSID string given here.
		/// </summary>
		public AxSFCSLogDiff() : base("4a794f3d-fcc4-42b4-9376-212bbaf9d25f")
		{
			SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}

	
		public virtual int GetRecvAddNoti()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecvAddNoti", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Returns the control's int as is.
			int ret = ocx.GetRecvAddNoti();
			return ret;
		}

	
		/// <summary>
		/// 从接收文件中获取用户数据
		/// </summary>
		/// <param name="sItem">SFCS队列定义的接收文件字段名</param>
		/// <param name="pGet">取出的数据放到这里</param>
		public virtual int GetRecvRecItemString(short sItem, ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecvRecItemString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Only a field number is taken, with no record index, so which record is read is
			// decided inside the control; the text arrives in pGet.
			int ret = ocx.GetRecvRecItemString(sItem, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 从接收文件中获取用户数据
		/// </summary>
		/// <param name="sItem">SFCS队列定义的接收文件字段名</param>
		/// <param name="plGet">取出的数据放到这里</param>
		public virtual int GetRecvRecItemInt(short sItem, ref int plGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecvRecItemInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Integer form of GetRecvRecItemString; the value comes back in plGet.
			int ret = ocx.GetRecvRecItemInt(sItem, ref plGet);
			return ret;
		}

	
		public virtual int GetSendAddNoti()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSendAddNoti", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Send-side counterpart of GetRecvAddNoti, forwarded the same way.
			int ret = ocx.GetSendAddNoti();
			return ret;
		}

	
		/// <summary>
		/// 从发送文件中获取用户数据
		/// </summary>
		/// <param name="sItem">SFCS队列定义的发送文件字段名</param>
		/// <param name="pGet">取出的数据放到这里</param>
		public virtual int GetSendRecItemString(short sItem, ref string pGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSendRecItemString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The field of the send file is read by field number only, with the text returned in
			// pGet.
			int ret = ocx.GetSendRecItemString(sItem, ref pGet);
			return ret;
		}

	
		/// <summary>
		/// 从发送文件中获取用户数据
		/// </summary>
		/// <param name="sItem">SFCS队列定义的发送文件字段名</param>
		/// <param name="plGet">取出的数据放到这里</param>
		public virtual int GetSendRecItemInt(short sItem, ref int plGet)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSendRecItemInt", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The integer field comes back in plGet by ref.
			int ret = ocx.GetSendRecItemInt(sItem, ref plGet);
			return ret;
		}

	
		public virtual int GetRecvDelNoti(ref string pGetJobID)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRecvDelNoti", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// A job ID string is written into pGetJobID by ref; the int is the control's separate
			// result.
			int ret = ocx.GetRecvDelNoti(ref pGetJobID);
			return ret;
		}

	
		public virtual int GetSendDelNoti(ref string pGetJobID)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSendDelNoti", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Send-side counterpart of GetRecvDelNoti.
			int ret = ocx.GetSendDelNoti(ref pGetJobID);
			return ret;
		}


		/// <summary>
		/// 显示对话框
		/// </summary>
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		protected override void CreateSink()
		{
			try 
            {
                eventMulticaster = new AxSFCSLogDiffEventMulticaster(this);
                // Connects to _DSFCSLogDiffEvents; a failure leaves the control without events.
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(SFCSLib._DSFCSLogDiffEvents));
			}
			catch (Exception) 
			{
			}
		}

		protected override void DetachSink()
		{
			try 
			{
				// Exceptions from disconnecting are swallowed.
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try 
			{
				// If this cast fails, ocx stays unset and calls throw.
				ocx = (SFCSLib._DSFCSLogDiff)GetOcx();
			}
			catch (Exception) 
			{
			}
		}

	
	}

	/// <summary>
	/// Summary description for _DSFCSLogDiffEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxSFCSLogDiffEventMulticaster : SFCSLib._DSFCSLogDiffEvents
	{
		private AxSFCSLogDiff parent;

		/// <summary>
		/// Stores the owning wrapper.
		/// </summary>
		public AxSFCSLogDiffEventMulticaster(AxSFCSLogDiff parent)
		{
	        this.parent = parent;
		}
	}



	/// <summary>
	/// AxHost 类封装给定控件的激活 Microsoft
	/// ActiveX 控件的属性、方法和事件。因为 ActiveX
	/// 控件通常至少使用成百上千的方法和属性，所以
	/// 不可能在这里列出所有。相反，由您负责以
	/// 指定适合您的应用程序需要的成员。
	/// </summary>
	[System.Windows.Forms.AxHost.ClsidAttribute("{d073e414-9992-4c02-9c5b-bf771408804c}")]
	[DesignTimeVisible(true)]
	public class AxSFCSSendFax : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Dispatch interface of the fax control. It can also be set by CreateHandle when not
		/// running on Windows NT.
		/// </summary>
		private SFCSLib._DSFCSSendFax ocx;
        private AxSFCSSendFaxEventMulticaster eventMulticaster;
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// Only the CLSID is passed here; this wrapper registers no About box delegate.
		/// </summary>
		public AxSFCSSendFax() : base("d073e414-9992-4c02-9c5b-bf771408804c")
		{
		}

	
		public virtual void ResetSendInfo()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetSendInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Empties the recipient list in the control before a new send is prepared.
			ocx.ResetSendInfo();
		}

	
		public virtual int AddSendInfo(string pFax, string pCompany, string pDivision, string pPosition, string pName, string pTitle, string pTelephone, string pZipCode, string pAddress1, string pAddress2, string pFCode, string pFreeArea, short sSpeed, short sComp, short sEcm)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddSendInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The recipients accumulate until ResetSendInfo.
			int ret = ocx.AddSendInfo(pFax, pCompany, pDivision, pPosition, pName, pTitle, pTelephone, pZipCode, pAddress1, pAddress2, pFCode, pFreeArea, sSpeed, sComp, sEcm);
			// The returned int comes from the control; all fifteen arguments are forwarded in
			// order and unchecked.
			return ret;
		}

	
		public virtual void ResetDocInfo()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetDocInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Empties the document list in the control.
			ocx.ResetDocInfo();
		}

	
		public virtual int AddDocInfo(string pDocName)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddDocInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// The documents accumulate until ResetDocInfo.
			int ret = ocx.AddDocInfo(pDocName);
			// The document name is forwarded unchanged, and the control's result is returned.
			return ret;
		}

	
		public virtual void SetDocInfoParam(short sParam)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDocInfoParam", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// sParam is forwarded with no range check.
			ocx.SetDocInfoParam(sParam);
		}

	
		public virtual int MakeSendMission(string pCoverName, string pUserInfo, string pUserID, string pAcount)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MakeSendMission", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Uses the recipients and documents gathered since the last resets.
			int ret = ocx.MakeSendMission(pCoverName, pUserInfo, pUserID, pAcount);
			// The four strings reach the control unchanged; null is not replaced with an empty
			// string here.
			return ret;
		}

		protected override void CreateSink()
		{
			try 
            {
                eventMulticaster = new AxSFCSSendFaxEventMulticaster(this);
                // Connects to _DSFCSSendFaxEvents; errors are swallowed.
                cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(SFCSLib._DSFCSSendFaxEvents));
			}
			catch (Exception) 
			{
			}
		}

		protected override void DetachSink()
		{
			try 
			{
				// A never-set cookie makes Disconnect fail, and that exception is caught.
				cookie.Disconnect();
			} 
			catch (Exception) 
			{
			}
		}

		/// <summary>
		/// ActiveX is hosted on Windows only. Elsewhere the control makes no window and takes its
		/// object from the class registered under its ProgID. A failure is swallowed as in
		/// AttachInterfaces, so ocx stays null and calls throw InvalidActiveXStateException.
		/// </summary>
		protected override void CreateHandle()
		{
			// On Windows NT, window creation is left entirely to AxHost.
			if (Environment.OSVersion.Platform == PlatformID.Win32NT)
			{
				base.CreateHandle();
				return;
			}
			try 
			{
				// Uses the fax control's ProgID. Because of the null check, an object already in
				// ocx is kept.
				if (ocx == null) ocx = (SFCSLib._DSFCSSendFax)Microsoft.VisualBasic.Interaction.CreateObject("SFCSLib.SFCSSendFax.1", "");
			}
			catch (Exception) 
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try 
			{
				// A failed cast leaves ocx as it was.
				ocx = (SFCSLib._DSFCSSendFax)GetOcx();
			}
			catch (Exception) 
			{
			}
		}

	
	}

	/// <summary>
	/// Summary description for _DSFCSSendFaxEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxSFCSSendFaxEventMulticaster : SFCSLib._DSFCSSendFaxEvents
	{
		private AxSFCSSendFax parent;

		/// <summary>
		/// Stores the owning wrapper; one multicaster is made per CreateSink call.
		/// </summary>
		public AxSFCSSendFaxEventMulticaster(AxSFCSSendFax parent)
		{
	        this.parent = parent;
		}
	}
}
