// Stand-in for GrapeCity InputMan's editors (GrapeCity.Win.Editors: GcComboBox, GcDate,
// GcShortcut, DropDownButton) and its balloon tip (GrapeCity.Win.Components.GcBalloonTip).
// frmYKU0015 uses these; they are the matching Windows Forms controls.
using System.ComponentModel;
using System.Windows.Forms;

namespace GrapeCity.Win.Editors
{
    /// <summary>Combo box (SelectedIndexChanged as Windows Forms raises it). Its items are drawn as
    /// ClassicComboBox draws them: Mono draws no text in an item line shorter than the Japanese font.</summary>
    public class GcComboBox : ComboBox
    {
        public GcComboBox() { DrawMode = DrawMode.OwnerDrawFixed; }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            GrapeCity.Win.Input.Interop.ClassicComboBox.DrawItem(this, e);
            base.OnDrawItem(e);
        }
    }

    /// <summary>Date box.</summary>
    public class GcDate : DateTimePicker { }

    /// <summary>Side button of an editor; nothing uses it but the declaration.</summary>
    public class DropDownButton : Component { }

    /// <summary>Keyboard-shortcut component; nothing uses it but the declaration.</summary>
    public class GcShortcut : Component { }
}

namespace GrapeCity.Win.Components
{
    /// <summary>Balloon-style tool tip.</summary>
    public class GcBalloonTip : ToolTip
    {
        public GcBalloonTip() { IsBalloon = true; }
    }
}
