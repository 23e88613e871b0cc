// Stands in for the maker's trial-start dialog Dlg_体験版START: asks whether to start the 30-day
// trial (お試し版). OK starts it (the main menu then writes the trial row); Cancel does not. In the
// global namespace because the program names it unqualified.
using System.Drawing;
using System.Windows.Forms;

public class Dlg_体験版START : Form
{
    public enum EN_AppNo { e有給管理君 = 1 }

    public string ConectionString { get; set; }
    public EN_AppNo ソフト種別 { get; set; }

    public Dlg_体験版START()
    {
        Text = "お試し版の開始";
        FormBorderStyle = FormBorderStyle.FixedDialog;
        MaximizeBox = false;
        MinimizeBox = false;
        StartPosition = FormStartPosition.CenterScreen;
        ClientSize = new Size(460, 170);
        Controls.Add(new Label
        {
            Location = new Point(20, 20),
            Size = new Size(420, 80),
            Text = "ライセンスが登録されていません。\n「お試し版」を開始しますか？\n「お試し版」は開始した日から３０日間お使いいただけます。"
        });
        var ok = new Button { Text = "開始する", DialogResult = DialogResult.OK, Location = new Point(220, 120), Size = new Size(100, 30) };
        var cancel = new Button { Text = "開始しない", DialogResult = DialogResult.Cancel, Location = new Point(330, 120), Size = new Size(100, 30) };
        Controls.Add(ok);
        Controls.Add(cancel);
        AcceptButton = ok;
        CancelButton = cancel;
    }
}
