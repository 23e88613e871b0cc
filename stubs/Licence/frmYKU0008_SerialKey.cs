// Stands in for the maker's licence-key dialog frmYKU0008_SerialKey. A user may type a key; it is
// refused, since no key can be verified here. 続行 is True when the dialog closes without an
// accepted key, i.e. always: the caller carries on (or ends) without a licence. In the global
// namespace because the program names it unqualified.
using System.Drawing;
using System.Windows.Forms;

public class frmYKU0008_SerialKey : Form
{
    public enum EN_MODE { e新規登録 = 0, e製品期限切れ = 1, e体験版期限切れ = 2 }

    readonly Label _msg, _key;
    readonly TextBox _txt;
    EN_MODE _mode;
    string _keyText = "";

    public string ConectionString { get; set; }
    public int 会社CD { get; set; }
    public int 登録会社数 { get; set; }
    /// <summary>cls_YKU会社.EN_起動MODE as a number; a refused key leaves it as given.</summary>
    public int 起動MODE { get; set; }
    public string Ver { get; set; }

    /// <summary>True unless a key was accepted, which never happens here.</summary>
    public bool 続行 { get; private set; } = true;

    public EN_MODE MODE
    {
        get { return _mode; }
        set
        {
            _mode = value;
            switch (value)
            {
                case EN_MODE.e体験版期限切れ: _msg.Text = "「お試し版」の期限（３０日間）が過ぎました。\n引き続きお使いいただくにはライセンスキーを登録してください。"; break;
                case EN_MODE.e製品期限切れ: _msg.Text = "ライセンスの有効期限が過ぎました。\nライセンスキーを登録してください。"; break;
                default: _msg.Text = "ライセンスキーを入力して「登録」を押してください。"; break;
            }
        }
    }

    /// <summary>The user's key for a licence request (cls_認証2014.Get_MD5), shown to quote it.</summary>
    public string Key
    {
        get { return _keyText; }
        set { _keyText = value ?? ""; _key.Text = "お客様キー：" + _keyText; }
    }

    public frmYKU0008_SerialKey()
    {
        Text = "ライセンス登録";
        FormBorderStyle = FormBorderStyle.FixedDialog;
        MaximizeBox = false;
        MinimizeBox = false;
        StartPosition = FormStartPosition.CenterScreen;
        ClientSize = new Size(500, 210);
        _msg = new Label { Location = new Point(20, 15), Size = new Size(460, 50) };
        _key = new Label { Location = new Point(20, 70), Size = new Size(460, 20), Text = "お客様キー：" };
        var cap = new Label { Location = new Point(20, 103), Size = new Size(110, 20), Text = "ライセンスキー" };
        _txt = new TextBox { Location = new Point(130, 100), Size = new Size(350, 24) };
        var reg = new Button { Text = "登録", Location = new Point(270, 160), Size = new Size(100, 30) };
        var close = new Button { Text = "閉じる", DialogResult = DialogResult.Cancel, Location = new Point(380, 160), Size = new Size(100, 30) };
        reg.Click += (s, e) => MessageBox.Show(this,
            "ライセンスキーを確認できません。ライセンスは登録されませんでした。", "ライセンス登録",
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
        Controls.AddRange(new Control[] { _msg, _key, cap, _txt, reg, close });
        CancelButton = close;
        MODE = EN_MODE.e新規登録;
    }
}
