// Stand-in for the input controls of GrapeCity InputMan (GrapeCity.Win.Input.Interop): Edit,
// Number, ClassicComboBox with ClassicComboItem, Ime and the format/enum types the program's
// designers set. Thin subclasses of the matching Windows Forms controls; only the members the
// program uses.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace GrapeCity.Win.Input.Interop
{
    public enum AlignHorizontal { Left, Right }
    public enum AlignVertical { Middle }
    public enum ButtonPosition { Inside }
    public enum Visibility { NotShown }
    public enum ReadingStringOutputMode { Full }

    /// <summary>Text box; HighlightText selects the whole text when the box gets the focus.</summary>
    public class Edit : TextBox, ISupportInitialize
    {
        public bool HighlightText { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
        protected override void OnEnter(EventArgs e) { base.OnEnter(e); if (HighlightText) SelectAll(); }
    }

    /// <summary>A .NET custom numeric pattern ("##,###,##0", "#0.##"); the other texts are accepted as given.</summary>
    public class NumberFormat
    {
        public string Pattern { get; }
        public NumberFormat(string pattern, params string[] texts) { Pattern = pattern; }
    }

    /// <summary>The pattern shown while the box does not have the focus.</summary>
    public class NumberDisplayFormat : NumberFormat
    {
        public NumberDisplayFormat(string pattern, params string[] texts) : base(pattern, texts) { }
    }

    /// <summary>The spin/drop-down button of a Number; NotShown, the only use, shows none, so none is drawn.</summary>
    public class DropDown
    {
        public DropDown(ButtonPosition position, bool flat, Visibility visible) { }
    }

    public class PopUpCalculator
    {
        public decimal Value { get; set; }
    }

    /// <summary>
    /// Numeric text box: Value is a Decimal (Nothing when empty) kept within MinValue..MaxValue.
    /// The text shows Value in Format while editing and in DisplayFormat (else Format) otherwise;
    /// what is typed becomes Value at once and is brought into range when the box is left.
    /// </summary>
    public class Number : TextBox, ISupportInitialize
    {
        decimal? _value = 0m;
        NumberFormat _format = new NumberFormat("#0");
        NumberDisplayFormat _display;

        public bool HighlightText { get; set; }
        public decimal MinValue { get; set; } = -999999999m;
        public decimal MaxValue { get; set; } = 999999999m;
        public DropDown DropDown { get; set; }
        public PopUpCalculator PopUpCalculator { get; } = new PopUpCalculator();
        public AlignVertical TextVAlign { get; set; }
        public NumberFormat Format { get => _format; set { _format = value; ShowValue(); } }
        public NumberDisplayFormat DisplayFormat { get => _display; set { _display = value; ShowValue(); } }

        public Number() { ShowValue(); }

        public AlignHorizontal TextHAlign
        {
            get => TextAlign == HorizontalAlignment.Right ? AlignHorizontal.Right : AlignHorizontal.Left;
            set => TextAlign = value == AlignHorizontal.Right ? HorizontalAlignment.Right : HorizontalAlignment.Left;
        }

        public decimal? Value
        {
            get => _value;
            set { _value = value.HasValue ? Math.Min(MaxValue, Math.Max(MinValue, value.Value)) : (decimal?)null; ShowValue(); }
        }

        void ShowValue()
        {
            var f = Focused || _display == null ? _format : _display;
            base.Text = _value.HasValue ? _value.Value.ToString(f?.Pattern ?? "#0", CultureInfo.CurrentCulture) : "";
        }

        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnEnter(EventArgs e)
        {
            base.OnEnter(e);
            ShowValue();
            if (HighlightText) SelectAll();
        }

        protected override void OnTextChanged(EventArgs e)
        {
            decimal d;
            if (Focused) _value = decimal.TryParse(base.Text, NumberStyles.Number, CultureInfo.CurrentCulture, out d) ? d : (decimal?)null;
            base.OnTextChanged(e);
        }

        protected override void OnLeave(EventArgs e)
        {
            Value = _value;
            base.OnLeave(e);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && e.KeyChar != '-' && e.KeyChar != '.' && e.KeyChar != ',')
                e.Handled = true;
            base.OnKeyPress(e);
        }
    }

    /// <summary>An item of a ClassicComboBox: the list shows Content; Value is what SelectedValue gives.</summary>
    public class ClassicComboItem
    {
        public string Content { get; set; }
        public object Value { get; set; }
        public ClassicComboItem(int imageIndex, object image, string content, object subItems, object value,
            Color backColor, bool enabled, Color foreColor, string tipText, bool visible)
        {
            Content = content;
            Value = value;
        }
        public override string ToString() => Content;
    }

    /// <summary>
    /// Combo box whose list is either ClassicComboItems (Items.AddRange) or a bound DataSource with
    /// DisplayMember/ValueMember. SelectedValue and Value give the selected item's value either way.
    /// </summary>
    public class ClassicComboBox : ComboBox, ISupportInitialize
    {
        public bool ItemTip { get; set; }

        // Mono draws no text when the item's line is taller than its box (a large font), so the
        // items are drawn here, vertically centred and clipped.
        public ClassicComboBox() { DrawMode = DrawMode.OwnerDrawFixed; }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            DrawItem(this, e);
            base.OnDrawItem(e);
        }

        /// <summary>Draws item e.Index of combo c (also GrapeCity.Win.Editors.GcComboBox's items).</summary>
        internal static void DrawItem(ComboBox c, DrawItemEventArgs e)
        {
            e.DrawBackground();
            if (e.Index >= 0 && e.Index < c.Items.Count)
                using (var sf = new StringFormat { LineAlignment = StringAlignment.Center, FormatFlags = StringFormatFlags.NoWrap })
                using (var b = new SolidBrush((e.State & DrawItemState.Selected) != 0 ? SystemColors.HighlightText : c.Enabled ? c.ForeColor : SystemColors.GrayText))
                    e.Graphics.DrawString(c.GetItemText(c.Items[e.Index]), c.Font, b, e.Bounds, sf);
            e.DrawFocusRectangle();
        }

        public new object SelectedValue
        {
            get => DataSource == null ? (SelectedItem as ClassicComboItem)?.Value : base.SelectedValue;
            set => Value = value;
        }

        /// <summary>Setting selects the item with that value; Nothing or "" selects none.</summary>
        public object Value
        {
            get => SelectedValue;
            set
            {
                if (value == null || value as string == "") { SelectedIndex = -1; return; }
                if (DataSource != null) { base.SelectedValue = value; return; }
                for (int i = 0; i < Items.Count; i++)
                    if (Equals(Convert.ToString((Items[i] as ClassicComboItem)?.Value), Convert.ToString(value))) { SelectedIndex = i; return; }
                SelectedIndex = -1;
            }
        }

        /// <summary>Empties the list, bound or not.</summary>
        public void Clear()
        {
            DataSource = null;
            Items.Clear();
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ReadingStringOutput
    {
        public Control Target { get; }
        public ReadingStringOutputMode Mode { get; }
        public ReadingStringOutput(Control target, ReadingStringOutputMode mode) { Target = target; Mode = mode; }
    }

    /// <summary>
    /// IME helper. SetReadingStringOutput sends the reading of what is typed into a box to another
    /// box. No reading of converted kanji is to be had here, so the reading is the text itself when
    /// it is all kana, written as full-width katakana (mode Full); other text leaves the target as it is.
    /// </summary>
    public class Ime : Component
    {
        public void SetReadingStringOutput(Control source, ReadingStringOutput output)
        {
            source.TextChanged += (s, e) =>
            {
                var sb = new System.Text.StringBuilder();
                foreach (char ch in source.Text)
                {
                    if (ch >= '\u3041' && ch <= '\u3096') sb.Append((char)(ch + 0x60));
                    else if ((ch >= '\u30A1' && ch <= '\u30FC') || ch == ' ' || ch == '\u3000') sb.Append(ch);
                    else return;
                }
                output.Target.Text = sb.ToString();
            };
        }
    }
}
