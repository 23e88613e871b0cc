// Stand-in for FarPoint Spread's sheet model (FarPoint.Win.Spread.SheetView and what hangs off it:
// cells, columns, rows, column/row headers, cell types, header renderer, FarPoint.Win.LineBorder
// and the enums the program's designers set). A real cell model: each cell keeps its value, tag,
// cell type and style; columns give the defaults of their cells. Only the members the program uses.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using FarPoint.Win.Spread.CellType;

namespace FarPoint.Win
{
    /// <summary>A one-pixel border of one colour round a cell.</summary>
    public class LineBorder
    {
        public Color Color { get; }
        public LineBorder(Color color) { Color = color; }
    }
}

namespace FarPoint.Win.Spread.Model
{
    /// <summary>How formulas name cells; kept, formulas are not evaluated (see Cell.Formula).</summary>
    public enum ReferenceStyle { A1, R1C1 }
}

namespace FarPoint.Win.Spread.CellType
{
    /// <summary>What a cell's value looks like as text, and which typed texts it takes.</summary>
    public abstract class BaseCellType
    {
        public virtual string Format(object value) => value == null ? "" : Convert.ToString(value, CultureInfo.CurrentCulture);

        /// <summary>The value for typed text ("" gives Nothing); False when this type refuses the text.</summary>
        public virtual bool Parse(string text, out object value) { value = string.IsNullOrEmpty(text) ? null : text; return true; }

        internal static readonly BaseCellType General = new TextCellType();
    }

    public class TextCellType : BaseCellType
    {
        public bool Multiline { get; set; }
        public bool WordWrap { get; set; }
    }

    /// <summary>Numbers shown with DecimalPlaces decimals; typed text must be a number within Minimum..MaximumValue.</summary>
    public class NumberCellType : BaseCellType
    {
        public int DecimalPlaces { get; set; } = 2;
        public double MinimumValue { get; set; } = -99999999;
        public double MaximumValue { get; set; } = 99999999;

        public override string Format(object value)
        {
            double d;
            if (value != null && double.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Float, CultureInfo.CurrentCulture, out d))
                return d.ToString("F" + Math.Max(0, DecimalPlaces), CultureInfo.CurrentCulture);
            return base.Format(value);
        }

        public override bool Parse(string text, out object value)
        {
            double d;
            value = null;
            if (string.IsNullOrEmpty(text)) return true;
            if (!double.TryParse(text, NumberStyles.Float | NumberStyles.AllowThousands, CultureInfo.CurrentCulture, out d) || d < MinimumValue || d > MaximumValue) return false;
            value = Math.Round(d, Math.Max(0, DecimalPlaces));
            return true;
        }
    }

    /// <summary>A push button showing Text; typing into it is refused.</summary>
    public class ButtonCellType : BaseCellType
    {
        public string Text { get; set; } = "";
        public Color ButtonColor2 { get; set; } = SystemColors.ButtonFace;
        public override bool Parse(string text, out object value) { value = null; return false; }
    }

    /// <summary>Paints header cells with a top-to-bottom gradient; the Active colours for the active column.</summary>
    public class GradientHeaderRenderer
    {
        public Color TopColor { get; set; } = SystemColors.ControlLightLight;
        public Color BottomColor { get; set; } = SystemColors.Control;
        public Color ActiveTopColor { get; set; } = SystemColors.ControlLight;
        public Color ActiveBottomColor { get; set; } = SystemColors.ControlDark;
        public Color SelectionTopColor { get; set; } = SystemColors.ControlLight;
        public Color SelectionBottomColor { get; set; } = SystemColors.ControlDark;
    }
}

namespace FarPoint.Win.Spread
{
    /// <summary>
    /// Spread's own CellHorizontalAlignment also has Right, and its CellVerticalAlignment also has
    /// Top and Bottom. These stub enums carry only the members listed.
    /// </summary>
    public enum CellHorizontalAlignment { General, Left, Center }
    public enum CellVerticalAlignment { General, Center }
    /// <summary>
    /// Spread's ScrollBarPolicy also offers Always and Never, but this stub has only AsNeeded.
    /// </summary>
    public enum ScrollBarPolicy { AsNeeded }
    public enum TextTipPolicy { Floating, Fixed }
    /// <summary>RowMode: the active cell's whole row is shown selected.</summary>
    public enum OperationMode { Normal, RowMode }

    internal class CellData
    {
        public object Value, Tag;
        public BaseCellType CellType;
        public bool? Locked;
        public Color BackColor, ForeColor;
        public Font Font;
        public CellHorizontalAlignment HAlign;
        public CellVerticalAlignment VAlign;
        public string Formula;
        public int RowSpan = 1, ColumnSpan = 1;
        public LineBorder Border;
        public GradientHeaderRenderer Renderer;
    }

    /// <summary>The cells of the data area or of the column header.</summary>
    internal class Area
    {
        public readonly Dictionary<long, CellData> Map = new Dictionary<long, CellData>();
        public readonly bool IsHeader;
        public Area(bool isHeader) { IsHeader = isHeader; }
        static long Key(int r, int c) => ((long)r << 20) | (uint)c;

        public CellData Get(int r, int c, bool create)
        {
            CellData d;
            if (!Map.TryGetValue(Key(r, c), out d) && create) Map[Key(r, c)] = d = new CellData();
            return d;
        }

        public void DropFrom(int rows, int cols)
        {
            var drop = new List<long>();
            foreach (var k in Map.Keys) if ((k >> 20) >= rows || (k & 0xFFFFF) >= cols) drop.Add(k);
            foreach (var k in drop) Map.Remove(k);
        }

        /// <summary>For every cell hidden under another's span, the key of the spanning cell.</summary>
        public Dictionary<long, long> Covered()
        {
            var cov = new Dictionary<long, long>();
            foreach (var kv in Map)
            {
                if (kv.Value.RowSpan <= 1 && kv.Value.ColumnSpan <= 1) continue;
                int r0 = (int)(kv.Key >> 20), c0 = (int)(kv.Key & 0xFFFFF);
                for (int r = r0; r < r0 + kv.Value.RowSpan; r++)
                    for (int c = c0; c < c0 + kv.Value.ColumnSpan; c++)
                        if (r != r0 || c != c0) cov[Key(r, c)] = kv.Key;
            }
            return cov;
        }
    }

    /// <summary>One cell, or every cell of a range: setting a property sets it on each; getting reads the first.</summary>
    public class Cell
    {
        readonly SheetView _sheet;
        readonly Area _area;
        readonly int _r1, _c1, _r2, _c2;

        internal Cell(SheetView sheet, Area area, int r1, int c1, int r2, int c2)
        {
            _sheet = sheet; _area = area; _r1 = r1; _c1 = c1; _r2 = r2; _c2 = c2;
        }

        CellData First => _area.Get(_r1, _c1, false);

        void Set(Action<CellData, int, int> set)
        {
            for (int r = _r1; r <= _r2; r++)
                for (int c = _c1; c <= _c2; c++) set(_area.Get(r, c, true), r, c);
            _sheet.Changed();
        }

        public object Value { get => First?.Value; set => Set((d, r, c) => d.Value = value); }

        /// <summary>The value formatted by the cell type; setting parses the text by it (refused text leaves the value).</summary>
        public string Text
        {
            get => _sheet.TypeOf(_area, _r1, _c1).Format(First?.Value);
            set => Set((d, r, c) => { object v; if (_sheet.TypeOf(_area, r, c).Parse(value, out v)) d.Value = v; });
        }

        public object Tag { get => First?.Tag; set => Set((d, r, c) => d.Tag = value); }
        public BaseCellType CellType { get => First?.CellType; set => Set((d, r, c) => d.CellType = value); }
        public bool Locked { get => _sheet.IsLocked(_area, _r1, _c1); set => Set((d, r, c) => d.Locked = value); }
        public Color BackColor { get => First?.BackColor ?? Color.Empty; set => Set((d, r, c) => d.BackColor = value); }
        public Color ForeColor { get => First?.ForeColor ?? Color.Empty; set => Set((d, r, c) => d.ForeColor = value); }
        public Font Font { get => First?.Font; set => Set((d, r, c) => d.Font = value); }
        public CellHorizontalAlignment HorizontalAlignment { get => First?.HAlign ?? 0; set => Set((d, r, c) => d.HAlign = value); }
        public CellVerticalAlignment VerticalAlignment { get => First?.VAlign ?? 0; set => Set((d, r, c) => d.VAlign = value); }
        /// <summary>Kept as given; the designer stores each formula's result as Value beside it.</summary>
        public string Formula { get => First?.Formula; set => Set((d, r, c) => d.Formula = value); }
        public int RowSpan { get => First?.RowSpan ?? 1; set => Set((d, r, c) => d.RowSpan = Math.Max(1, value)); }
        public int ColumnSpan { get => First?.ColumnSpan ?? 1; set => Set((d, r, c) => d.ColumnSpan = Math.Max(1, value)); }
        public LineBorder Border { get => First?.Border; set => Set((d, r, c) => d.Border = value); }
        public GradientHeaderRenderer Renderer { get => First?.Renderer; set => Set((d, r, c) => d.Renderer = value); }
    }

    public class Cells
    {
        readonly SheetView _sheet;
        readonly Area _area;
        internal Cells(SheetView sheet, Area area) { _sheet = sheet; _area = area; }
        public Cell Get(int row, int column) => this[row, column];
        public Cell this[int row, int column] => new Cell(_sheet, _area, row, column, row, column);
        public Cell this[int row, int column, int row2, int column2] => new Cell(_sheet, _area, row, column, row2, column2);
    }

    public class Column
    {
        readonly SheetView _sheet;
        readonly int _index;
        float _width = 60;
        bool _visible = true;
        internal bool? LockedValue;
        internal BaseCellType CellTypeValue;
        internal Column(SheetView sheet, int index, float width) { _sheet = sheet; _index = index; _width = width; }

        public float Width { get => _width; set { _width = value; _sheet?.Changed(); } }
        public bool Visible { get => _visible; set { _visible = value; _sheet?.Changed(); } }
        public bool Resizable { get; set; } = true;
        public bool Locked { get => LockedValue ?? false; set { LockedValue = value; _sheet?.Changed(); } }
        public BaseCellType CellType { get => CellTypeValue; set { CellTypeValue = value; _sheet?.Changed(); } }
        public CellHorizontalAlignment HorizontalAlignment { get; set; }
        public CellVerticalAlignment VerticalAlignment { get; set; }

        /// <summary>The text of this column's cell in the last column-header row.</summary>
        public string Label
        {
            get => _sheet.ColumnHeader.Cells[_sheet.ColumnHeader.RowCount - 1, _index].Text;
            set => _sheet.ColumnHeader.Cells[_sheet.ColumnHeader.RowCount - 1, _index].Value = value;
        }
    }

    public class Columns
    {
        internal readonly List<Column> List = new List<Column>();
        public Column Default { get; }
        internal Columns(Column def) { Default = def; }
        public Column Get(int index) => List[index];
        public Column this[int index] => List[index];
        public int Count => List.Count;
    }

    public class Row
    {
        readonly Dictionary<int, float> _heights;
        readonly int _index;
        readonly SheetView _sheet;
        internal Row(SheetView sheet, Dictionary<int, float> heights, int index) { _sheet = sheet; _heights = heights; _index = index; }
        public float Height
        {
            get { float h; return _heights.TryGetValue(_index, out h) ? h : SheetView.DefaultRowHeight; }
            set { _heights[_index] = value; _sheet.Changed(); }
        }
    }

    /// <summary>Rows of the data area (or of the column header).</summary>
    public class Rows
    {
        readonly SheetView _sheet;
        readonly Dictionary<int, float> _heights;
        internal Rows(SheetView sheet, Dictionary<int, float> heights) { _sheet = sheet; _heights = heights; }
        public Row Get(int index) => this[index];
        public Row this[int index] => new Row(_sheet, _heights, index);
        /// <summary>Removes every row.</summary>
        public void Clear() => _sheet.RowCount = 0;
    }

    public class AlternatingRow
    {
        public Color BackColor { get; set; }
    }

    /// <summary>Row i takes the style Get(i Mod count); an Empty BackColor leaves the row white.</summary>
    public class AlternatingRows
    {
        internal readonly List<AlternatingRow> List = new List<AlternatingRow> { new AlternatingRow() };
        public AlternatingRow Get(int index)
        {
            while (List.Count <= index) List.Add(new AlternatingRow());
            return List[index];
        }
    }

    public class StyleInfo
    {
        public Color BackColor { get; set; } = SystemColors.Control;
    }

    public class ColumnHeader
    {
        readonly SheetView _sheet;
        int _rowCount = 1;
        internal readonly Area Area = new Area(true);
        internal readonly Dictionary<int, float> Heights = new Dictionary<int, float>();
        internal ColumnHeader(SheetView sheet)
        {
            _sheet = sheet;
            Cells = new Cells(sheet, Area);
            Rows = new Rows(sheet, Heights);
        }
        public Cells Cells { get; }
        public Rows Rows { get; }
        public StyleInfo DefaultStyle { get; } = new StyleInfo();
        public int RowCount
        {
            get => _rowCount;
            set { _rowCount = Math.Max(0, value); Area.DropFrom(_rowCount, int.MaxValue); _sheet.Changed(); }
        }
    }

    public class RowHeader
    {
        readonly SheetView _sheet;
        bool _visible = true;
        internal RowHeader(SheetView sheet) { _sheet = sheet; }
        public Columns Columns { get; } = new Columns(new Column(null, -1, 35));
        public bool Visible { get => _visible; set { _visible = value; _sheet.Changed(); } }
    }

    /// <summary>
    /// One sheet: RowCount x ColumnCount cells with a column header of ColumnHeader.RowCount rows.
    /// GetValue gives what was stored (SetText stores the text parsed by the cell type — for text
    /// cells the text itself — and an empty cell gives Nothing); GetText gives the value formatted
    /// by the cell's type (its own, else its column's).
    /// </summary>
    public class SheetView : Component, ISupportInitialize
    {
        internal const float DefaultRowHeight = 20;
        int _rowCount, _colCount;
        internal Area Data;
        internal Dictionary<int, float> Heights;
        internal FpSpread Owner;
        internal int ActiveRow, ActiveColumn;

        public SheetView() { Reset(); }

        public string SheetName { get; set; }
        public Model.ReferenceStyle ReferenceStyle { get; set; }
        public Color SelectionBackColor { get; set; }
        public int FrozenColumnCount { get; set; }
        public int FrozenTrailingColumnCount { get; set; }
        public OperationMode OperationMode { get; set; }
        public Cells Cells { get; private set; }
        public Columns Columns { get; private set; }
        public Rows Rows { get; private set; }
        public ColumnHeader ColumnHeader { get; private set; }
        public RowHeader RowHeader { get; private set; }
        public AlternatingRows AlternatingRows { get; private set; }

        /// <summary>Back to an empty sheet: no rows, no columns, default styles.</summary>
        public void Reset()
        {
            Data = new Area(false);
            Heights = new Dictionary<int, float>();
            Cells = new Cells(this, Data);
            Columns = new Columns(new Column(this, -1, 60));
            Rows = new Rows(this, Heights);
            ColumnHeader = new ColumnHeader(this);
            RowHeader = new RowHeader(this);
            AlternatingRows = new AlternatingRows();
            SelectionBackColor = SystemColors.Highlight;
            FrozenColumnCount = FrozenTrailingColumnCount = ActiveRow = ActiveColumn = 0;
            OperationMode = OperationMode.Normal;
            _colCount = 0;
            RowCount = 0;
            ColumnCount = 0;
        }

        public int RowCount
        {
            get => _rowCount;
            set
            {
                _rowCount = Math.Max(0, value);
                Data.DropFrom(_rowCount, int.MaxValue);
                foreach (var k in new List<int>(Heights.Keys)) if (k >= _rowCount) Heights.Remove(k);
                if (ActiveRow >= _rowCount) ActiveRow = Math.Max(0, _rowCount - 1);
                Changed();
            }
        }

        public int ColumnCount
        {
            get => _colCount;
            set
            {
                _colCount = Math.Max(0, value);
                while (Columns.List.Count < _colCount) Columns.List.Add(new Column(this, Columns.List.Count, 60));
                if (Columns.List.Count > _colCount) Columns.List.RemoveRange(_colCount, Columns.List.Count - _colCount);
                Data.DropFrom(int.MaxValue, _colCount);
                ColumnHeader.Area.DropFrom(int.MaxValue, _colCount);
                Changed();
            }
        }

        public void SetText(int row, int column, string value) => Cells[row, column].Text = value;
        public string GetText(int row, int column) => Cells[row, column].Text;
        public void SetValue(int row, int column, object value) => Cells[row, column].Value = value;
        public object GetValue(int row, int column) => Cells[row, column].Value;
        public void SetTag(int row, int column, object value) => Cells[row, column].Tag = value;
        public object GetTag(int row, int column) => Cells[row, column].Tag;
        public void SetRowHeight(int row, int height) => Rows[row].Height = height;
        public void SetColumnVisible(int column, bool visible) => Columns[column].Visible = visible;

        /// <summary>
        /// The clearSelection argument is ignored here, and the stub keeps no selection at all.
        /// Spread itself clears the current selection when the argument is true.
        /// </summary>
        public void SetActiveCell(int row, int column, bool clearSelection)
        {
            ActiveRow = row;
            ActiveColumn = column;
            Owner?.ShowCell(row, column);
            Changed();
        }

        internal BaseCellType TypeOf(Area area, int r, int c)
        {
            if (area.IsHeader) return BaseCellType.General;
            return area.Get(r, c, false)?.CellType ?? (c >= 0 && c < _colCount ? Columns[c].CellTypeValue : null) ?? BaseCellType.General;
        }

        internal bool IsLocked(Area area, int r, int c) =>
            area.Get(r, c, false)?.Locked ?? (c >= 0 && c < _colCount ? Columns[c].LockedValue : null) ?? false;

        internal void Changed() => Owner?.Invalidate();

        public void BeginInit() { }
        public void EndInit() => Changed();
    }
}
