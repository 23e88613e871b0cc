// Stand-in for GrapeCity InputMan's container (GrapeCity.Win.Containers.GcContainer with
// CaptionFormat) and the text enums it takes (GrapeCity.Win.Common). A panel that draws a caption
// box at the left of each child control given a caption text.
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.Common;

namespace GrapeCity.Win.Common
{
    public enum TextHAlign { Center = 3 }
    public enum TextVAlign { Middle = 2 }
    public enum TextEffect { Flat = 0 }
    /// <summary>0, the designers' other value, wraps at word breaks.</summary>
    public enum TextWrapMode { NoWrap = 1, Ellipsis = 2 }
}

namespace GrapeCity.Win.Containers
{
    /// <summary>Direction of the caption text: Top = upright (left to right), Left = top to bottom.</summary>
    public enum CaptionOrientation { Top = 0, Left = 1 }

    /// <summary>How a caption looks: its box is Width wide, Spacing away from the left of its control.</summary>
    public class CaptionFormat
    {
        public int Width, Spacing;
        public Color BackColor, ForeColor, BorderColor;
        public Font Font;
        public TextHAlign HAlign;
        public TextVAlign VAlign;
        public TextEffect Effect;
        public CaptionOrientation Orientation;
        public TextWrapMode WrapMode;

        public CaptionFormat(int width, int spacing, Color backColor, Color foreColor, Color borderColor, Font font,
            TextHAlign hAlign, TextVAlign vAlign, TextEffect effect, CaptionOrientation orientation, TextWrapMode wrapMode)
        {
            Width = width; Spacing = spacing; BackColor = backColor; ForeColor = foreColor; BorderColor = borderColor;
            Font = font; HAlign = hAlign; VAlign = vAlign; Effect = effect; Orientation = orientation; WrapMode = wrapMode;
        }
    }

    /// <summary>
    /// Panel that shows, for each child given a caption text, a box of CaptionFormat.Width pixels
    /// just left of the child, as tall as the child, with the text in the format's font and colours.
    /// </summary>
    public class GcContainer : Panel
    {
        readonly Dictionary<Control, CaptionFormat> _formats = new Dictionary<Control, CaptionFormat>();
        readonly Dictionary<Control, string> _texts = new Dictionary<Control, string>();

        public void SetCaptionFormat(Control control, CaptionFormat format) { _formats[control] = format; Invalidate(); }

        public void SetCaptionText(Control control, string text) { _texts[control] = text; Invalidate(); }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            e.Control.LocationChanged += (s, a) => Invalidate();
            e.Control.SizeChanged += (s, a) => Invalidate();
            e.Control.VisibleChanged += (s, a) => Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var kv in _texts)
            {
                Control c = kv.Key;
                if (string.IsNullOrEmpty(kv.Value) || c.Parent != this || !c.Visible) continue;
                CaptionFormat f;
                if (!_formats.TryGetValue(c, out f))
                    f = new CaptionFormat(80, 0, SystemColors.Control, ForeColor, Color.Empty, Font, TextHAlign.Center,
                        TextVAlign.Middle, TextEffect.Flat, CaptionOrientation.Top, TextWrapMode.Ellipsis);
                var r = new Rectangle(c.Left - f.Spacing - f.Width, c.Top, f.Width, c.Height);
                if (f.BackColor.A > 0)
                    using (var b = new SolidBrush(f.BackColor)) e.Graphics.FillRectangle(b, r);
                if (!f.BorderColor.IsEmpty)
                    using (var p = new Pen(f.BorderColor)) e.Graphics.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1);
                using (var sf = new StringFormat())
                using (var b = new SolidBrush(f.ForeColor.IsEmpty ? ForeColor : f.ForeColor))
                {
                    // Center/Middle are the only alignments the designers set.
                    sf.Alignment = StringAlignment.Center;
                    sf.LineAlignment = StringAlignment.Center;
                    if (f.WrapMode == TextWrapMode.NoWrap) sf.FormatFlags |= StringFormatFlags.NoWrap;
                    if (f.WrapMode == TextWrapMode.Ellipsis) sf.Trimming = StringTrimming.EllipsisCharacter;
                    if (f.Orientation == CaptionOrientation.Left) sf.FormatFlags |= StringFormatFlags.DirectionVertical;
                    e.Graphics.DrawString(kv.Value, f.Font ?? Font, b, r, sf);
                }
            }
        }
    }
}
