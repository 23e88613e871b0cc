// Stand-in for the ActiveReports document (DataDynamics.ActiveReports.Document.Document): the pages a
// report run draws (labels, text boxes and lines kept as drawing steps in inches, drawn at any scale
// for the viewer, the printer and image files) and its printer.
// Print goes through System.Drawing.Printing to the chosen printer. When no printer is installed
// (PrinterSettings not valid, as on this machine) or PrintToFile is set, the pages are written as
// PNG files to the folder 印刷 under the working directory instead, honouring the page range, the
// copies and collation: one file per printed sheet, named <time>_<sheet>_p<page>.png.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Drawing.Printing;
using System.Drawing.Text;
using System.Globalization;
using System.IO;
using System.Windows.Forms;

namespace DataDynamics.ActiveReports.Document
{
	public class Document
	{
		public PagesCollection Pages { get; } = new PagesCollection();
		public Printer Printer { get; } = new Printer();

		/// <summary>Prints the pages in PrinterSettings' range, or writes them to 印刷/ (see the top of
		/// this file). Printing runs on the calling thread; there is no status dialog.</summary>
		public bool Print(bool showPrintDialog, bool showStatusDialog, bool usePrintingThread)
		{
			PrinterSettings ps = Printer.PrinterSettings;
			if (showPrintDialog)
			{
				ps.MinimumPage = 1;
				ps.MaximumPage = Math.Max(1, Pages.Count);
				if (ps.ToPage == 0) { ps.FromPage = 1; ps.ToPage = ps.MaximumPage; }
				using (var dlg = new PrintDialog { PrinterSettings = ps, AllowSomePages = true, AllowPrintToFile = true })
				{
					if (dlg.ShowDialog() != DialogResult.OK) return false;
				}
			}
			int from = 1, to = Pages.Count;
			if (ps.PrintRange == PrintRange.SomePages)
			{
				from = Math.Max(from, ps.FromPage);
				to = Math.Min(to, ps.ToPage);
			}
			if (from > to) return false;
			if (!ps.IsValid || ps.PrintToFile) WriteFiles(from, to, Math.Max((short)1, ps.Copies), ps.Collate);
			else PrintPages(from, to, showStatusDialog);
			return true;
		}

		private void WriteFiles(int from, int to, int copies, bool collate)
		{
			string dir = Path.Combine(Directory.GetCurrentDirectory(), "印刷");
			Directory.CreateDirectory(dir);
			string stamp = DateTime.Now.ToString("yyyyMMdd_HHmmss_fff", CultureInfo.InvariantCulture);
			var order = new List<int>();
			if (collate)
				for (int c = 0; c < copies; c++) for (int p = from; p <= to; p++) order.Add(p);
			else
				for (int p = from; p <= to; p++) for (int c = 0; c < copies; c++) order.Add(p);
			for (int i = 0; i < order.Count; i++)
			{
				using (Bitmap bmp = Pages[order[i] - 1].ToBitmap(150f))
				{
					bmp.Save(Path.Combine(dir, string.Format("{0}_{1:000}_p{2:000}.png", stamp, i + 1, order[i])), ImageFormat.Png);
				}
			}
		}

		private void PrintPages(int from, int to, bool showStatusDialog)
		{
			using (var pd = new PrintDocument())
			{
				pd.PrinterSettings = Printer.PrinterSettings;
				pd.DefaultPageSettings = Printer.DefaultPageSettings;
				pd.DefaultPageSettings.Landscape = Pages[from - 1].Width > Pages[from - 1].Height;
				if (!showStatusDialog) pd.PrintController = new StandardPrintController();
				int next = from;
				pd.PrintPage += (s, e) =>
				{
					Graphics g = e.Graphics;
					g.PageUnit = GraphicsUnit.Pixel;
					float ppi = g.DpiX;
					Pages[next - 1].Draw(g, -e.PageSettings.HardMarginX * ppi / 100f, -e.PageSettings.HardMarginY * ppi / 100f, ppi);
					next++;
					e.HasMorePages = next <= to;
				};
				pd.Print();
			}
		}
	}

	public class PagesCollection : Collection<Page> { }

	/// <summary>The printer a document prints to; PrinterName is PrinterSettings.PrinterName.</summary>
	public class Printer
	{
		private PageSettings m_defaultPageSettings;

		public PrinterSettings PrinterSettings { get; } = new PrinterSettings();

		public PageSettings DefaultPageSettings
		{
			get { return m_defaultPageSettings ?? (m_defaultPageSettings = new PageSettings(PrinterSettings)); }
			set { m_defaultPageSettings = value; }
		}

		public string PrinterName
		{
			get { return PrinterSettings.PrinterName; }
			set { PrinterSettings.PrinterName = value; }
		}
	}

	/// <summary>One page: its size in inches and the drawing steps a report run put on it.</summary>
	public class Page
	{
		internal Page(float width, float height)
		{
			Width = width;
			Height = height;
		}

		internal float Width { get; }
		internal float Height { get; }
		internal List<DrawOp> Ops { get; } = new List<DrawOp>();

		/// <summary>Draws the page with its top left at (x, y) pixels, ppi pixels to the inch.</summary>
		internal void Draw(Graphics g, float x, float y, float ppi)
		{
			g.SmoothingMode = SmoothingMode.AntiAlias;
			g.TextRenderingHint = TextRenderingHint.AntiAlias;
			foreach (DrawOp op in Ops) op.Draw(g, x, y, ppi);
		}

		internal Bitmap ToBitmap(float dpi)
		{
			var bmp = new Bitmap((int)Math.Ceiling(Width * dpi), (int)Math.Ceiling(Height * dpi));
			bmp.SetResolution(dpi, dpi);
			using (Graphics g = Graphics.FromImage(bmp))
			{
				g.Clear(Color.White);
				g.PageUnit = GraphicsUnit.Pixel;
				Draw(g, 0, 0, dpi);
			}
			return bmp;
		}
	}

	internal abstract class DrawOp
	{
		internal abstract void Draw(Graphics g, float x, float y, float ppi);
	}

	internal sealed class LineOp : DrawOp
	{
		private readonly float m_x1, m_y1, m_x2, m_y2, m_weight;

		internal LineOp(float x1, float y1, float x2, float y2, float weight)
		{
			m_x1 = x1; m_y1 = y1; m_x2 = x2; m_y2 = y2; m_weight = weight;
		}

		internal override void Draw(Graphics g, float x, float y, float ppi)
		{
			using (var pen = new Pen(Color.Black, Math.Max(1f, m_weight * ppi / 96f)))
			{
				g.DrawLine(pen, x + m_x1 * ppi, y + m_y1 * ppi, x + m_x2 * ppi, y + m_y2 * ppi);
			}
		}
	}

	internal sealed class TextOp : DrawOp
	{
		private readonly RectangleF m_rect;
		private readonly TextStyle m_style;
		private readonly bool m_shrink;

		internal TextOp(RectangleF rect, string text, TextStyle style, bool shrinkToFit)
		{
			m_rect = rect;
			Text = text;
			m_style = style;
			m_shrink = shrinkToFit || style.ShrinkToFit;
		}

		internal string Text { get; set; }

		internal override void Draw(Graphics g, float x, float y, float ppi)
		{
			var r = new RectangleF(x + m_rect.X * ppi, y + m_rect.Y * ppi, m_rect.Width * ppi, m_rect.Height * ppi);
			if (m_style.BackColor.A != 0)
				using (var b = new SolidBrush(m_style.BackColor)) g.FillRectangle(b, r);
			if (string.IsNullOrEmpty(Text)) return;
			using (var sf = new StringFormat())
			{
				sf.Alignment = m_style.Align;
				sf.LineAlignment = m_style.VAlign;
				if (!m_style.Wrap) sf.FormatFlags |= StringFormatFlags.NoWrap;
				float px = m_style.SizePt * ppi / 72f;
				Font font = new Font(m_style.Family, px, m_style.FontStyle, GraphicsUnit.Pixel);
				try
				{
					// The Windows fonts' line is 1 em, the Noto line 1.45 em: a box made for one line
					// (under 2 em) is grown to hold the line, and its text stays on that line rather
					// than wrapping out of sight; where the Windows font's narrower punctuation would
					// have fitted and Noto's does not quite, the text is made smaller to fit.
					bool shrink = m_shrink;
					float line = font.GetHeight(g);
					if (r.Height < 2 * px && Text.IndexOf('\n') < 0)
					{
						if (r.Height < line)
						{
							float grow = line - r.Height;
							r.Y -= m_style.VAlign == StringAlignment.Far ? grow : m_style.VAlign == StringAlignment.Center ? grow / 2 : 0;
							r.Height = line;
						}
						sf.FormatFlags |= StringFormatFlags.NoWrap;
						shrink |= m_style.Wrap;
					}
					while (shrink && px > 2f && g.MeasureString(Text, font, PointF.Empty, sf).Width > r.Width)
					{
						font.Dispose();
						px *= 0.9f;
						font = new Font(m_style.Family, px, m_style.FontStyle, GraphicsUnit.Pixel);
					}
					using (var b = new SolidBrush(m_style.ForeColor)) g.DrawString(Text, font, b, r, sf);
				}
				finally
				{
					font.Dispose();
				}
			}
		}
	}

	/// <summary>The text style of a label or text box, from CSS-like "key: value; …" strings.</summary>
	internal sealed class TextStyle
	{
		private static readonly HashSet<string> Installed = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

		static TextStyle()
		{
			using (var fonts = new InstalledFontCollection())
				foreach (FontFamily f in fonts.Families) Installed.Add(f.Name);
		}

		/// <summary>A Japanese Windows font that is not installed becomes the Noto CJK font of like
		/// shape (MS Gothic, fixed-pitch: Noto Sans Mono CJK JP); other names go to fontconfig as they are.</summary>
		internal static string FontName(string family)
		{
			if (Installed.Contains(family)) return family;
			if (family.Contains("明朝") || family.IndexOf("Mincho", StringComparison.OrdinalIgnoreCase) >= 0) return "Noto Serif CJK JP";
			if (family.Contains("ゴシック") || family.IndexOf("Gothic", StringComparison.OrdinalIgnoreCase) >= 0 || family.Contains("メイリオ") || family.IndexOf("Meiryo", StringComparison.OrdinalIgnoreCase) >= 0)
				return family.Contains("Ｐ") || family.Contains("UI") || family.Contains("メイリオ") || family.Contains("Meiryo") ? "Noto Sans CJK JP" : "Noto Sans Mono CJK JP";
			return family;
		}

		internal string Family = "Arial";
		internal float SizePt = 10f;
		internal FontStyle FontStyle = FontStyle.Regular;
		internal Color ForeColor = Color.Black;
		internal Color BackColor = Color.Transparent;
		internal StringAlignment Align = StringAlignment.Near;
		internal StringAlignment VAlign = StringAlignment.Near;
		internal bool Wrap = true;
		internal bool ShrinkToFit;

		internal void Apply(string css)
		{
			if (string.IsNullOrEmpty(css)) return;
			foreach (string item in css.Split(';'))
			{
				int colon = item.IndexOf(':');
				if (colon < 0) continue;
				string key = item.Substring(0, colon).Trim().ToLowerInvariant();
				string value = item.Substring(colon + 1).Trim().Trim('"', '\'');
				if (value.Length == 0 || value == "inherit") continue;
				string v = value.ToLowerInvariant();
				switch (key)
				{
					case "font-family": Family = FontName(value); break;
					case "font-size":
						if (float.TryParse(v.Replace("pt", ""), NumberStyles.Float, CultureInfo.InvariantCulture, out float size)) SizePt = size;
						break;
					case "font-weight": FontStyle = v == "bold" || v.StartsWith("bold") ? FontStyle | FontStyle.Bold : FontStyle & ~FontStyle.Bold; break;
					case "font-style": FontStyle = v == "italic" ? FontStyle | FontStyle.Italic : FontStyle & ~FontStyle.Italic; break;
					case "text-decoration": FontStyle = v.Contains("underline") ? FontStyle | FontStyle.Underline : FontStyle & ~FontStyle.Underline; break;
					case "color": ForeColor = ColorTranslator.FromHtml(value); break;
					case "background-color": BackColor = ColorTranslator.FromHtml(value); break;
					case "text-align": Align = v == "center" ? StringAlignment.Center : v == "right" ? StringAlignment.Far : StringAlignment.Near; break;
					case "vertical-align": VAlign = v == "middle" ? StringAlignment.Center : v == "bottom" ? StringAlignment.Far : StringAlignment.Near; break;
					case "white-space":
					case "ddo-wrap-mode": Wrap = v != "nowrap"; break;
					case "ddo-shrink-to-fit": ShrinkToFit = v == "true"; break;
				}
			}
		}
	}
}
