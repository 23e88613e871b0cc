// Stand-in for FarPoint Spread's grid control (FarPoint.Win.Spread.FpSpread). Draws the active
// sheet as a plain grid: the column-header rows with their spans, borders and renderers, the
// visible columns (frozen leading and trailing columns stay put while the others scroll), the
// rows from the vertical scroll position; a click makes a cell active, and typing, F2, Enter or a
// double click edits an unlocked cell in a text box over it.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using FarPoint.Win.Spread.CellType;

namespace FarPoint.Win.Spread
{
    public class SheetViewCollection
    {
        readonly FpSpread _owner;
        readonly List<SheetView> _list = new List<SheetView>();
        internal SheetViewCollection(FpSpread owner) { _owner = owner; }
        public int Count => _list.Count;
        public SheetView this[int index] => _list[index];
        public void AddRange(SheetView[] sheets)
        {
            foreach (var s in sheets) { s.Owner = _owner; _list.Add(s); }
            _owner.Invalidate();
        }
    }

    public class FpSpread : Control, ISupportInitialize
    {
        class Disp { public int Index, Pos, Size, Region; }

        readonly HScrollBar _h = new HScrollBar { Dock = DockStyle.Bottom, Visible = false, LargeChange = 1 };
        readonly VScrollBar _v = new VScrollBar { Dock = DockStyle.Right, Visible = false, LargeChange = 1 };
        readonly TextBox _editor = new TextBox { BorderStyle = BorderStyle.None, Visible = false };
        readonly List<Disp> _cols = new List<Disp>(), _rows = new List<Disp>(), _hrows = new List<Disp>();
        readonly int[] _regionX = new int[4];
        List<int> _mid = new List<int>();
        int _hIndex, _vIndex, _editRow, _editCol, _height;
        bool _syncing;

        public FpSpread()
        {
            Sheets = new SheetViewCollection(this);
            DoubleBuffered = true;
            BackColor = SystemColors.AppWorkspace;
            Controls.AddRange(new Control[] { _editor, _h, _v });
            _h.ValueChanged += (s, e) => { if (!_syncing) { _hIndex = _h.Value; Invalidate(); } };
            _v.ValueChanged += (s, e) => { if (!_syncing) { _vIndex = _v.Value; Invalidate(); } };
            _editor.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Escape) { EndEdit(false); e.SuppressKeyPress = true; }
                else if (e.KeyCode == Keys.Enter && !(_editor.Multiline && e.Alt)) { EndEdit(true); e.SuppressKeyPress = true; }
            };
            _editor.Leave += (s, e) => EndEdit(true);
        }

        public SheetViewCollection Sheets { get; }
        /// <summary>
        /// ActiveSheet is always the first sheet and cannot be set in this stub, unlike FarPoint
        /// Spread, whose ActiveSheet (and ActiveSheetIndex) can be set to any sheet in Sheets.
        /// </summary>
        public SheetView ActiveSheet => Sheets.Count > 0 ? Sheets[0] : null;
        /// <summary>
        /// Both scroll bar policies are stored but never read here: Arrange shows a bar only when
        /// the content overflows, unlike FarPoint Spread, where Always and Never show or hide the
        /// bar whatever the content.
        /// </summary>
        public ScrollBarPolicy HorizontalScrollBarPolicy { get; set; }
        public ScrollBarPolicy VerticalScrollBarPolicy { get; set; }
        /// <summary>
        /// Stored and ignored in this stub, which never shows text tips, unlike FarPoint Spread,
        /// where this policy turns tips for cell text on.
        /// </summary>
        public TextTipPolicy TextTipPolicy { get; set; }

        /// <summary>Scrolls so that the given column is the first one right of the frozen columns.</summary>
        public void SetViewportLeftColumn(int rowViewportIndex, int columnViewportIndex, int column)
        {
            // The two viewport indexes are ignored here, unlike FarPoint Spread, where they choose
            // which viewport scrolls; a column that is hidden or frozen is not in _mid, so IndexOf
            // gives -1 and the view goes back to its first scrolling column.
            Arrange();
            _hIndex = Math.Max(0, _mid.IndexOf(column));
            Invalidate();
        }

        /// <summary>The stand-in has a single viewport, which is always the active one.</summary>
        public void SetActiveViewport(int rowViewportIndex, int columnViewportIndex, int unused) { }

        public void BeginInit() { }
        public void EndInit() => Invalidate();

        // ---- layout -------------------------------------------------------------------------

        List<int> VisibleColumns(SheetView s, int from, int to)
        {
            var l = new List<int>();
            for (int c = from; c < to; c++) if (s.Columns[c].Visible) l.Add(c);
            return l;
        }

        void Arrange()
        {
            _cols.Clear(); _rows.Clear(); _hrows.Clear(); _mid = new List<int>();
            var s = ActiveSheet;
            if (s == null) return;
            int n = s.ColumnCount, f = Math.Min(Math.Max(0, s.FrozenColumnCount), n);
            int t = Math.Min(Math.Max(0, s.FrozenTrailingColumnCount), n - f);
            var lead = VisibleColumns(s, 0, f);
            _mid = VisibleColumns(s, f, n - t);
            var trail = VisibleColumns(s, n - t, n);
            int rh = s.RowHeader.Visible ? (int)s.RowHeader.Columns.Default.Width : 0;
            int headH = 0, totalW = 0, totalH = 0, leadW = 0, midW = 0, trailW = 0;
            for (int r = 0; r < s.ColumnHeader.RowCount; r++) headH += (int)s.ColumnHeader.Rows[r].Height;
            foreach (int c in lead) leadW += (int)s.Columns[c].Width;
            foreach (int c in _mid) midW += (int)s.Columns[c].Width;
            foreach (int c in trail) trailW += (int)s.Columns[c].Width;
            totalW = leadW + midW + trailW;
            for (int r = 0; r < s.RowCount; r++) totalH += (int)s.Rows[r].Height;

            bool needH = rh + totalW > ClientSize.Width;
            bool needV = headH + totalH > ClientSize.Height - (needH ? _h.Height : 0);
            if (needV && !needH) needH = rh + totalW > ClientSize.Width - _v.Width;
            int w = ClientSize.Width - (needV ? _v.Width : 0);
            _height = ClientSize.Height - (needH ? _h.Height : 0);
            if (!needH) _hIndex = 0;
            if (!needV) _vIndex = 0;
            _hIndex = Math.Max(0, Math.Min(_hIndex, _mid.Count - 1));
            _vIndex = Math.Max(0, Math.Min(_vIndex, s.RowCount - 1));

            int x = rh;
            foreach (int c in lead) { _cols.Add(new Disp { Index = c, Pos = x, Size = (int)s.Columns[c].Width, Region = 0 }); x += (int)s.Columns[c].Width; }
            int trailStart = needH ? Math.Max(x, w - trailW) : x + midW;
            _regionX[0] = rh; _regionX[1] = x; _regionX[2] = trailStart; _regionX[3] = w;
            for (int i = _hIndex; i < _mid.Count && x < trailStart; i++)
            {
                int c = _mid[i];
                _cols.Add(new Disp { Index = c, Pos = x, Size = (int)s.Columns[c].Width, Region = 1 });
                x += (int)s.Columns[c].Width;
            }
            x = trailStart;
            foreach (int c in trail) { _cols.Add(new Disp { Index = c, Pos = x, Size = (int)s.Columns[c].Width, Region = 2 }); x += (int)s.Columns[c].Width; }

            if (!needH)
            {
                // Nothing scrolls: the columns are one strip, so spans over a frozen edge draw whole.
                foreach (var d in _cols) d.Region = 0;
                _regionX[1] = _regionX[2] = _regionX[3] = w;
            }

            int y = 0;
            for (int r = 0; r < s.ColumnHeader.RowCount; r++) { _hrows.Add(new Disp { Index = r, Pos = y, Size = (int)s.ColumnHeader.Rows[r].Height }); y += _hrows[r].Size; }
            for (int r = _vIndex; r < s.RowCount && y < _height; r++) { _rows.Add(new Disp { Index = r, Pos = y, Size = (int)s.Rows[r].Height }); y += (int)s.Rows[r].Height; }

            _syncing = true;
            if (_h.Visible != needH) _h.Visible = needH;
            if (_v.Visible != needV) _v.Visible = needV;
            _h.Maximum = Math.Max(0, _mid.Count - 1); _h.Value = _hIndex;
            _v.Maximum = Math.Max(0, s.RowCount - 1); _v.Value = _vIndex;
            _syncing = false;
        }

        Rectangle CellRect(List<Disp> rows, int row, int col)
        {
            var dr = rows.Find(d => d.Index == row);
            var dc = _cols.Find(d => d.Index == col);
            return dr == null || dc == null ? Rectangle.Empty : new Rectangle(dc.Pos, dr.Pos, dc.Size, dr.Size);
        }

        /// <summary>Scrolls until the cell is wholly in view (frozen columns are always in view).</summary>
        internal void ShowCell(int row, int col)
        {
            if (row < _vIndex) _vIndex = row;
            int mi = _mid.IndexOf(col);
            if (mi >= 0 && mi < _hIndex) _hIndex = mi;
            for (int guard = 0; guard < 10000; guard++)
            {
                Arrange();
                var dr = _rows.Find(d => d.Index == row);
                var dc = _cols.Find(d => d.Index == col);
                bool rowOk = row < 0 || (dr != null && dr.Pos + dr.Size <= _height) || _vIndex >= row;
                bool colOk = mi < 0 || (dc != null && dc.Pos + dc.Size <= _regionX[2]) || _hIndex >= mi;
                if (rowOk && colOk) break;
                if (!rowOk) _vIndex++;
                if (!colOk) _hIndex++;
            }
            Invalidate();
        }

        // ---- painting -----------------------------------------------------------------------

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var s = ActiveSheet;
            if (s == null) return;
            Arrange();
            var g = e.Graphics;
            for (int region = 0; region < 3; region++)
            {
                g.SetClip(new Rectangle(_regionX[region], 0, _regionX[region + 1] - _regionX[region], _height));
                DrawArea(g, s, s.ColumnHeader.Area, _hrows, region);
                DrawArea(g, s, s.Data, _rows, region);
            }
            g.ResetClip();
            if (_regionX[0] > 0)
            {
                using (var hb = new SolidBrush(s.ColumnHeader.DefaultStyle.BackColor))
                    g.FillRectangle(hb, 0, 0, _regionX[0], _rows.Count > 0 ? _rows[_rows.Count - 1].Pos + _rows[_rows.Count - 1].Size : _hrows.Count * 20);
                foreach (var r in _rows)
                    DrawText(g, (r.Index + 1).ToString(), Font, ForeColor, new Rectangle(0, r.Pos, _regionX[0], r.Size), StringAlignment.Center, false);
            }
        }

        void DrawArea(Graphics g, SheetView s, Area area, List<Disp> rows, int region)
        {
            var cov = area.Covered();
            var done = new HashSet<long>();
            foreach (var dr in rows)
                foreach (var dc in _cols)
                {
                    if (dc.Region != region) continue;
                    long key = ((long)dr.Index << 20) | (uint)dc.Index, anchor;
                    if (!cov.TryGetValue(key, out anchor)) anchor = key;
                    if (!done.Add(anchor)) continue;
                    int ar = (int)(anchor >> 20), ac = (int)(anchor & 0xFFFFF);
                    var d = area.Get(ar, ac, false);
                    int rs = d?.RowSpan ?? 1, cs = d?.ColumnSpan ?? 1;
                    int x0 = int.MaxValue, x1 = 0, y0 = int.MaxValue, y1 = 0;
                    foreach (var c in _cols) if (c.Region == region && c.Index >= ac && c.Index < ac + cs) { x0 = Math.Min(x0, c.Pos); x1 = Math.Max(x1, c.Pos + c.Size); }
                    foreach (var r in rows) if (r.Index >= ar && r.Index < ar + rs) { y0 = Math.Min(y0, r.Pos); y1 = Math.Max(y1, r.Pos + r.Size); }
                    var rect = new Rectangle(x0, y0, x1 - x0, y1 - y0);
                    if (area.IsHeader) DrawHeaderCell(g, s, d, ac, cs, rect);
                    else DrawDataCell(g, s, d, ar, ac, rect);
                }
        }

        void DrawHeaderCell(Graphics g, SheetView s, CellData d, int col, int span, Rectangle rect)
        {
            bool active = s.ActiveColumn >= col && s.ActiveColumn < col + span && s.RowCount > 0;
            var rnd = d?.Renderer;
            if (rnd != null)
                using (var b = new LinearGradientBrush(new Rectangle(rect.X, rect.Y, Math.Max(1, rect.Width), Math.Max(1, rect.Height)),
                    active ? rnd.ActiveTopColor : rnd.TopColor, active ? rnd.ActiveBottomColor : rnd.BottomColor, LinearGradientMode.Vertical))
                    g.FillRectangle(b, rect);
            else
                using (var b = new SolidBrush(d != null && !d.BackColor.IsEmpty ? d.BackColor : s.ColumnHeader.DefaultStyle.BackColor))
                    g.FillRectangle(b, rect);
            string text = BaseCellType.General.Format(d?.Value);
            var align = d != null && d.HAlign == CellHorizontalAlignment.Left ? StringAlignment.Near : StringAlignment.Center;
            DrawText(g, text, d?.Font ?? Font, d != null && !d.ForeColor.IsEmpty ? d.ForeColor : ForeColor, rect, align, true);
            using (var p = new Pen(d?.Border?.Color ?? SystemColors.ControlDark))
                g.DrawRectangle(p, rect.X, rect.Y, rect.Width - 1, rect.Height - 1);
        }

        void DrawDataCell(Graphics g, SheetView s, CellData d, int row, int col, Rectangle rect)
        {
            var column = s.Columns[col];
            bool rowMode = s.OperationMode == OperationMode.RowMode;
            var alt = s.AlternatingRows.List[row % s.AlternatingRows.List.Count].BackColor;
            Color back = rowMode && row == s.ActiveRow ? s.SelectionBackColor
                : d != null && !d.BackColor.IsEmpty ? d.BackColor : !alt.IsEmpty ? alt : SystemColors.Window;
            using (var b = new SolidBrush(back)) g.FillRectangle(b, rect);
            var type = s.TypeOf(s.Data, row, col);
            var font = d?.Font ?? Font;
            if (type is ButtonCellType btn)
            {
                var br = Rectangle.Inflate(rect, -2, -2);
                using (var b = new SolidBrush(btn.ButtonColor2)) g.FillRectangle(b, br);
                ControlPaint.DrawBorder3D(g, br, Border3DStyle.Raised);
                DrawText(g, btn.Text, font, SystemColors.ControlText, br, StringAlignment.Center, false);
            }
            else
            {
                var h = d != null && d.HAlign != CellHorizontalAlignment.General ? d.HAlign : column.HorizontalAlignment;
                var align = h == CellHorizontalAlignment.Center ? StringAlignment.Center
                    : h == CellHorizontalAlignment.Left || d?.Value == null || d.Value is string ? StringAlignment.Near : StringAlignment.Far;
                bool wrap = (type as TextCellType)?.WordWrap ?? false;
                DrawText(g, type.Format(d?.Value), font, d != null && !d.ForeColor.IsEmpty ? d.ForeColor : ForeColor, Rectangle.Inflate(rect, -2, 0), align, wrap);
            }
            using (var p = new Pen(SystemColors.ControlLight))
            {
                g.DrawLine(p, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1);
                g.DrawLine(p, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1);
            }
            if (!rowMode && row == s.ActiveRow && col == s.ActiveColumn)
                using (var p = new Pen(Color.Black, 2)) g.DrawRectangle(p, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2);
        }

        static void DrawText(Graphics g, string text, Font font, Color color, Rectangle rect, StringAlignment align, bool wrap)
        {
            if (string.IsNullOrEmpty(text)) return;
            using (var sf = new StringFormat { Alignment = align, LineAlignment = StringAlignment.Center, Trimming = StringTrimming.EllipsisCharacter })
            using (var b = new SolidBrush(color))
            {
                if (!wrap) sf.FormatFlags |= StringFormatFlags.NoWrap;
                g.DrawString(text, font, b, rect, sf);
            }
        }

        // ---- input --------------------------------------------------------------------------

        bool HitDataCell(Point p, out int row, out int col)
        {
            var dr = _rows.Find(d => p.Y >= d.Pos && p.Y < d.Pos + d.Size);
            var dc = _cols.Find(d => p.X >= d.Pos && p.X < d.Pos + d.Size && p.X >= _regionX[d.Region] && p.X < _regionX[d.Region + 1]);
            row = dr?.Index ?? -1; col = dc?.Index ?? -1;
            return dr != null && dc != null;
        }

        void BeginEdit(string typed)
        {
            var s = ActiveSheet;
            if (s == null || s.RowCount == 0 || s.ColumnCount == 0) return;
            int row = s.ActiveRow, col = s.ActiveColumn;
            var type = s.TypeOf(s.Data, row, col);
            if (s.IsLocked(s.Data, row, col) || type is ButtonCellType) return;
            ShowCell(row, col);
            var rect = CellRect(_rows, row, col);
            if (rect.IsEmpty) return;
            _editRow = row; _editCol = col;
            _editor.Multiline = (type as TextCellType)?.Multiline ?? false;
            _editor.Font = s.Data.Get(row, col, false)?.Font ?? Font;
            _editor.Bounds = rect;
            _editor.Text = typed ?? s.GetText(row, col);
            _editor.Visible = true;
            _editor.Focus();
            _editor.SelectionStart = _editor.TextLength;
        }

        /// <summary>Commit sets the cell's Text, which its cell type parses (a refused text leaves the cell as it was).</summary>
        void EndEdit(bool commit)
        {
            if (!_editor.Visible) return;
            _editor.Visible = false;
            if (commit && ActiveSheet != null && _editRow < ActiveSheet.RowCount && _editCol < ActiveSheet.ColumnCount)
                ActiveSheet.SetText(_editRow, _editCol, _editor.Text);
            Focus();
            Invalidate();
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            EndEdit(true);
            Focus();
            int row, col;
            if (ActiveSheet != null && HitDataCell(e.Location, out row, out col))
            {
                ActiveSheet.ActiveRow = row;
                ActiveSheet.ActiveColumn = col;
                Invalidate();
            }
        }

        protected override void OnMouseDoubleClick(MouseEventArgs e)
        {
            base.OnMouseDoubleClick(e);
            int row, col;
            if (ActiveSheet != null && HitDataCell(e.Location, out row, out col)) BeginEdit(null);
        }

        protected override void OnMouseWheel(MouseEventArgs e)
        {
            base.OnMouseWheel(e);
            _vIndex = Math.Max(0, _vIndex - Math.Sign(e.Delta) * 3);
            Invalidate();
        }

        protected override bool IsInputKey(Keys keyData)
        {
            switch (keyData & Keys.KeyCode)
            {
                case Keys.Up: case Keys.Down: case Keys.Left: case Keys.Right: case Keys.Enter: return true;
            }
            return base.IsInputKey(keyData);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            var s = ActiveSheet;
            if (s == null || s.RowCount == 0) return;
            int row = s.ActiveRow, col = s.ActiveColumn;
            switch (e.KeyCode)
            {
                case Keys.Up: row = Math.Max(0, row - 1); break;
                case Keys.Down: row = Math.Min(s.RowCount - 1, row + 1); break;
                case Keys.Left: do col--; while (col >= 0 && !s.Columns[col].Visible); break;
                case Keys.Right: do col++; while (col < s.ColumnCount && !s.Columns[col].Visible); break;
                case Keys.F2: case Keys.Enter: BeginEdit(null); return;
                default: return;
            }
            if (col < 0 || col >= s.ColumnCount) return;
            s.SetActiveCell(row, col, true);
            e.Handled = true;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            if (!char.IsControl(e.KeyChar)) { BeginEdit(e.KeyChar.ToString()); e.Handled = true; }
        }

        protected override void OnResize(EventArgs e) { base.OnResize(e); Invalidate(); }
    }
}
