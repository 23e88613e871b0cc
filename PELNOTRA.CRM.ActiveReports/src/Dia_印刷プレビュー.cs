/*
 * Shows an ActiveReports document in a fixed-size, always-on-top preview window and prints it on
 * request. The caller assigns Document, which feeds both the viewer and the field that printing
 * reads. Load then adds print and close buttons to the viewer toolbar and picks which print dialog
 * to use. Toolbar buttons (matched by Id) and the F8/F12 keys lead to the same two actions,
 * RunPrinting and Close. RunPrinting either runs the custom Dia_Print dialog and copies its
 * choices into the document's printer settings, or lets the library show its own print dialog.
 */
using System;
using DataDynamics.ActiveReports.Document;
using DataDynamics.ActiveReports.Toolbar;
using DataDynamics.ActiveReports.Viewer;

using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;

using System.Drawing.Printing;

namespace PELNOTRA.CRM.ActiveReports
{
	internal class Dia_印刷プレビュー : Form
	{

	public Dia_印刷プレビュー()
	{
		KeyDown += Dia_印刷プレビュー_KeyDown;
		Load += Dia_印刷プレビュー_Load;
		// Starts on the custom-dialog path; Load overwrites this from the MarginSettingWindow
		// setting before any print can be requested.
		m_isOriginalPrintDialog = true;
		// Nothing else assigns this field, so IsPrint reports true for every instance.
		m_isPrint = true;
		InitializeComponent();
	}

	#region "Windows フォーム デザイナで生成されたコード"
	//イベント プロシージャは、Form が閉じられるときに Dispose を呼び出して後処理を実行します。
	protected override void Dispose(bool disposing)
	{
		try {
			if (disposing && components != null) {
				components.Dispose();
			}
		} finally {
			base.Dispose(disposing);
		}
	}

	 // メモ : 以下のプロシージャは、Windows フォーム デザイナで必要です。
	// Windows フォーム デザイナを使用して変更できます。
	// コード エディタを使って変更しないでください。
	private System.ComponentModel.IContainer components;
	//注意: 以下のプロシージャは、Windows フォーム デザイナで必要です。
	//変更するには、Windows フォーム デザイナを使用してください。  
	//コード エディタを使って変更しないでください。
	private DataDynamics.ActiveReports.Viewer.Viewer withEventsField_arv_プレビュー;
	private void InitializeComponent()
	{
		this.arv_プレビュー = new DataDynamics.ActiveReports.Viewer.Viewer();
		this.SuspendLayout();
		//
		//arv_プレビュー
		//
		
		this.arv_プレビュー.AutoSize = true;
		this.arv_プレビュー.BackColor = SystemColors.Control;
		this.arv_プレビュー.BorderStyle = BorderStyle.FixedSingle;
		this.arv_プレビュー.Dock = DockStyle.Fill;
		this.arv_プレビュー.Location = new Point(0, 0);
		this.arv_プレビュー.Name = "arv_プレビュー";
		
		this.arv_プレビュー.ReportViewer.CurrentPage = 0;
		this.arv_プレビュー.ReportViewer.MultiplePageCols = 3;
		this.arv_プレビュー.ReportViewer.MultiplePageRows = 2;
		
		this.arv_プレビュー.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal;
		this.arv_プレビュー.ReportViewer.Zoom = 2f;
		this.arv_プレビュー.Size = new Size(1272, 990);
		this.arv_プレビュー.TabIndex = 0;
		this.arv_プレビュー.TableOfContents.Text = "Table Of Contents";
		this.arv_プレビュー.TableOfContents.Width = 200;
		this.arv_プレビュー.Toolbar.Font = new Font("MS UI Gothic", 11.25f, FontStyle.Regular, GraphicsUnit.Point, 128);

		//
		//Dia_印刷プレビュー
		//
		AutoScaleDimensions = new SizeF(6f, 12f);
		AutoScaleMode = AutoScaleMode.Font;
		ClientSize = new Size(1272, 990);
		Controls.Add(arv_プレビュー);
		FormBorderStyle = FormBorderStyle.FixedDialog;
		KeyPreview = true;
		Name = "Dia_印刷プレビュー";
		StartPosition = FormStartPosition.CenterScreen;
		Text = "印刷プレビュー";
		TopMost = true;
		ResumeLayout(false);
		PerformLayout();
	}

	/// <summary>
	/// Replacing the viewer moves the ToolClick subscription from the old viewer to the new one, so
	/// toolbar clicks reach this form only from the viewer currently assigned.
	/// </summary>
	internal virtual DataDynamics.ActiveReports.Viewer.Viewer arv_プレビュー
	{
		get { return withEventsField_arv_プレビュー; }
		[MethodImpl(MethodImplOptions.Synchronized)]
		set
		{
			if (withEventsField_arv_プレビュー != null)
			{
				withEventsField_arv_プレビュー.ToolClick -= arv_プレビュー_ToolClick;
			}
			withEventsField_arv_プレビュー = value;
			if (withEventsField_arv_プレビュー != null)
			{
				withEventsField_arv_プレビュー.ToolClick += arv_プレビュー_ToolClick;
			}
		}
	}
	#endregion

	#region "列挙型&構造体"
	public enum EN_Dialog
	{
		eNormal,
		eCustmize
	}

	private struct STRUCT_LOCAL
	{
		public EN_Dialog intDlgType;
	}
	#endregion

	#region "メンバ変数"
	private STRUCT_LOCAL m_Local;
	private bool m_isOriginalPrintDialog;
	private bool m_isPrint;
	private Document m_doc;
	#endregion
	#region "プロパティ"
	public bool IsPrint
	{
		get { return m_isPrint; }
	}

	public EN_Dialog Dialogtype
	{
		set
		{
			m_Local.intDlgType = value;
		}
	}

	/// <summary>
	/// Must be set before F8 or the print button is used, because RunPrinting dereferences m_doc
	/// directly.
	/// </summary>
	public Document Document
	{
		set
		{
			m_doc = value;
			arv_プレビュー.Document = value;
		}
	}
	#endregion
	#region "イベント処理"
	/// <summary>
	/// Receives keys even while the viewer has focus because KeyPreview is enabled in
	/// InitializeComponent; F8 and F12 mirror toolbar buttons 5001 and 5002.
	/// </summary>
	private void Dia_印刷プレビュー_KeyDown(object sender, KeyEventArgs e)
	{
		switch (e.KeyCode)
		{
			case Keys.F12:
				Close();
				break;
			case Keys.F8:
				RunPrinting();
				break;
		}
	}

	private void Dia_印刷プレビュー_Load(object sender, EventArgs e)
	{
		Icon icon;
		MarginSettingWindow fm;
		DataDynamics.ActiveReports.Toolbar.Button RoundButton = new DataDynamics.ActiveReports.Toolbar.Button();

		arv_プレビュー.Toolbar.Tools[2].Visible = false;

		//印刷ボタン
		icon = My.Resources.rscCRM印刷プレビュー.icon_printer;
		this.arv_プレビュー.Toolbar.Images.Images.Add(icon);
		RoundButton = new DataDynamics.ActiveReports.Toolbar.Button();
		RoundButton.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon;
		// ImageIndex selects by position in the toolbar image list, so 13 and 14 show the icons
		// added here only when the list held 13 images before the first Add.
		RoundButton.ImageIndex = 13;
		RoundButton.Caption = "印刷　(F8)";
		// Ids 5001 and 5002 are the values arv_プレビュー_ToolClick switches on; changing one here
		// needs the same change there.
		RoundButton.Id = 5001;
		RoundButton.ToolTip = "印刷を開始します。";
		RoundButton.Visible = true;
		RoundButton.Enabled = true;
		// Inserting at Tools.Count appends the button after every existing tool.
		arv_プレビュー.Toolbar.Tools.Insert(arv_プレビュー.Toolbar.Tools.Count, RoundButton);

		//印刷終了ボタン
		icon = My.Resources.rscCRM印刷プレビュー.icon_close;
		this.arv_プレビュー.Toolbar.Images.Images.Add(icon);
		RoundButton = new DataDynamics.ActiveReports.Toolbar.Button();
		RoundButton.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon;
		RoundButton.ImageIndex = 14;
		RoundButton.Caption = "閉じる　(F12)";
		RoundButton.Id = 5002;
		RoundButton.ToolTip = "レポートを閉じます。";
		RoundButton.Visible = true;
		RoundButton.Enabled = true;
		arv_プレビュー.Toolbar.Tools.Insert(arv_プレビュー.Toolbar.Tools.Count, RoundButton);

		//.NET標準ダイアログをつかうかどうか
		fm = new MarginSettingWindow();
		fm = new MarginSettingWindow();
		// When the margin settings say to use the .NET dialog, printing skips Dia_Print and lets
		// the library show its dialog.
		m_isOriginalPrintDialog = ! fm.IsDialogDotNet;
		fm = null;
		// Any exception from setting the zoom is caught and ignored, leaving the zoom set in
		// InitializeComponent.
		try
		{
			arv_プレビュー.ReportViewer.Zoom = -2f;
		}
		catch (Exception ex)
		{
		}
	}
	/// <summary>
	/// Clicks on tools other than the two added in Load fall through the switch with no action
	/// here.
	/// </summary>
	private void arv_プレビュー_ToolClick(System.Object sender, DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs e)
	{
		switch (e.Tool.Id)
		{
			case 5001:
				RunPrinting();
				break;
			case 5002:
				Close();
				break;
		}
	}
	#endregion

	#region "プライベートメソッド"
	private void RunPrinting()
	{
		if (m_isOriginalPrintDialog)
		{
			// MaxPage gets the rendered page count, so a 12-page report passes 12 to the dialog.
			Dia_Print fm = new Dia_Print();
			fm.ARDocument = m_doc;
			fm.DefaultPrintName = m_doc.Printer.DefaultPageSettings.PrinterSettings.PrinterName;
			fm.MaxPage = m_doc.Pages.Count;
			fm.TopMost = TopMost;
			if (fm.ShowDialog() == DialogResult.OK)
			{
				// The dialog hands back its document, which replaces m_doc before the user's
				// choices are written into its printer settings.
				m_doc = fm.ARDocument;
				m_doc.Printer.PrinterSettings.PrinterName = fm.PrinterName;
				m_doc.Printer.PrinterSettings.Collate = fm.Collate;
				// Range, FromPage and ToPage are written only for a partial range; choosing all
				// pages leaves those settings as the document already had them.
				if (fm.PrintRange != PrintRange.AllPages)
				{
					m_doc.Printer.PrinterSettings.PrintRange = fm.PrintRange;
					m_doc.Printer.PrinterSettings.FromPage = fm.FromPage;
					m_doc.Printer.PrinterSettings.ToPage = fm.ToPage;
				}
				m_doc.Printer.PrinterSettings.PrintToFile = fm.PrintToFile;
				m_doc.Printer.PrinterSettings.Copies = fm.Copies;
				// The custom dialog has already collected the settings, so the library's print
				// dialog is not shown again.
				m_doc.Print(false, true, false);
			}
		}
		else
		{
			// On this path the library shows its own print dialog before printing.
			m_doc.Print(true, true, false);
		}
		// Mono (seen without a window manager) does not give the keys back to the preview when the
		// print dialog closes, so F8/F12 would reach nothing: take the focus back.
		Focus();
	}
	#endregion

	}
}
