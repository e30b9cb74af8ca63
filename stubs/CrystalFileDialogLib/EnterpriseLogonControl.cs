// Stand-in for the Crystal Enterprise logon control of CrystalFileDialogLib, which can't be had here.
// A plain stand-in for the sign-in service: the properties keep what is set and Logon hands back a
// session naming the user and the APS. No password is checked and no server is asked.
using System;
using System.Runtime.InteropServices;

namespace CrystalFileDialogLib {

	public class EnterpriseLogonControl : ISEnterpriseLogonControl {
		public uint BackColor { get; set; }
		public int BorderWidth { get; set; }
		public stdole.IFontDisp Font { get; set; }
		public uint ForeColor { get; set; }
		public bool BorderVisible { get; set; }
		public object SessionMgr { get; set; }
		public string UserName { get; set; }
		public string Password { get; set; }
		public string ApsName { get; set; }
		public string Authentication { get; set; }

		public object Logon() {
			if (string.IsNullOrEmpty(UserName)) {
				throw new COMException("Logon needs a user name.");
			}
			return new EnterpriseSession(UserName, ApsName);
		}
	}

	public class EnterpriseSession {
		public EnterpriseSession(string userName, string apsName) {
			UserName = userName;
			ApsName = apsName;
		}

		public string UserName { get; private set; }
		public string ApsName { get; private set; }

		public override string ToString() {
			return UserName + "@" + ApsName;
		}
	}
}
