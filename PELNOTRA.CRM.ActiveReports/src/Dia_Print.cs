/*
 * A modal form that loads the document's current print settings into its controls and, once
 * closed, gives the user's choices back through read-only properties. If a page range is stored,
 * MaxPage must be set before the form loads. Both page boxes start with a maximum of 1, and Load
 * writes the document's FromPage and ToPage into them. The printer list is filled on Load, and
 * each change of selection refreshes the status and location labels.
 */
using System;
using System.Drawing;
using System.Drawing.Printing;
using System.Windows.Forms;
using DataDynamics.ActiveReports.Document;

namespace PELNOTRA.CRM.ActiveReports
{
	/// <summary>
	/// Print dialog of the preview: printer, page range, copies, collation and print to file. The
	/// preview sets ARDocument, DefaultPrintName and MaxPage, and after OK copies the choices onto the
	/// document's PrinterSettings. When no printer is installed the list holds one entry, the
	/// document's own printer stand-in (PrinterName ""), which writes the pages as image files.
	/// </summary>
	internal class Dia_Print : Form
	{
		internal ComboBox cmb_プリンタ;
		internal Label lbl_状態;
		internal Label lbl_場所;
		internal Button btn_プロパティ;
		internal CheckBox chk_ファイルへ出力;
		internal RadioButton rdo_すべて;
		internal RadioButton rdo_ページ指定;
		internal NumericUpDown num_開始;
		internal NumericUpDown num_終了;
		internal NumericUpDown num_部数;
		internal CheckBox chk_部単位;
		internal Button btn_印刷;
		internal Button btn_キャンセル;

		/// <summary>
		/// This entry is listed with value -1, so PrinterName returns "" while it is selected.
		/// </summary>
		private const string NoPrinterText = "(プリンタなし) 画像ファイルへ出力";
		private string m_defaultPrintName = "";

		public Dia_Print()
		{
			InitializeComponent();
			Load += Dia_Print_Load;
			cmb_プリンタ.SelectedIndexChanged += cmb_プリンタ_SelectedIndexChanged;
			btn_プロパティ.Click += btn_プロパティ_Click;
			rdo_ページ指定.CheckedChanged += (s, e) => num_開始.Enabled = num_終了.Enabled = rdo_ページ指定.Checked;
			// The preview copies the range onto the document only for ページ指定: すべて sets it back here.
			btn_印刷.Click += (s, e) => { if (rdo_すべて.Checked) ARDocument.Printer.PrinterSettings.PrintRange = PrintRange.AllPages; };
		}

		private void InitializeComponent()
		{
			var grpPrinter = new GroupBox { Text = "プリンタ", Location = new Point(12, 10), Size = new Size(456, 132) };
			cmb_プリンタ = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Location = new Point(80, 22), Size = new Size(250, 20) };
			btn_プロパティ = new Button { Text = "プロパティ(&P)", Location = new Point(340, 20), Size = new Size(104, 26) };
			lbl_状態 = new Label { Location = new Point(80, 54), Size = new Size(360, 18) };
			lbl_場所 = new Label { Location = new Point(80, 76), Size = new Size(360, 18) };
			chk_ファイルへ出力 = new CheckBox { Text = "ファイルへ出力(&L)", Location = new Point(80, 100), AutoSize = true };
			grpPrinter.Controls.AddRange(new Control[] {
				new Label { Text = "プリンタ名:", Location = new Point(10, 25), AutoSize = true }, cmb_プリンタ, btn_プロパティ,
				new Label { Text = "状態:", Location = new Point(10, 54), AutoSize = true }, lbl_状態,
				new Label { Text = "場所:", Location = new Point(10, 76), AutoSize = true }, lbl_場所, chk_ファイルへ出力 });

			var grpRange = new GroupBox { Text = "印刷範囲", Location = new Point(12, 150), Size = new Size(224, 100) };
			rdo_すべて = new RadioButton { Text = "すべて(&A)", Location = new Point(12, 22), AutoSize = true, Checked = true };
			rdo_ページ指定 = new RadioButton { Text = "ページ指定(&G)", Location = new Point(12, 48), AutoSize = true };
			num_開始 = new NumericUpDown { Location = new Point(30, 72), Size = new Size(60, 20), Minimum = 1, Maximum = 1, Enabled = false };
			num_終了 = new NumericUpDown { Location = new Point(130, 72), Size = new Size(60, 20), Minimum = 1, Maximum = 1, Enabled = false };
			grpRange.Controls.AddRange(new Control[] { rdo_すべて, rdo_ページ指定, num_開始,
				new Label { Text = "から", Location = new Point(94, 75), AutoSize = true }, num_終了 });

			var grpCopies = new GroupBox { Text = "印刷部数", Location = new Point(244, 150), Size = new Size(224, 100) };
			num_部数 = new NumericUpDown { Location = new Point(100, 22), Size = new Size(60, 20), Minimum = 1, Maximum = 999, Value = 1 };
			chk_部単位 = new CheckBox { Text = "部単位で印刷(&O)", Location = new Point(12, 56), AutoSize = true };
			grpCopies.Controls.AddRange(new Control[] { new Label { Text = "部数(&C):", Location = new Point(12, 25), AutoSize = true }, num_部数, chk_部単位 });

			btn_印刷 = new Button { Text = "印刷", Location = new Point(282, 262), Size = new Size(90, 28), DialogResult = DialogResult.OK };
			btn_キャンセル = new Button { Text = "キャンセル", Location = new Point(378, 262), Size = new Size(90, 28), DialogResult = DialogResult.Cancel };

			Controls.AddRange(new Control[] { grpPrinter, grpRange, grpCopies, btn_印刷, btn_キャンセル });
			AcceptButton = btn_印刷;
			CancelButton = btn_キャンセル;
			ClientSize = new Size(480, 302);
			FormBorderStyle = FormBorderStyle.FixedDialog;
			MaximizeBox = false;
			MinimizeBox = false;
			ShowInTaskbar = false;
			StartPosition = FormStartPosition.CenterParent;
			Text = "印刷";
		}

		#region "プロパティ"
		public Document ARDocument { get; set; }

		public string DefaultPrintName
		{
			set { m_defaultPrintName = value ?? ""; }
		}

		public int MaxPage
		{
			set
			{
				// Both boxes share one maximum, never below 1: MaxPage 3 gives ranges 1 to 3 with
				// the end box at 3, while 0 or a negative count leaves 1 to 1.
				num_開始.Maximum = num_終了.Maximum = Math.Max(1, value);
				num_終了.Value = num_終了.Maximum;
			}
		}

		/// <summary>"" for the stand-in entry shown when no printer is installed.</summary>
		public string PrinterName
		{
			get { return cmb_プリンタ.SelectedItem is ListItem item && item.Value >= 0 ? item.Text : ""; }
		}

		public bool Collate { get { return chk_部単位.Checked; } }
		public PrintRange PrintRange { get { return rdo_ページ指定.Checked ? PrintRange.SomePages : PrintRange.AllPages; } }
		public int FromPage { get { return (int)num_開始.Value; } }
		public int ToPage { get { return (int)num_終了.Value; } }
		public bool PrintToFile { get { return chk_ファイルへ出力.Checked; } }
		public short Copies { get { return (short)num_部数.Value; } }
		#endregion

		#region "イベント処理"
		private void Dia_Print_Load(object sender, EventArgs e)
		{
			int i = 0;
			foreach (string name in PrinterSettings.InstalledPrinters)
			{
				cmb_プリンタ.Items.Add(new ListItem(name, i++));
			}
			if (cmb_プリンタ.Items.Count == 0)
			{
				cmb_プリンタ.Items.Add(new ListItem(NoPrinterText, -1));
			}
			// Index 0 is selected first, so a DefaultPrintName that matches no item keeps the
			// first printer; when names repeat, the last match wins.
			cmb_プリンタ.SelectedIndex = 0;
			foreach (ListItem item in cmb_プリンタ.Items)
			{
				if (item.Text == m_defaultPrintName) cmb_プリンタ.SelectedItem = item;
			}
			if (ARDocument != null)
			{
				PrinterSettings ps = ARDocument.Printer.PrinterSettings;
				// Copies is clamped to the box's range of 1 to 999, since assigning a value
				// outside it throws; a stored Copies of 0 shows as 1.
				num_部数.Value = Math.Max(1, Math.Min(999, (int)ps.Copies));
				chk_部単位.Checked = ps.Collate;
				chk_ファイルへ出力.Checked = ps.PrintToFile;
				// Any other range leaves すべて checked as built. Checking ページ指定 here also enables
				// the page boxes through its CheckedChanged handler.
				if (ps.PrintRange == PrintRange.SomePages)
				{
					rdo_ページ指定.Checked = true;
					num_開始.Value = ps.FromPage;
					num_終了.Value = ps.ToPage;
				}
			}
		}

		/// <summary>
		/// State and place come from mdlPrinter.Get_PrinterInfo (WMI). Where WMI is missing (Mono's
		/// System.Management throws NotImplementedException) they show what is known without it.
		/// </summary>
		private void cmb_プリンタ_SelectedIndexChanged(object sender, EventArgs e)
		{
			string name = PrinterName;
			btn_プロパティ.Enabled = name.Length > 0;
			try
			{
				mdlPrinter.TYP_PRINT info = mdlPrinter.Get_PrinterInfo(name);
				lbl_状態.Text = info.str状態;
				lbl_場所.Text = info.str場所;
			}
			catch (Exception)
			{
				// An empty name means the no-printer entry, whose pages go to image files, so it
				// reports ready and names that folder; a named printer without details reads
				// unknown.
				lbl_状態.Text = name.Length == 0 ? "準備完了" : "不明";
				lbl_場所.Text = name.Length == 0 ? "作業フォルダの「印刷」フォルダ (PNGファイル)" : "";
			}
		}

		/// <summary>
		/// The driver's settings dialog (winspool); where it cannot be had (Mono: GetHdevmode throws
		/// NotImplementedException, winspool.drv does not exist) the user is told so.
		/// </summary>
		private void btn_プロパティ_Click(object sender, EventArgs e)
		{
			Document doc = ARDocument;
			try
			{
				// The chosen name goes onto the document's settings first. doc is passed by ref,
				// so the call may replace this local variable but not ARDocument.
				doc.Printer.PrinterSettings.PrinterName = PrinterName;
				mdlPrinter.ShowPrinterProperties(Handle, ref doc);
			}
			catch (Exception)
			{
				MessageBox.Show(this, "この環境ではプリンタのプロパティを表示できません。", Text, MessageBoxButtons.OK, MessageBoxIcon.Information);
			}
		}
		#endregion
	}
}
