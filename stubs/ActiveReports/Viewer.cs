// Stand-in for the ActiveReports viewer control (DataDynamics.ActiveReports.Viewer.Viewer) and its
// toolbar (DataDynamics.ActiveReports.Toolbar): shows a Document's pages at a zoom, one page or
// several (MultiplePageCols x MultiplePageRows), with a table of contents listing the pages and a
// toolbar whose Tools and Images the caller may edit. Every tool click raises ToolClick with the tool;
// the built-in tools also do their own work (print, zoom, page moves). The built-in icons are blank
// placeholders.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;
using ARDocument = DataDynamics.ActiveReports.Document;

namespace DataDynamics.ActiveReports.Toolbar
{
	public enum ButtonStyle { Text, Icon, TextAndIcon }

	public class Tool
	{
		private string m_caption, m_toolTip;
		private bool m_visible = true, m_enabled = true;
		private int m_imageIndex = -1;

		internal Toolbar Owner { get; set; }
		public int Id { get; set; }
		public string Caption { get { return m_caption; } set { m_caption = value; Changed(); } }
		public string ToolTip { get { return m_toolTip; } set { m_toolTip = value; Changed(); } }
		public bool Visible { get { return m_visible; } set { m_visible = value; Changed(); } }
		public bool Enabled { get { return m_enabled; } set { m_enabled = value; Changed(); } }
		public int ImageIndex { get { return m_imageIndex; } set { m_imageIndex = value; Changed(); } }

		private void Changed() { Owner?.Rebuild(); }
	}

	public class Button : Tool
	{
		private ButtonStyle m_style = ButtonStyle.TextAndIcon;

		public ButtonStyle ButtonStyle { get { return m_style; } set { m_style = value; Owner?.Rebuild(); } }
	}

	public class Separator : Tool { }

	public class ToolClickEventArgs : EventArgs
	{
		public ToolClickEventArgs(Tool tool) { Tool = tool; }
		public Tool Tool { get; }
	}

	public class ToolsCollection : Collection<Tool>
	{
		private readonly Toolbar m_owner;

		internal ToolsCollection(Toolbar owner) { m_owner = owner; }

		protected override void InsertItem(int index, Tool item) { item.Owner = m_owner; base.InsertItem(index, item); m_owner.Rebuild(); }
		protected override void SetItem(int index, Tool item) { item.Owner = m_owner; base.SetItem(index, item); m_owner.Rebuild(); }
		protected override void RemoveItem(int index) { base.RemoveItem(index); m_owner.Rebuild(); }
		protected override void ClearItems() { base.ClearItems(); m_owner.Rebuild(); }
	}

	/// <summary>The viewer's tool strip, built from Tools; Images holds the tools' icons.</summary>
	public class Toolbar : ToolStrip
	{
		internal event EventHandler<ToolClickEventArgs> Click_;
		private readonly ToolStripLabel m_pageLabel = new ToolStripLabel { Alignment = ToolStripItemAlignment.Right };

		public Toolbar()
		{
			GripStyle = ToolStripGripStyle.Hidden;
			Images = new ImageList { ColorDepth = ColorDepth.Depth32Bit, ImageSize = new Size(16, 16) };
			Tools = new ToolsCollection(this);
		}

		public ToolsCollection Tools { get; }
		public ImageList Images { get; }

		internal string PageText { set { m_pageLabel.Text = value; } }

		internal void Rebuild()
		{
			SuspendLayout();
			Items.Clear();
			foreach (Tool tool in Tools)
			{
				if (!tool.Visible) continue;
				if (tool is Separator) { Items.Add(new ToolStripSeparator()); continue; }
				ButtonStyle style = (tool as Button)?.ButtonStyle ?? ButtonStyle.Text;
				var item = new ToolStripButton(tool.Caption) { ToolTipText = tool.ToolTip, Enabled = tool.Enabled };
				if (style != ButtonStyle.Text && tool.ImageIndex >= 0 && tool.ImageIndex < Images.Images.Count)
					item.Image = Images.Images[tool.ImageIndex];
				item.DisplayStyle = style == ButtonStyle.Icon ? ToolStripItemDisplayStyle.Image
					: style == ButtonStyle.Text ? ToolStripItemDisplayStyle.Text : ToolStripItemDisplayStyle.ImageAndText;
				Tool clicked = tool;
				item.Click += (s, e) => Click_?.Invoke(this, new ToolClickEventArgs(clicked));
				Items.Add(item);
			}
			Items.Add(m_pageLabel);
			ResumeLayout();
		}
	}
}

namespace DataDynamics.ActiveReports.Viewer
{
	using TB = DataDynamics.ActiveReports.Toolbar;

	public enum ViewType { Normal, Multipage }

	/// <summary>The page area's settings. CurrentPage counts from 0. Zoom: a scale (1 = 100%), or -1 to
	/// fit the page width, -2 to fit the whole page.</summary>
	public class ReportViewer
	{
		private readonly Viewer m_owner;
		private int m_currentPage;
		private int m_cols = 1, m_rows = 1;
		private ViewType m_viewType;
		private float m_zoom = 1f;

		internal ReportViewer(Viewer owner) { m_owner = owner; }

		public int CurrentPage
		{
			get { return m_currentPage; }
			set { m_currentPage = Math.Max(0, Math.Min(value, m_owner.PageCount - 1)); m_owner.Redraw(); }
		}
		public int MultiplePageCols { get { return m_cols; } set { m_cols = Math.Max(1, value); m_owner.Redraw(); } }
		public int MultiplePageRows { get { return m_rows; } set { m_rows = Math.Max(1, value); m_owner.Redraw(); } }
		public ViewType ViewType { get { return m_viewType; } set { m_viewType = value; m_owner.Redraw(); } }
		public float Zoom { get { return m_zoom; } set { m_zoom = value; m_owner.Redraw(); } }
	}

	/// <summary>The table of contents pane: one entry per page; Text is its caption.</summary>
	public class TableOfContents : Panel
	{
		private readonly System.Windows.Forms.Label m_caption = new System.Windows.Forms.Label { Dock = DockStyle.Top, Height = 20, TextAlign = ContentAlignment.MiddleLeft };
		internal readonly ListBox List = new ListBox { Dock = DockStyle.Fill, IntegralHeight = false };

		public TableOfContents()
		{
			Controls.Add(List);
			Controls.Add(m_caption);
		}

		protected override void OnTextChanged(EventArgs e)
		{
			base.OnTextChanged(e);
			m_caption.Text = Text;
		}
	}

	public class Viewer : UserControl
	{
		private const int ToolTOC = 1, ToolPrint = 2, ToolZoomOut = 3, ToolZoomIn = 4, Tool100 = 5, ToolFitWidth = 6, ToolWholePage = 7,
			ToolFirst = 8, ToolPrev = 9, ToolNext = 10, ToolLast = 11, ToolSingle = 12, ToolMulti = 13;
		private readonly PageArea m_area;
		private ARDocument.Document m_document;

		public event EventHandler<TB.ToolClickEventArgs> ToolClick;

		public Viewer()
		{
			ReportViewer = new ReportViewer(this);
			TableOfContents = new TableOfContents { Dock = DockStyle.Left, Width = 200, Visible = false, Text = "Table Of Contents" };
			TableOfContents.List.SelectedIndexChanged += (s, e) => { if (TableOfContents.List.SelectedIndex >= 0) ReportViewer.CurrentPage = TableOfContents.List.SelectedIndex; };
			Toolbar = new TB.Toolbar { Dock = DockStyle.Top };
			m_area = new PageArea(this) { Dock = DockStyle.Fill };
			Controls.Add(m_area);
			Controls.Add(TableOfContents);
			Controls.Add(Toolbar);
			Toolbar.Click_ += OnToolClick;
			AddTool(ToolTOC, "目次", "目次の表示/非表示");
			Toolbar.Tools.Add(new TB.Separator());
			AddTool(ToolPrint, "印刷", "印刷");
			Toolbar.Tools.Add(new TB.Separator());
			AddTool(ToolZoomOut, "縮小", "縮小");
			AddTool(ToolZoomIn, "拡大", "拡大");
			AddTool(Tool100, "100%", "実際のサイズ");
			AddTool(ToolFitWidth, "幅", "ページ幅に合わせる");
			AddTool(ToolWholePage, "全体", "ページ全体を表示");
			Toolbar.Tools.Add(new TB.Separator());
			AddTool(ToolFirst, "|<", "最初のページ");
			AddTool(ToolPrev, "<", "前のページ");
			AddTool(ToolNext, ">", "次のページ");
			AddTool(ToolLast, ">|", "最後のページ");
			Toolbar.Tools.Add(new TB.Separator());
			AddTool(ToolSingle, "1ページ", "1ページ表示");
			AddTool(ToolMulti, "複数ページ", "複数ページ表示");
		}

		public ReportViewer ReportViewer { get; }
		public TableOfContents TableOfContents { get; }
		public TB.Toolbar Toolbar { get; }

		public ARDocument.Document Document
		{
			get { return m_document; }
			set
			{
				m_document = value;
				TableOfContents.List.Items.Clear();
				// This stub fills the list with one numbered entry per page, unlike ActiveReports,
				// whose table of contents shows the document's bookmarks.
				for (int i = 1; i <= PageCount; i++) TableOfContents.List.Items.Add(i + " ページ");
				ReportViewer.CurrentPage = 0;
			}
		}

		internal int PageCount { get { return m_document == null ? 0 : m_document.Pages.Count; } }

		internal void Redraw()
		{
			Toolbar.PageText = PageCount == 0 ? "" : (ReportViewer.CurrentPage + 1) + " / " + PageCount;
			m_area.Invalidate();
			m_area.UpdateScroll();
		}

		private void AddTool(int id, string caption, string toolTip)
		{
			Toolbar.Images.Images.Add(new Bitmap(16, 16));
			Toolbar.Tools.Add(new TB.Button { Id = id, Caption = caption, ToolTip = toolTip, ImageIndex = Toolbar.Images.Images.Count - 1 });
		}

		private void OnToolClick(object sender, TB.ToolClickEventArgs e)
		{
			ReportViewer rv = ReportViewer;
			switch (e.Tool.Id)
			{
				case ToolTOC: TableOfContents.Visible = !TableOfContents.Visible; break;
				case ToolPrint: m_document?.Print(true, true, false); break;
				case ToolZoomOut: rv.Zoom = m_area.Ppi / 96f / 1.25f; break;
				case ToolZoomIn: rv.Zoom = m_area.Ppi / 96f * 1.25f; break;
				case Tool100: rv.Zoom = 1f; break;
				case ToolFitWidth: rv.Zoom = -1f; break;
				case ToolWholePage: rv.Zoom = -2f; break;
				case ToolFirst: rv.CurrentPage = 0; break;
				case ToolPrev: rv.CurrentPage--; break;
				case ToolNext: rv.CurrentPage++; break;
				case ToolLast: rv.CurrentPage = PageCount - 1; break;
				case ToolSingle: rv.ViewType = ViewType.Normal; break;
				case ToolMulti: rv.ViewType = ViewType.Multipage; break;
			}
			ToolClick?.Invoke(this, e);
		}

		/// <summary>The scrolling area that draws the pages.</summary>
		private sealed class PageArea : Panel
		{
			private const int Gap = 12;
			private readonly Viewer m_viewer;

			internal PageArea(Viewer viewer)
			{
				m_viewer = viewer;
				AutoScroll = true;
				BackColor = Color.DimGray;
				DoubleBuffered = true;
				ResizeRedraw = true;
			}

			private int Cols { get { return m_viewer.ReportViewer.ViewType == ViewType.Multipage ? m_viewer.ReportViewer.MultiplePageCols : 1; } }
			private int Rows { get { return m_viewer.ReportViewer.ViewType == ViewType.Multipage ? m_viewer.ReportViewer.MultiplePageRows : 1; } }

			/// <summary>Pixels to the inch at the current zoom.</summary>
			internal float Ppi
			{
				get
				{
					if (m_viewer.PageCount == 0) return 96f;
					ARDocument.Page page = m_viewer.Document.Pages[m_viewer.ReportViewer.CurrentPage];
					float zoom = m_viewer.ReportViewer.Zoom;
					if (zoom > 0) return 96f * zoom;
					float byWidth = (ClientSize.Width - Gap * (Cols + 1)) / (float)Cols / page.Width;
					float byHeight = (ClientSize.Height - Gap * (Rows + 1)) / (float)Rows / page.Height;
					return Math.Max(4f, zoom == -1f ? byWidth : Math.Min(byWidth, byHeight));
				}
			}

			internal void UpdateScroll()
			{
				if (m_viewer.PageCount == 0) { AutoScrollMinSize = Size.Empty; return; }
				ARDocument.Page page = m_viewer.Document.Pages[m_viewer.ReportViewer.CurrentPage];
				float ppi = Ppi;
				AutoScrollMinSize = new Size((int)(page.Width * ppi + Gap) * Cols + Gap, (int)(page.Height * ppi + Gap) * Rows + Gap);
			}

			protected override void OnResize(EventArgs e)
			{
				base.OnResize(e);
				UpdateScroll();
			}

			protected override void OnPaint(PaintEventArgs e)
			{
				base.OnPaint(e);
				if (m_viewer.PageCount == 0) return;
				float ppi = Ppi;
				int first = m_viewer.ReportViewer.CurrentPage;
				for (int i = 0; i < Cols * Rows && first + i < m_viewer.PageCount; i++)
				{
					ARDocument.Page page = m_viewer.Document.Pages[first + i];
					float w = page.Width * ppi, h = page.Height * ppi;
					float x = AutoScrollPosition.X + Gap + (i % Cols) * (w + Gap);
					float y = AutoScrollPosition.Y + Gap + (i / Cols) * (h + Gap);
					if (Cols == 1 && w + 2 * Gap < ClientSize.Width) x = (ClientSize.Width - w) / 2f;
					e.Graphics.FillRectangle(Brushes.White, x, y, w, h);
					page.Draw(e.Graphics, x, y, ppi);
				}
			}
		}
	}
}
