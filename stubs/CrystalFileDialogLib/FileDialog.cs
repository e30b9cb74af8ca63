// Stand-in for the Crystal file dialog control of CrystalFileDialogLib, which can't be had here.
// The dialog itself is handed on to Windows Forms' OpenFileDialog and SaveFileDialog. The Enterprise
// server behind the Enterprise properties is not rebuilt: they keep what is set.
using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;

namespace CrystalFileDialogLib {

	public class FileDialog : ISFileDialogEx {
		private readonly List<_ISFileDialogEvents> sinks = new List<_ISFileDialogEvents>();
		private readonly List<ISFileDialogUserPageInfo> pages = new List<ISFileDialogUserPageInfo>();
		private readonly Dictionary<CeFileDialogChildControlID, ISFileDialogChildControl> childControls = new Dictionary<CeFileDialogChildControlID, ISFileDialogChildControl>();
		private readonly ISDownloadUtil downloadUtil = new DownloadUtility();

		public string PathName { get; private set; }
		public string FileName { get; private set; }
		public object SelectedObject { get; private set; }
		public bool Overwrite { get; private set; }
		public int SelectedPageID { get; private set; }
		public int SelectedFilterIndex { get; private set; }
		public bool ReadOnly { get; private set; }
		public object EnterpriseSession { get; set; }
		public string EnterprisePageFilter { get; set; }
		public bool LatestVersionCEOnly { get; set; }
		public string EnterprisePageMoreProperties { get; set; }

		public ISDownloadUtil DownloadUtil {
			get { return downloadUtil; }
		}

		/// <summary>
		/// Connects a sink to the dialog's events, as a connection point's Advise does.
		/// </summary>
		public void Advise(_ISFileDialogEvents sink) {
			sinks.Add(sink);
		}

		public string Open(int hParentWnd, string bsTitle, string bsFilters, string bsDefExt, string bsInitFileName, string bsInitialDir, int nFilterIndex, int flags, int nInitPageID, int nShowPages) {
			using (OpenFileDialog dialog = new OpenFileDialog()) {
				return Show(dialog, hParentWnd, bsTitle, bsFilters, bsDefExt, bsInitFileName, bsInitialDir, nFilterIndex, nInitPageID) ? PathName : "";
			}
		}

		public void SaveAs(int hParentWnd, string bsTitle, string bsFilters, string bsDefExt, string bsInitFileName, string bsInitialDir, int nFilterIndex, int flags, int nInitPageID, int nShowPages, ref string pbsDocName, ref string pbsParentFolderPath) {
			// Whether the file is there already is told by Overwrite, not asked of the user.
			using (SaveFileDialog dialog = new SaveFileDialog { OverwritePrompt = false }) {
				if (Show(dialog, hParentWnd, bsTitle, bsFilters, bsDefExt, bsInitFileName, bsInitialDir, nFilterIndex, nInitPageID)) {
					pbsDocName = FileName;
					pbsParentFolderPath = Path.GetDirectoryName(PathName);
				}
			}
		}

		public int AddPage(ISFileDialogUserPageInfo pInfo) {
			pages.Add(pInfo);
			return pages.Count;
		}

		public ISFileDialogChildControl get_ChildControl(CeFileDialogChildControlID ctlID) {
			ISFileDialogChildControl control;
			if (!childControls.TryGetValue(ctlID, out control)) {
				control = new ChildControl();
				childControls.Add(ctlID, control);
			}
			return control;
		}

		private bool Show(System.Windows.Forms.FileDialog dialog, int hParentWnd, string title, string filters, string defExt, string initFileName, string initialDir, int filterIndex, int initPageID) {
			dialog.Title = title;
			dialog.Filter = filters;
			dialog.DefaultExt = defExt;
			dialog.FileName = initFileName;
			dialog.InitialDirectory = initialDir;
			dialog.FilterIndex = filterIndex;
			if (dialog.ShowDialog(Control.FromHandle(new IntPtr(hParentWnd))) != DialogResult.OK) {
				// No file was chosen, so nothing of an earlier choice stays.
				PathName = null;
				FileName = null;
				SelectedObject = null;
				Overwrite = false;
				ReadOnly = false;
				return false;
			}
			OpenFileDialog openDialog = dialog as OpenFileDialog;
			PathName = dialog.FileName;
			FileName = Path.GetFileName(PathName);
			SelectedFilterIndex = dialog.FilterIndex;
			ReadOnly = openDialog != null && openDialog.ReadOnlyChecked;
			Overwrite = File.Exists(PathName);
			SelectedPageID = initPageID;
			object selected = PathName;
			foreach (_ISFileDialogEvents sink in sinks) {
				sink.OnSelectionChanged(SelectedPageID, ref selected);
			}
			SelectedObject = selected;
			return true;
		}

		private class ChildControl : ISFileDialogChildControl {
		}

		private class DownloadUtility : ISDownloadUtil {
		}
	}
}
