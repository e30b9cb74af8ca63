// Stand-in for the Crystal file dialog COM type library (CrystalFileDialogLib), which can't be had here:
// its types as AxCrystalFileDialogLib calls them, with only the members it calls.
namespace CrystalFileDialogLib {

	public interface ISFileDialogEx {
		string PathName { get; }
		string FileName { get; }
		object SelectedObject { get; }
		bool Overwrite { get; }
		int SelectedPageID { get; }
		int SelectedFilterIndex { get; }
		bool ReadOnly { get; }
		object EnterpriseSession { get; set; }
		string EnterprisePageFilter { get; set; }
		ISDownloadUtil DownloadUtil { get; }
		bool LatestVersionCEOnly { get; set; }
		string EnterprisePageMoreProperties { get; set; }
		string Open(int hParentWnd, string bsTitle, string bsFilters, string bsDefExt, string bsInitFileName, string bsInitialDir, int nFilterIndex, int flags, int nInitPageID, int nShowPages);
		void SaveAs(int hParentWnd, string bsTitle, string bsFilters, string bsDefExt, string bsInitFileName, string bsInitialDir, int nFilterIndex, int flags, int nInitPageID, int nShowPages, ref string pbsDocName, ref string pbsParentFolderPath);
		int AddPage(ISFileDialogUserPageInfo pInfo);
		ISFileDialogChildControl get_ChildControl(CeFileDialogChildControlID ctlID);
	}

	public interface _ISFileDialogEvents {
		bool OnSelectionChanged(int selectedPageID, ref object pvSelectedObject);
	}

	public interface ISFileDialogUserPageInfo {
	}

	public interface ISFileDialogChildControl {
	}

	public interface ISDownloadUtil {
	}

	public enum CeFileDialogChildControlID {
	}

	public interface ISEnterpriseLogonControl {
		uint BackColor { get; set; }
		int BorderWidth { get; set; }
		stdole.IFontDisp Font { get; set; }
		uint ForeColor { get; set; }
		bool BorderVisible { get; set; }
		object SessionMgr { get; set; }
		string UserName { get; set; }
		string Password { get; set; }
		string ApsName { get; set; }
		string Authentication { get; set; }
		object Logon();
	}

	public interface _ISEnterpriseLogonControlEvents {
	}
}
