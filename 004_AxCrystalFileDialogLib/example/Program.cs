using System;
using System.Reflection;
using System.Windows.Forms;
using AxCrystalFileDialogLib;
using CrystalFileDialogLib;

// Logs on with the Enterprise logon control, then opens a file and saves one through the file dialog control.
// It does the ActiveX host's part and no more: it hands each wrapper its control and connects the dialog's events.
static class Program {
	const string Filters = "XML files (*.xml)|*.xml|All files (*.*)|*.*";

	static int Main(string[] args) {
		if (args.Length < 3) {
			Console.WriteLine("usage: ControlsExample <user> <aps> <folder>");
			Console.WriteLine("Logs on as the user, opens a file from the folder and saves one, printing what the dialogs give back.");
			return 1;
		}
		AxEnterpriseLogonControl logon = new AxEnterpriseLogonControl();
		Site(logon, new EnterpriseLogonControl());
		AxFileDialog dialog = new AxFileDialog();
		CrystalFileDialogLib.FileDialog control = new CrystalFileDialogLib.FileDialog();
		Site(dialog, control);
		control.Advise(new AxFileDialogEventMulticaster(dialog));

		logon.UserName = args[0];
		logon.ApsName = args[1];
		object session = logon.Logon();
		Console.WriteLine("Session: " + session);
		dialog.EnterpriseSession = session;
		dialog.OnSelectionChanged += (sender, e) => {
			Console.WriteLine("Selection changed on page " + e.selectedPageID + ": " + e.pvSelectedObject);
			return true;
		};

		string path = dialog.Open(0, "Open a report", Filters, "xml", "", args[2], 1, 0, 0, 0);
		Console.WriteLine("Opened: " + path);
		Console.WriteLine("FileName: " + dialog.FileName);
		Console.WriteLine("PathName: " + dialog.PathName);
		Console.WriteLine("SelectedFilterIndex: " + dialog.SelectedFilterIndex);
		Console.WriteLine("ReadOnly: " + dialog.ReadOnly);

		string docName, folder;
		dialog.SaveAs(0, "Save the report", Filters, "xml", "report.xml", args[2], 1, 0, 0, 0, out docName, out folder);
		Console.WriteLine("Saved as: " + docName);
		Console.WriteLine("Folder: " + folder);
		Console.WriteLine("Overwrite: " + dialog.Overwrite);
		return 0;
	}

	// What AxHost does on Windows once the control is created: keep it and attach the wrapper's interfaces.
	static void Site(AxHost host, object control) {
		typeof(AxHost).GetField("instance", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(host, control);
		host.GetType().GetMethod("AttachInterfaces", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(host, null);
	}
}
