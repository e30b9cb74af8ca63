/*
 * Wraps two COM ActiveX controls, a file dialog and a logon control, as Windows Forms AxHost
 * controls. AxHost creates each control from its class id and then calls AttachInterfaces, which
 * casts the underlying object to a typed COM interface stored in ocx. From then on every property
 * and method forwards to ocx, and throws InvalidActiveXStateException while ocx is still null.
 * Events run the other way: CreateSink connects a multicaster object to the control's connection
 * point. The file dialog's multicaster turns each OnSelectionChanged callback into an argument
 * object, raises the managed event, and copies the possibly replaced selected object back to COM.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using CrystalFileDialogLib;


namespace AxCrystalFileDialogLib {
	
	/// <summary>
	/// The class id in ClsidAttribute and the one passed to the base constructor name the same COM
	/// class, so changing one means changing both. DefaultEvent names OnSelectionChanged as the
	/// event a designer wires up by default.
	/// </summary>
	[DefaultEvent("OnSelectionChanged"), DesignTimeVisible(true), System.Windows.Forms.AxHost.ClsidAttribute("{cde64e8e-6975-4c88-b3c6-db549f2981b6}")]
	public class AxFileDialog : AxHost {
		/// <summary>
		/// Typed interface to the hosted dialog. It is null until AttachInterfaces succeeds and
		/// stays null if the cast there fails, because that exception is swallowed; this is why
		/// every member checks it first.
		/// </summary>
		private CrystalFileDialogLib.ISFileDialogEx  ocx;
		/// <summary>
		/// Sink object created in CreateSink and passed to the connection point; this field keeps a
		/// reference to it while the connection is open.
		/// </summary>
		private AxFileDialogEventMulticaster eventMulticaster = null;
		/// <summary>
		/// Connection created in CreateSink and closed by DetachSink. If CreateSink failed it stays
		/// null, and the exception that Disconnect then raises is swallowed.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;
		/// <summary>
		/// Backing delegate for OnSelectionChanged; null while no handler is subscribed.
		/// </summary>
		private _ISFileDialogEvents_OnSelectionChangedEventHandler onSelectionChanged = null;
		public  event _ISFileDialogEvents_OnSelectionChangedEventHandler OnSelectionChanged {
			// Synchronized locks the instance, so two threads adding handlers at once cannot both
			// read the old delegate and lose one of the combinations.
			[MethodImpl(MethodImplOptions.Synchronized)]
			add {
				// Combine with a null current value returns value itself, so the first
				// subscription needs no special case.
				onSelectionChanged  = (_ISFileDialogEvents_OnSelectionChangedEventHandler)System.Delegate.Combine(onSelectionChanged , value);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove {
				// Remove returns null once the last handler is gone, and RaiseOnOnSelectionChanged
				// tests for that null.
				onSelectionChanged  = (_ISFileDialogEvents_OnSelectionChangedEventHandler)System.Delegate.Remove(onSelectionChanged , value);
			}
		}
		/// <summary>
		/// The base constructor takes the class id without braces and uses it to create the COM
		/// object.
		/// </summary>
		public AxFileDialog() : base("cde64e8e-6975-4c88-b3c6-db549f2981b6") {
		}
		
		/// <summary>
		/// Property returning path name for selected object
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(4)]
		public virtual System.String PathName {
			get {
				// ocx is null before the control's handle exists or if the interface cast failed;
				// the getter throws rather than returning an empty string.
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("PathName", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// Nothing is cached here, so each read is a fresh call into the COM control.
				return ocx.PathName;
			}
		}

		/// <summary>
		/// Returns the file name of the selected object.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(5)]
		public virtual System.String FileName {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("FileName", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.FileName;
			}
		}

		/// <summary>
		/// Returns the selected object within the dialog.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(6)]
		public virtual System.Object SelectedObject {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SelectedObject", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// Returned as a plain object; callers must cast it to whatever COM type the dialog
				// supplies.
				return ocx.SelectedObject;
			}
		}

		/// <summary>
		/// Returns the overwrite flag of the dialog.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(7)]
		public virtual System.Boolean Overwrite {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Overwrite", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Overwrite;
			}
		}

		/// <summary>
		/// Return the currently active property page.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(8)]
		public virtual System.Int32 SelectedPageID {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SelectedPageID", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// The same page id is delivered as selectedPageID in OnSelectionChanged arguments.
				return ocx.SelectedPageID;
			}
		}
		
		/// <summary>
		/// Return the index of the selected filter.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(9)]
		public virtual System.Int32 SelectedFilterIndex {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SelectedFilterIndex", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.SelectedFilterIndex;
			}
		}
		
		/// <summary>
		/// Returns the read-only flag of the dialog.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(10)]
		public virtual System.Boolean ReadOnly {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ReadOnly", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ReadOnly;
			}
		}
		
		/// <summary>
		/// Gets or sets the enterprise session.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(20)]
		public virtual System.Object EnterpriseSession {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnterpriseSession", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.EnterpriseSession;
			}
			// Setters use the PropertySet kind, so the exception reports a failed write rather
			// than a read.
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnterpriseSession", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.EnterpriseSession = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the filter for the enterprise page.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(21)]
		public virtual System.String EnterprisePageFilter {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnterprisePageFilter", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.EnterprisePageFilter;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnterprisePageFilter", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.EnterprisePageFilter = value;
			}
		}
		
		/// <summary>
		/// Returns the download utility.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(23)]
		public virtual ISDownloadUtil DownloadUtil {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DownloadUtil", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// Hands out the control's own interface object; calls on it go straight to COM
				// without this wrapper's null checks.
				return ocx.DownloadUtil;
			}
		}
		
		/// <summary>
		/// Gets or sets whether to display only the latest versions of objects.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(31)]
		public virtual System.Boolean LatestVersionCEOnly {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LatestVersionCEOnly", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.LatestVersionCEOnly;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LatestVersionCEOnly", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.LatestVersionCEOnly = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the additional properties of the enterprise page.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(32)]
		public virtual System.String EnterprisePageMoreProperties {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnterprisePageMoreProperties", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.EnterprisePageMoreProperties;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnterprisePageMoreProperties", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.EnterprisePageMoreProperties = value;
			}
		}
		
		/// <summary>
		/// Begins a File Dialog to open a file.
		/// </summary>
		public virtual System.String Open(System.Int32 hParentWnd, System.String bsTitle, System.String bsFilters, System.String bsDefExt, System.String bsInitFileName, System.String bsInitialDir, System.Int32 nFilterIndex, System.Int32 flags, System.Int32 nInitPageID, System.Int32 nShowPages) {
			// Methods use the MethodInvoke kind in their exception.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Open", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// All ten arguments are passed through unchanged, including hParentWnd as an Int32
			// window handle, and the string result comes straight from the control.
			return this.ocx.Open(hParentWnd, bsTitle, bsFilters, bsDefExt, bsInitFileName, bsInitialDir, nFilterIndex, flags, nInitPageID, nShowPages);
		}

		/// <summary>
		/// Begins a File Dialog for save as.
		/// </summary>
		public virtual void SaveAs(System.Int32 hParentWnd, System.String bsTitle, System.String bsFilters, System.String bsDefExt, System.String bsInitFileName, System.String bsInitialDir, System.Int32 nFilterIndex, System.Int32 flags, System.Int32 nInitPageID, System.Int32 nShowPages, 
			out string pbsDocName, out string pbsParentFolderPath) {
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SaveAs", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// C# requires out parameters to be assigned before they can be passed by ref to COM.
			// Starting them at null means a call that never writes them leaves the caller with
			// null.
			pbsDocName = null;
			pbsParentFolderPath = null;
			// The control fills both names through the ref arguments; their values after this call
			// are the ones returned as out parameters.
			this.ocx.SaveAs(hParentWnd, bsTitle, bsFilters, bsDefExt, bsInitFileName, bsInitialDir, nFilterIndex, flags, nInitPageID, nShowPages, ref pbsDocName, ref pbsParentFolderPath);
		}
		
		/// <summary>
		/// Add a new page in the File Dialog.
		/// </summary>
		public virtual System.Int32 AddPage(CrystalFileDialogLib.ISFileDialogUserPageInfo pInfo) {
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AddPage", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Returns the control's Int32 result for the added page unchanged.
			return this.ocx.AddPage(pInfo);
		}
		
		/// <summary>
		/// Returns a child control corresponding to ctlID
		/// </summary>
		public virtual CrystalFileDialogLib.ISFileDialogChildControl get_ChildControl(CrystalFileDialogLib.CeFileDialogChildControlID ctlID) {
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_ChildControl", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Kept as a method named get_ChildControl because it takes an argument, which a C#
			// property cannot.
			return this.ocx.get_ChildControl(ctlID);
		}
		/// <summary>
		/// Connects the multicaster to the control's _ISFileDialogEvents connection point. Every
		/// exception is swallowed, so if ocx is null or the connection fails, no events arrive and
		/// the caller gets no error.
		/// </summary>
		protected override void CreateSink() {
			try {
				eventMulticaster = new AxFileDialogEventMulticaster(this);
				cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(CrystalFileDialogLib._ISFileDialogEvents));
			}
			catch (System.Exception) {
			}
		}
		/// <summary>
		/// Closes the connection opened in CreateSink; swallowing exceptions also covers a null
		/// cookie left by a failed CreateSink.
		/// </summary>
		protected override void DetachSink() {
			try {
				cookie.Disconnect();
			}
			catch (System.Exception) {
			}
		}
		/// <summary>
		/// GetOcx returns the hosted COM object. A failed cast is swallowed and leaves ocx null, so
		/// later member calls throw InvalidActiveXStateException instead.
		/// </summary>
		protected override void AttachInterfaces() {
			try {
				ocx = (CrystalFileDialogLib.ISFileDialogEx) this.GetOcx();
			}
			catch (System.Exception) {
			}
		}
		/// <summary>
		/// Called by the multicaster for each COM callback. With several handlers, invoking the
		/// multicast delegate runs them all and returns only the last one's bool; with none it
		/// returns false.
		/// </summary>
		internal bool RaiseOnOnSelectionChanged (object sender, AxCrystalFileDialogLib._ISFileDialogEvents_OnSelectionChangedEvent e) {
			if (onSelectionChanged != null) {
				return onSelectionChanged(sender, e);
			}
			return (false);
		}
	}
	
	/// <summary>
	/// The handler's bool becomes the return value of the COM event method in
	/// AxFileDialogEventMulticaster.
	/// </summary>
	public delegate bool _ISFileDialogEvents_OnSelectionChangedEventHandler(object sender, AxCrystalFileDialogLib._ISFileDialogEvents_OnSelectionChangedEvent e);

	/// <summary>
	/// Argument object with public, writable fields. A handler may replace pvSelectedObject, and
	/// the multicaster copies the new value back to the COM caller.
	/// </summary>
	public class _ISFileDialogEvents_OnSelectionChangedEvent {
		public System.Int32 selectedPageID;
		public System.Object pvSelectedObject;
		public _ISFileDialogEvents_OnSelectionChangedEvent(System.Int32 selectedPageID, System.Object pvSelectedObject) {
			this.selectedPageID = selectedPageID;
			this.pvSelectedObject = pvSelectedObject;
		}
	}

	/// <summary>
	/// ClassInterfaceType.None keeps COM from seeing a generated class interface, so the sink is
	/// reached only through _ISFileDialogEvents.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxFileDialogEventMulticaster : CrystalFileDialogLib._ISFileDialogEvents {
		private AxFileDialog parent;
		public AxFileDialogEventMulticaster(AxFileDialog parent) {
			this.parent = parent;
		}
		/// <summary>
		/// Wraps the callback's values in an argument object and raises the managed event with the
		/// AxFileDialog as sender.
		/// </summary>
		public virtual bool OnSelectionChanged(System.Int32 selectedPageID, ref System.Object pvSelectedObject) {
			AxCrystalFileDialogLib._ISFileDialogEvents_OnSelectionChangedEvent e = new AxCrystalFileDialogLib._ISFileDialogEvents_OnSelectionChangedEvent(selectedPageID, pvSelectedObject);
			bool result = this.parent.RaiseOnOnSelectionChanged(parent, e);
			// Writes any replacement made by a handler back into the ref parameter. If no handler
			// changes it, the original object goes back unchanged.
			pvSelectedObject = e.pvSelectedObject;
			return result;
		}
	}
	
	/// <summary>
	/// Hosts the logon control in the same way as the file dialog wrapper: a typed ocx, null
	/// checks, and a connection point sink. It exposes no managed events.
	/// </summary>
	[DesignTimeVisible(true), System.Windows.Forms.AxHost.ClsidAttribute("{3a697675-4980-4412-9aec-04e4583f973f}")]
	public class AxEnterpriseLogonControl : AxHost {
		private CrystalFileDialogLib.ISEnterpriseLogonControl  ocx;
		private AxEnterpriseLogonControlEventMulticaster eventMulticaster = null;
		private AxHost.ConnectionPointCookie cookie;
		public AxEnterpriseLogonControl() : base("3a697675-4980-4412-9aec-04e4583f973f") {
		}
		
		/// <summary>
		/// Color and font properties override Control members, so the property grid and
		/// ambient-property handling go through them.
		/// </summary>
		[Browsable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(-501), ComAliasName("System.UInt32")]
		public override System.Drawing.Color BackColor {
			get {
				// PropsValid guards the read as well, so the getter only asks COM when the control
				// can answer; otherwise it returns the value stored on the base control.
				if ((ocx != null)  &&  (PropsValid()))
				{
					return AxHost.GetColorFromOleColor(ocx.BackColor);
				}
				return base.BackColor;
			}
			set {
				// The base value is set first, so it is kept even before ocx is attached; it
				// reaches the control only once ocx is non-null.
				base.BackColor = value;
				if (ocx != null)
				{
					// Converts the managed Color to an OLE color value for the COM property.
					ocx.BackColor = AxHost.GetOleColorFromColor(value);
				}
			}
		}
		
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(-505)]
		public virtual System.Int32 BorderWidth {
			// Unlike the color and font properties, BorderWidth has no base fallback and throws
			// when ocx is null.
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BorderWidth", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.BorderWidth;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BorderWidth", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.BorderWidth = value;
			}
		}
		
		[Browsable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(-512), ComAliasName("stdole.IFontDisp")]
		public override System.Drawing.Font Font {
			get {
				if ((ocx != null)  &&  (PropsValid()))
				{
					return AxHost.GetFontFromIFont(ocx.Font);
				}
				return base.Font;
			}
			set {
				base.Font = value;
				if (ocx != null)
				{
					// GetIFontFromFont builds an OLE font object, which is cast to IFontDisp for
					// the COM property.
					ocx.Font = (stdole.IFontDisp)AxHost.GetIFontFromFont(value);
				}
			}
		}
		
		[Browsable(true), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(-513), ComAliasName("System.UInt32")]
		public override System.Drawing.Color ForeColor {
			get {
				if ((ocx != null)  &&  (PropsValid()))
				{
					return AxHost.GetColorFromOleColor(ocx.ForeColor);
				}
				return base.ForeColor;
			}
			set {
				base.ForeColor = value;
				if (ocx != null)
				{
					ocx.ForeColor = AxHost.GetOleColorFromColor(value);
				}
			}
		}
		
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(-519)]
		public virtual System.Boolean BorderVisible {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BorderVisible", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.BorderVisible;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BorderVisible", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.BorderVisible = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the session manager.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1)]
		public virtual System.Object SessionMgr {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SessionMgr", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// Passed through as an untyped object in both directions.
				return ocx.SessionMgr;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SessionMgr", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.SessionMgr = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the username.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(2)]
		public virtual System.String UserName {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("UserName", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.UserName;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("UserName", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.UserName = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the password.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(3)]
		public virtual System.String Password {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Password", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Password;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Password", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.Password = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the aps name.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(4)]
		public virtual System.String ApsName {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ApsName", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ApsName;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ApsName", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.ApsName = value;
			}
		}
		
		/// <summary>
		/// Gets or sets the authentication.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(5)]
		public virtual System.String Authentication {
			get {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Authentication", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Authentication;
			}
			set {
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Authentication", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.Authentication = value;
			}
		}
		
		/// <summary>
		/// Logs on and returns the result of the logon.
		/// </summary>
		public virtual System.Object Logon() {
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Logon", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Returns the control's logon result as an untyped object.
			return this.ocx.Logon();
		}
		/// <summary>
		/// Connects to the _ISEnterpriseLogonControlEvents connection point. Exceptions are
		/// swallowed here, as in the file dialog's CreateSink.
		/// </summary>
		protected override void CreateSink() {
			try {
				eventMulticaster = new AxEnterpriseLogonControlEventMulticaster(this);
				cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(CrystalFileDialogLib._ISEnterpriseLogonControlEvents));
			}
			catch (System.Exception) {
			}
		}
		/// <summary>
		/// Swallows the exception from a null cookie when CreateSink failed.
		/// </summary>
		protected override void DetachSink() {
			try {
				cookie.Disconnect();
			}
			catch (System.Exception) {
			}
		}
		protected override void AttachInterfaces() {
			try {
				// A failed cast leaves ocx null; members then throw, and the color and font
				// getters fall back to the base values.
				ocx = (CrystalFileDialogLib.ISEnterpriseLogonControl) this.GetOcx();
			}
			catch (System.Exception) {
			}
		}
	}
	/// <summary>
	/// The sink declares only a constructor, so no callback from this connection reaches managed
	/// code.
	/// </summary>
	[System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxEnterpriseLogonControlEventMulticaster : CrystalFileDialogLib._ISEnterpriseLogonControlEvents {
		/// <summary>
		/// Owning wrapper, stored but not read anywhere in this class.
		/// </summary>
		private AxEnterpriseLogonControl parent;
		public AxEnterpriseLogonControlEventMulticaster(AxEnterpriseLogonControl parent) {
			this.parent = parent;
		}
	}
}
