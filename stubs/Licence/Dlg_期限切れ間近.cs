// Stands in for the maker's dialog Dlg_期限切れ間近, which tells that a licence expires soon. The
// licence stand-in never reports a licence, so the menu does not open it here; it shows the expiry
// date it is given. In the global namespace because the program names it unqualified.
using System.Drawing;
using System.Windows.Forms;

public class Dlg_期限切れ間近 : Form
{
    public enum EN_AppNo { e有給管理君 = 1 }
    public enum EN_起動MODE { e更新ライセンス = 1 }

    readonly Label _msg;

    public EN_AppNo アプリ種別 { get; set; }
    public string ConnectionString { get; set; }
    public int 登録会社数 { get; set; }
    public EN_起動MODE 起動MODE { get; set; }

    /// <summary>The expiry date as text (yyyy/MM/dd).</summary>
    public string 有効期限
    {
        get { return _有効期限; }
        set { _有効期限 = value; _msg.Text = "ライセンスの有効期限が近づいています。\n有効期限：" + value + "\nライセンスの更新をお願いします。"; }
    }
    string _有効期限 = "";

    public Dlg_期限切れ間近()
    {
        Text = "ライセンスの有効期限";
        FormBorderStyle = FormBorderStyle.FixedDialog;
        MaximizeBox = false;
        MinimizeBox = false;
        StartPosition = FormStartPosition.CenterScreen;
        ClientSize = new Size(420, 150);
        _msg = new Label { Location = new Point(20, 20), Size = new Size(380, 70) };
        Controls.Add(_msg);
        var ok = new Button { Text = "閉じる", DialogResult = DialogResult.OK, Location = new Point(300, 105), Size = new Size(100, 30) };
        Controls.Add(ok);
        AcceptButton = ok;
        CancelButton = ok;
    }
}
