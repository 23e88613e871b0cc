// Stand-in for ActiveReports' SectionReport (GrapeCity.ActiveReports), its page settings
// (GrapeCity.ActiveReports.Document.Section) and style sheet (DDCssLib). GrapeCity.ActiveReports and
// DataDynamics.ActiveReports are two names of one engine here: a report's Document is the
// DataDynamics.ActiveReports.Document.Document that the viewer and the print library take.
// Run() really runs the report: ReportStart, DataInitialize, then one Detail per data row (FetchData,
// TextBox values from DataField in OutputFormat, Detail.Format), NoData when there is no row,
// PageStart/PageEnd around each page, ReportEnd; the sections are laid out onto pages of the
// Document (paper size and margins from PageSettings, a new page when the next Detail does not fit
// or after a section holding a PageBreak).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using GrapeCity.ActiveReports.Document.Section;
using GrapeCity.ActiveReports.SectionReportModel;
using ARDocument = DataDynamics.ActiveReports.Document;

namespace GrapeCity.ActiveReports
{
	public class SectionReport : Component, ISupportInitialize
	{
		public delegate void FetchEventHandler(object sender, FetchEventArgs eArgs);

		/// <summary>EOF false: print a Detail for the current row; a handler sets EOF true to stop.
		/// Unbound (no DataSource) it starts true, and a handler sets it false for each row it gives.</summary>
		public class FetchEventArgs : EventArgs
		{
			public bool EOF { get; set; }
		}

		public SectionReport()
		{
			PrintWidth = 6.5f;
		}

		public Collection<Section> Sections { get; } = new Collection<Section>();
		public PageSettings PageSettings { get; } = new PageSettings();
		public DDCssLib.StyleSheet StyleSheet { get; } = new DDCssLib.StyleSheet();
		public float PrintWidth { get; set; }
		public bool MasterReport { get; set; }
		/// <summary>A DataTable, DataView or DataSet (its first table); null runs the report unbound.</summary>
		public object DataSource { get; set; }
		public ARDocument.Document Document { get; } = new ARDocument.Document();

		public event EventHandler ReportStart;
		public event EventHandler DataInitialize;
		public event FetchEventHandler FetchData;
		public event EventHandler NoData;
		public event EventHandler PageStart;
		public event EventHandler PageEnd;
		public event EventHandler ReportEnd;

		void ISupportInitialize.BeginInit() { }
		void ISupportInitialize.EndInit() { }

		public void Run()
		{
			Document.Pages.Clear();
			ReportStart?.Invoke(this, EventArgs.Empty);
			DataInitialize?.Invoke(this, EventArgs.Empty);
			IList records = Records();
			var layout = new Layout(this);
			int index = 0;
			bool any = false;
			while (true)
			{
				object record = null;
				var fetch = new FetchEventArgs();
				if (records != null)
				{
					if (index >= records.Count) break;
					record = records[index++];
					FetchData?.Invoke(this, fetch);
					if (fetch.EOF) break;
				}
				else if (FetchData != null)
				{
					fetch.EOF = true;
					FetchData(this, fetch);
					if (fetch.EOF) break;
				}
				else if (any)
				{
					break;
				}
				any = true;
				layout.PrintDetail(record);
			}
			if (any) layout.Finish();
			else NoData?.Invoke(this, EventArgs.Empty);
			ReportEnd?.Invoke(this, EventArgs.Empty);
		}

		private IList Records()
		{
			object source = DataSource;
			if (source is DataSet set) source = set.Tables[0];
			switch (source)
			{
				case null: return null;
				case DataTable table: return table.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).ToList();
				case DataView view: return view.Cast<DataRowView>().ToList();
				default: throw new NotSupportedException("DataSource must be a DataTable, DataView or DataSet: " + source.GetType());
			}
		}

		internal static object FieldValue(object record, string field)
		{
			DataRow row = record as DataRow ?? (record as DataRowView)?.Row;
			if (row == null || !row.Table.Columns.Contains(field)) return null;
			return row[field];
		}

		/// <summary>The value in a VB/.NET format string; a string that reads as a number or a date is
		/// formatted as one.</summary>
		internal static string FormatValue(object value, string format)
		{
			if (value == null || value is DBNull) return "";
			if (string.IsNullOrEmpty(format)) return Convert.ToString(value, CultureInfo.CurrentCulture);
			if (value is string s)
			{
				if (decimal.TryParse(s, NumberStyles.Number, CultureInfo.CurrentCulture, out decimal d)) value = d;
				else if (DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, out DateTime t)) value = t;
				else return s;
			}
			return Microsoft.VisualBasic.Strings.Format(value, format);
		}

		/// <summary>Places sections onto the Document's pages, in inches from the paper's top left.</summary>
		private sealed class Layout
		{
			private readonly SectionReport m_rpt;
			private readonly PageHeader m_header;
			private readonly PageFooter m_footer;
			private readonly Detail m_detail;
			private readonly float m_paperW, m_paperH;
			private readonly Dictionary<string, ARDocument.TextStyle> m_styles = new Dictionary<string, ARDocument.TextStyle>();
			private readonly List<ARDocument.TextOp> m_pageCounts = new List<ARDocument.TextOp>();
			private ARDocument.Page m_page;
			private object m_record;
			private float m_y;
			private int m_detailsOnPage;
			private bool m_breakAfter;

			internal Layout(SectionReport rpt)
			{
				m_rpt = rpt;
				m_header = rpt.Sections.OfType<PageHeader>().FirstOrDefault();
				m_footer = rpt.Sections.OfType<PageFooter>().FirstOrDefault();
				m_detail = rpt.Sections.OfType<Detail>().FirstOrDefault();
				PageSettings ps = rpt.PageSettings;
				bool landscape = ps.Orientation == PageOrientation.Landscape;
				m_paperW = landscape ? ps.PaperHeight : ps.PaperWidth;
				m_paperH = landscape ? ps.PaperWidth : ps.PaperHeight;
			}

			private Margins M { get { return m_rpt.PageSettings.Margins; } }

			internal void PrintDetail(object record)
			{
				m_record = record;
				if (m_detail == null) return;
				Bind(m_detail);
				m_detail.OnFormat();
				if (!m_detail.Visible) return;
				float bottom = m_paperH - M.Bottom - (m_footer != null && m_footer.Visible ? m_footer.Height : 0f);
				if (m_page == null || m_breakAfter || (m_detailsOnPage > 0 && m_y + m_detail.Height > bottom))
				{
					if (m_page != null) EndPage();
					StartPage();
				}
				Print(m_detail);
				m_detailsOnPage++;
				m_breakAfter = m_detail.Controls.Any(c => c is PageBreak && c.Visible);
			}

			internal void Finish()
			{
				if (m_page != null) EndPage();
				foreach (ARDocument.TextOp op in m_pageCounts) op.Text = m_rpt.Document.Pages.Count.ToString();
			}

			private void StartPage()
			{
				m_page = new ARDocument.Page(m_paperW, m_paperH);
				m_rpt.Document.Pages.Add(m_page);
				m_detailsOnPage = 0;
				m_breakAfter = false;
				m_rpt.PageStart?.Invoke(m_rpt, EventArgs.Empty);
				m_y = M.Top;
				if (m_header == null) return;
				Bind(m_header);
				m_header.OnFormat();
				if (m_header.Visible) Print(m_header);
			}

			private void EndPage()
			{
				if (m_footer != null)
				{
					Bind(m_footer);
					m_footer.OnFormat();
					if (m_footer.Visible)
					{
						m_y = m_paperH - M.Bottom - m_footer.Height;
						Print(m_footer);
					}
				}
				m_rpt.PageEnd?.Invoke(m_rpt, EventArgs.Empty);
			}

			private void Bind(Section section)
			{
				if (m_record == null) return;
				foreach (TextBox t in section.Controls.OfType<TextBox>())
				{
					if (string.IsNullOrEmpty(t.DataField)) continue;
					t.Value = FieldValue(m_record, t.DataField);
					t.Text = FormatValue(t.Value, t.OutputFormat);
				}
			}

			private void Print(Section section)
			{
				section.OnBeforePrint();
				float ox = M.Left, oy = m_y;
				foreach (ARControl c in section.Controls)
				{
					if (!c.Visible) continue;
					var r = new RectangleF(ox + c.Left, oy + c.Top, c.Width, c.Height);
					switch (c)
					{
						case Line l:
							m_page.Ops.Add(new ARDocument.LineOp(ox + l.X1, oy + l.Y1, ox + l.X2, oy + l.Y2, l.LineWeight));
							break;
						case Label lb:
							m_page.Ops.Add(new ARDocument.TextOp(r, lb.Text, Style(lb.Style), false));
							break;
						case TextBox t:
							var op = new ARDocument.TextOp(r, t.Text, Style(t.Style), t.ShrinkToFit);
							if (t.SummaryType == SummaryType.PageCount)
							{
								if (t.SummaryRunning == SummaryRunning.All) op.Text = m_rpt.Document.Pages.Count.ToString();
								else m_pageCounts.Add(op);
							}
							m_page.Ops.Add(op);
							break;
					}
				}
				section.OnAfterPrint();
				m_y += section.Height;
			}

			private ARDocument.TextStyle Style(string css)
			{
				css = css ?? "";
				if (!m_styles.TryGetValue(css, out ARDocument.TextStyle style))
				{
					DDCssLib.StyleSheetRule normal = m_rpt.StyleSheet.FirstOrDefault(x => x.Name == "Normal");
					style = new ARDocument.TextStyle();
					style.Apply(normal?.Text);
					style.Apply(css);
					m_styles.Add(css, style);
				}
				return style;
			}
		}
	}
}

namespace GrapeCity.ActiveReports.Document.Section
{
	public enum PageOrientation { Portrait, Landscape }

	/// <summary>Margins in inches.</summary>
	public class Margins
	{
		public float Top { get; set; } = 1f;
		public float Bottom { get; set; } = 1f;
		public float Left { get; set; } = 1f;
		public float Right { get; set; } = 1f;
	}

	/// <summary>The paper in inches as it stands portrait; Landscape turns it.</summary>
	public class PageSettings
	{
		public PageOrientation Orientation { get; set; }
		public float PaperWidth { get; set; } = 8.5f;
		public float PaperHeight { get; set; } = 11f;
		public Margins Margins { get; } = new Margins();
	}
}

namespace DDCssLib
{
	/// <summary>A named CSS rule; the rule named "Normal" is the base style of every text control.</summary>
	public class StyleSheetRule
	{
		public StyleSheetRule(string text, string name) : this(text, name, null) { }

		public StyleSheetRule(string text, string name, string parentName)
		{
			Text = text;
			Name = name;
			ParentName = parentName;
		}

		public string Text { get; set; }
		public string Name { get; set; }
		public string ParentName { get; set; }
	}

	public class StyleSheet : Collection<StyleSheetRule> { }
}
