// Stand-in for GrapeCity InputMan's editors (GrapeCity.Win.Editors: GcComboBox, GcDate,
// GcShortcut, DropDownButton) and its balloon tip (GrapeCity.Win.Components.GcBalloonTip).
// frmYKU0015 only declares these so far; they are the matching Windows Forms controls.
using System.ComponentModel;
using System.Windows.Forms;

namespace GrapeCity.Win.Editors
{
    /// <summary>Combo box (SelectedIndexChanged as Windows Forms raises it).</summary>
    public class GcComboBox : ComboBox { }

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
