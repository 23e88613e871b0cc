/*
 * A small form that holds one per-user flag: the constructor reads it from the settings file and
 * the OK button writes it back, while Cancel writes nothing. IsDialogDotNet reports the checkbox
 * as it stands, so after Cancel it may differ from what is stored.
 */
using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace PELNOTRA.CRM.ActiveReports
{
	/// <summary>
	/// The print settings window. IsDialogDotNet tells whether printing from the preview opens the
	/// standard .NET print dialog instead of Dia_Print; the choice is kept per user in
	/// LocalApplicationData/PELNOTRA.CRM.ActiveReports/MarginSettingWindow.txt (default: Dia_Print).
	/// </summary>
	public class MarginSettingWindow : Form
	{
		private static string SettingFile
		{
			get { return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "PELNOTRA.CRM.ActiveReports", "MarginSettingWindow.txt"); }
		}

		internal CheckBox chk_DialogDotNet;
		internal Button btn_OK;
		internal Button btn_キャンセル;

		public MarginSettingWindow()
		{
			chk_DialogDotNet = new CheckBox { Text = "印刷時に.NET標準の印刷ダイアログを使用する", Location = new Point(16, 16), AutoSize = true };
			btn_OK = new Button { Text = "OK", Location = new Point(196, 56), Size = new Size(80, 28), DialogResult = DialogResult.OK };
			btn_キャンセル = new Button { Text = "キャンセル", Location = new Point(284, 56), Size = new Size(80, 28), DialogResult = DialogResult.Cancel };
			btn_OK.Click += (s, e) => Save();
			Controls.AddRange(new Control[] { chk_DialogDotNet, btn_OK, btn_キャンセル });
			AcceptButton = btn_OK;
			CancelButton = btn_キャンセル;
			ClientSize = new Size(380, 96);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			MaximizeBox = false;
			MinimizeBox = false;
			StartPosition = FormStartPosition.CenterParent;
			Text = "印刷設定";
			// Only the exact text "IsDialogDotNet=True" after trimming sets the box; a missing
			// file or any other content leaves it off. Save writes bool's own "True" or "False" to
			// match.
			chk_DialogDotNet.Checked = File.Exists(SettingFile) && File.ReadAllText(SettingFile).Trim() == "IsDialogDotNet=True";
		}

		public bool IsDialogDotNet
		{
			get { return chk_DialogDotNet.Checked; }
		}

		private void Save()
		{
			// The folder may not exist before the first save; creating a folder that already
			// exists does nothing.
			Directory.CreateDirectory(Path.GetDirectoryName(SettingFile));
			File.WriteAllText(SettingFile, "IsDialogDotNet=" + chk_DialogDotNet.Checked);
		}
	}
}
