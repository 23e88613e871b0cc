/*
 * Drives the preview form without a user. Each test runs in its own temporary working folder with
 * XDG_DATA_HOME pointed there, so printed pages land as image files under 印刷 in it and no stored
 * print-dialog choice exists. Key presses reach the form through its protected OnKeyDown. Each
 * modal dialog they open is answered by a timer set up beforehand, because the press does not
 * return until the dialog closes. The files written are read back to check which pages were
 * printed and in what order.
 */
using System;
using System.Data;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using DataDynamics.ActiveReports.Document;
using GrapeCity.ActiveReports;
using GrapeCity.ActiveReports.SectionReportModel;
using PELNOTRA.CRM.ActiveReports;
using Xunit;

/// <summary>The preview dialog: F8 prints through Dia_Print, F12 and the added close button close it.</summary>
public class PreviewTests : IDisposable
{
	private readonly string m_dir = Path.Combine(Path.GetTempPath(), "arpreview_" + Guid.NewGuid().ToString("N"));
	private readonly string m_oldDir = Directory.GetCurrentDirectory();
	/// <summary>
	/// Kept so Dispose can restore it; a null value removes the variable again.
	/// </summary>
	private readonly string m_oldData = Environment.GetEnvironmentVariable("XDG_DATA_HOME");

	public PreviewTests()
	{
		Directory.CreateDirectory(m_dir);
		Directory.SetCurrentDirectory(m_dir);
		// MarginSettingWindow's stored choice lives here: none, so F8 opens Dia_Print.
		Environment.SetEnvironmentVariable("XDG_DATA_HOME", m_dir);
	}

	public void Dispose()
	{
		Directory.SetCurrentDirectory(m_oldDir);
		Environment.SetEnvironmentVariable("XDG_DATA_HOME", m_oldData);
		Directory.Delete(m_dir, true);
	}

	/// <summary>A report run over three rows, one page each.</summary>
	private static Document ThreePages()
	{
		var rpt = new SectionReport();
		var detail = new Detail { Height = 1f };
		detail.Controls.Add(new GrapeCity.ActiveReports.SectionReportModel.TextBox { DataField = "No", Width = 1f, Height = 0.3f });
		// A break after each detail puts each row on a new page, so three rows give three pages.
		detail.Controls.Add(new PageBreak());
		rpt.Sections.Add(detail);
		var table = new DataTable();
		table.Columns.Add("No", typeof(int));
		for (int i = 1; i <= 3; i++) table.Rows.Add(i);
		rpt.DataSource = table;
		rpt.Run();
		return rpt.Document;
	}

	private static Dia_印刷プレビュー ShowPreview(Document doc)
	{
		var preview = new Dia_印刷プレビュー();
		preview.Document = doc;
		preview.Show();
		return preview;
	}

	private static void Press(Form form, Keys key)
	{
		typeof(Control).GetMethod("OnKeyDown", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(form, new object[] { new KeyEventArgs(key) });
	}

	/// <summary>Runs act on the dialog T once it is shown modally; any other modal form left after
	/// ten seconds is closed so that the test cannot hang.</summary>
	private static void OnDialog<T>(Action<T> act) where T : Form
	{
		// A Windows Forms timer ticks on the UI thread, which the modal dialog's message loop
		// keeps pumping, so act runs while the key press is still blocked. 100 ticks of 100 ms
		// give the ten seconds.
		var timer = new Timer { Interval = 100 };
		int ticks = 0;
		timer.Tick += (s, e) =>
		{
			T dlg = Application.OpenForms.OfType<T>().FirstOrDefault(f => f.Visible);
			if (dlg == null && ++ticks < 100) return;
			timer.Stop();
			if (dlg != null) act(dlg);
			else foreach (Form f in Application.OpenForms.Cast<Form>().Where(f => f.Modal).ToList()) f.Close();
		};
		timer.Start();
	}

	private static string[] PrintedPages()
	{
		// Names read <time>_<sheet>_p<page>.png. Sorting by the full name orders runs by time and
		// sheets by their three-digit number, and the last part after '_' is the page, such as
		// p002.png.
		return Directory.Exists("印刷") ? Directory.GetFiles("印刷").OrderBy(f => f).Select(f => Path.GetFileName(f).Split('_').Last()).ToArray() : new string[0];
	}

	[Fact]
	public void F8_PrintsWithTheChoicesOfDia_Print()
	{
		Document doc = ThreePages();
		using (Dia_印刷プレビュー preview = ShowPreview(doc))
		{
			OnDialog<Dia_Print>(dlg =>
			{
				dlg.rdo_ページ指定.Checked = true;
				dlg.num_開始.Value = 2;
				dlg.num_終了.Value = 2;
				dlg.num_部数.Value = 2;
				dlg.chk_部単位.Checked = false;
				dlg.chk_ファイルへ出力.Checked = true;
				dlg.btn_印刷.PerformClick();
			});
			Press(preview, Keys.F8);

			PrinterSettings ps = doc.Printer.PrinterSettings;
			Assert.Equal(PrintRange.SomePages, ps.PrintRange);
			Assert.Equal(2, ps.FromPage);
			Assert.Equal(2, ps.ToPage);
			Assert.Equal(2, ps.Copies);
			Assert.False(ps.Collate);
			Assert.True(ps.PrintToFile);
			// Two uncollated copies of page 2 give two sheets, both of page 2.
			Assert.Equal(new[] { "p002.png", "p002.png" }, PrintedPages());

			// F8 again: Dia_Print shows the range the document holds, and すべて prints every page.
			string shown = null;
			OnDialog<Dia_Print>(dlg =>
			{
				shown = dlg.rdo_ページ指定.Checked + " " + dlg.num_開始.Value + "-" + dlg.num_終了.Value;
				dlg.rdo_すべて.Checked = true;
				dlg.num_部数.Value = 1;
				dlg.btn_印刷.PerformClick();
			});
			Press(preview, Keys.F8);
			Assert.Equal("True 2-2", shown);
			// The folder is not emptied between runs, so the first run's two files, which sort
			// first by their earlier time, are skipped.
			Assert.Equal(new[] { "p001.png", "p002.png", "p003.png" }, PrintedPages().Skip(2));
		}
	}

	[Fact]
	public void CancelInDia_Print_PrintsNothingAndKeepsTheSettings()
	{
		Document doc = ThreePages();
		using (Dia_印刷プレビュー preview = ShowPreview(doc))
		{
			OnDialog<Dia_Print>(dlg =>
			{
				dlg.rdo_ページ指定.Checked = true;
				dlg.num_部数.Value = 3;
				dlg.btn_キャンセル.PerformClick();
			});
			Press(preview, Keys.F8);

			// These are the values a new PrinterSettings holds: nothing chosen in the cancelled
			// dialog reached the document.
			Assert.Equal(PrintRange.AllPages, doc.Printer.PrinterSettings.PrintRange);
			Assert.Equal(1, doc.Printer.PrinterSettings.Copies);
			Assert.Empty(PrintedPages());
		}
	}

	[Fact]
	public void F12AndTheCloseButton_CloseThePreview()
	{
		Dia_印刷プレビュー byKey = ShowPreview(ThreePages());
		Press(byKey, Keys.F12);
		Assert.True(byKey.IsDisposed);

		Dia_印刷プレビュー byButton = ShowPreview(ThreePages());
		byButton.arv_プレビュー.Toolbar.Items.OfType<ToolStripButton>().Single(b => b.Text == "閉じる　(F12)").PerformClick();
		Assert.True(byButton.IsDisposed);
	}
}
