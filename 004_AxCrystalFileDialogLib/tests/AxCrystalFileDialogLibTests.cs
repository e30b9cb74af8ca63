/*
 * Tests the AxFileDialog and AxEnterpriseLogonControl wrappers by siting them on the stub controls
 * and driving real Windows Forms dialogs. xUnit builds a new instance for each test, so each test
 * gets its own temporary folder holding in.xml, its own sited dialog and its own event
 * multicaster, and Dispose deletes the folder. Each dialog test starts the answer.sh script before
 * the blocking Open or SaveAs call and kills it once the call returns.
 */
using System;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using AxCrystalFileDialogLib;
using CrystalFileDialogLib;
using Xunit;

public class AxCrystalFileDialogLibTests : IDisposable {
	private const string Filters = "Text files (*.txt)|*.txt|XML files (*.xml)|*.xml";
	/// <summary>
	/// A random name per instance keeps tests from sharing or overwriting each other's files.
	/// </summary>
	private readonly string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
	private readonly AxFileDialog dialog = new AxFileDialog();
	private readonly CrystalFileDialogLib.FileDialog control = new CrystalFileDialogLib.FileDialog();

	public AxCrystalFileDialogLibTests() {
		Directory.CreateDirectory(folder);
		File.WriteAllText(Path.Combine(folder, "in.xml"), "<in/>");
		Site(dialog, control);
		// The stub's Show raises OnSelectionChanged only on sinks connected through Advise, so
		// without this line wrapper handlers would never run.
		control.Advise(new AxFileDialogEventMulticaster(dialog));
	}

	public void Dispose() {
		Directory.Delete(folder, true);
	}

	// As the example sites a wrapper, doing what AxHost does on Windows.
	private static void Site(AxHost host, object ocx) {
		typeof(AxHost).GetField("instance", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(host, ocx);
		host.GetType().GetMethod("AttachInterfaces", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(host, null);
	}

	// Answers the dialog with that title as a person would (answer.sh): types the text and presses Return, or presses Escape for null.
	// The caller stops it once the dialog has closed.
	private static Process Answer(string title, string typed) {
		string script = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "answer.sh");
		// The title and the typed text are each wrapped in double quotes, so neither may contain
		// one; a null answer leaves out the second argument altogether.
		Process person = Process.Start(new ProcessStartInfo("bash", "\"" + script + "\" \"" + title + "\"" + (typed == null ? "" : " \"" + typed + "\"")) { UseShellExecute = false, RedirectStandardOutput = true });
		// This blocks until the script writes its first line, so the dialog is shown only after
		// that.
		person.StandardOutput.ReadLine();
		return person;
	}

	private string Open(string typed) {
		using (Process person = Answer("Open a report", typed)) {
			// Filter index 2 selects the XML filter, the initial name "in" takes the default
			// extension xml, and page id 4 comes back as SelectedPageID because the stub copies
			// nInitPageID.
			string path = dialog.Open(0, "Open a report", Filters, "xml", "in", folder, 2, 0, 4, 0);
			person.Kill();
			return path;
		}
	}

	[Fact]
	public void OpenReturnsTheChosenFileAndDescribesIt() {
		string expected = Path.Combine(folder, "in.xml");
		// Pressing Return on the initial name "in" gives in.xml through DefaultExt, the file the
		// constructor wrote.
		Assert.Equal(expected, Open(""));
		Assert.Equal(expected, dialog.PathName);
		Assert.Equal("in.xml", dialog.FileName);
		// No handler is attached here, so the selected object is still the path that Show passed
		// to the sinks.
		Assert.Equal(expected, dialog.SelectedObject);
		Assert.Equal(2, dialog.SelectedFilterIndex);
		Assert.False(dialog.ReadOnly);
		Assert.Equal(4, dialog.SelectedPageID);
	}

	[Fact]
	public void OpenCancelledReturnsAnEmptyStringAndForgetsTheEarlierChoice() {
		Open("");
		// Escape makes Show return false: Open returns "" and Show clears the path, name,
		// selection, Overwrite and ReadOnly.
		Assert.Equal("", Open(null));
		Assert.Null(dialog.PathName);
		Assert.Null(dialog.FileName);
		Assert.Null(dialog.SelectedObject);
		Assert.False(dialog.Overwrite);
	}

	[Fact]
	public void SaveAsGivesBackTheDocumentAndItsFolder() {
		string docName, parentFolder;
		// Typing "in" gives in.xml, which already exists; OverwritePrompt is off, so no question
		// is asked and Overwrite reports it instead.
		using (Process person = Answer("Save the report", "in")) {
			dialog.SaveAs(0, "Save the report", Filters, "xml", "report.xml", folder, 2, 0, 4, 0, out docName, out parentFolder);
			person.Kill();
		}
		// docName holds only the file name, and the folder comes from Path.GetDirectoryName of
		// PathName.
		Assert.Equal("in.xml", docName);
		Assert.Equal(folder, parentFolder);
		Assert.True(dialog.Overwrite);
	}

	[Fact]
	public void SelectionChangedHandlersSeeTheSelectionAndMayReplaceIt() {
		string seen = null;
		dialog.OnSelectionChanged += (sender, e) => {
			seen = e.selectedPageID + " " + e.pvSelectedObject;
			// The change goes back through the ref argument, and Show stores it as SelectedObject.
			e.pvSelectedObject = "replaced";
			return true;
		};
		Open("");
		Assert.Equal("4 " + Path.Combine(folder, "in.xml"), seen);
		Assert.Equal("replaced", dialog.SelectedObject);

		object selected = "chosen";
		// A second multicaster on the same dialog reaches the same handler, because the handler is
		// registered on the wrapper; it returns the handler's true.
		Assert.True(new AxFileDialogEventMulticaster(dialog).OnSelectionChanged(1, ref selected));
		Assert.Equal("replaced", selected);
	}

	[Fact]
	public void SelectionChangedWithoutHandlersKeepsTheSelection() {
		object selected = "chosen";
		// With no handler registered, the call returns false and leaves the ref value as it was.
		Assert.False(new AxFileDialogEventMulticaster(dialog).OnSelectionChanged(1, ref selected));
		Assert.Equal("chosen", selected);
	}

	[Fact]
	public void EnterpriseSideKeepsSettingsPagesAndControls() {
		dialog.EnterprisePageFilter = "Report";
		dialog.LatestVersionCEOnly = true;
		dialog.EnterprisePageMoreProperties = "SI_OWNER";
		Assert.Equal("Report", dialog.EnterprisePageFilter);
		Assert.True(dialog.LatestVersionCEOnly);
		Assert.Equal("SI_OWNER", dialog.EnterprisePageMoreProperties);
		// AddPage returns the page count after adding, so the two calls give 1 and 2.
		Assert.NotEqual(dialog.AddPage(null), dialog.AddPage(null));
		// Child controls are kept per id: the same id gives back the same object, and a new id
		// creates a new one.
		ISFileDialogChildControl first = dialog.get_ChildControl((CeFileDialogChildControlID)1);
		Assert.Same(first, dialog.get_ChildControl((CeFileDialogChildControlID)1));
		Assert.NotSame(first, dialog.get_ChildControl((CeFileDialogChildControlID)2));
		Assert.NotNull(dialog.DownloadUtil);
		Assert.Same(dialog.DownloadUtil, dialog.DownloadUtil);
	}

	[Fact]
	public void LogonControlKeepsSettingsAndLogsOn() {
		AxEnterpriseLogonControl logon = new AxEnterpriseLogonControl();
		Site(logon, new EnterpriseLogonControl());
		object manager = new object();
		logon.Password = "secret";
		logon.Authentication = "secEnterprise";
		logon.SessionMgr = manager;
		logon.BorderWidth = 2;
		logon.BorderVisible = true;
		// Logon is tried before any user name is set, and the stub throws COMException for an
		// empty name.
		Assert.Throws<COMException>(() => logon.Logon());
		logon.UserName = "alice";
		logon.ApsName = "aps.local";
		Assert.Equal(new object[] { "alice", "secret", "aps.local", "secEnterprise", manager, 2, true },
			new object[] { logon.UserName, logon.Password, logon.ApsName, logon.Authentication, logon.SessionMgr, logon.BorderWidth, logon.BorderVisible });

		object session = logon.Logon();
		// The stub session's ToString joins the user and the APS with "@".
		Assert.Equal("alice@aps.local", session.ToString());
		dialog.EnterpriseSession = session;
		Assert.Same(session, dialog.EnterpriseSession);
	}

	[Fact]
	public void UnsitedControlsThrowNamingTheMemberAndFallBackForColoursAndFont() {
		AxFileDialog unsitedDialog = new AxFileDialog();
		AxEnterpriseLogonControl unsitedLogon = new AxEnterpriseLogonControl();
		string ignored;
		// An unsited wrapper throws InvalidActiveXStateException, and its ToString gives the kind
		// of access and the member name.
		Assert.Equal("PropertyGet:PathName", Assert.Throws<AxHost.InvalidActiveXStateException>(() => unsitedDialog.PathName).ToString());
		Assert.Equal("PropertySet:EnterpriseSession", Assert.Throws<AxHost.InvalidActiveXStateException>(() => unsitedDialog.EnterpriseSession = null).ToString());
		Assert.Equal("Invoke:SaveAs", Assert.Throws<AxHost.InvalidActiveXStateException>(() => unsitedDialog.SaveAs(0, "", "", "", "", "", 1, 0, 0, 0, out ignored, out ignored)).ToString());
		Assert.Equal("PropertySet:UserName", Assert.Throws<AxHost.InvalidActiveXStateException>(() => unsitedLogon.UserName = "alice").ToString());
		Assert.Equal("Invoke:Logon", Assert.Throws<AxHost.InvalidActiveXStateException>(() => unsitedLogon.Logon()).ToString());
		// On an unsited logon wrapper, the colour set is kept, and ForeColor and Font fall back to
		// the Control defaults.
		unsitedLogon.BackColor = Color.Red;
		Assert.Equal(Color.Red, unsitedLogon.BackColor);
		Assert.Equal(Control.DefaultForeColor, unsitedLogon.ForeColor);
		Assert.Equal(Control.DefaultFont, unsitedLogon.Font);
	}
}
