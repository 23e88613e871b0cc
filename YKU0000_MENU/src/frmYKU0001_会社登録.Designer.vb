Partial Class frmYKU0001_会社登録
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_会社名 As TextBox
    Friend WithEvents txt_会社名カナ As TextBox
    Friend WithEvents txt_郵便番号 As TextBox
    Friend WithEvents txt_住所 As TextBox
    Friend WithEvents txt_代表者名 As TextBox
    Friend WithEvents txt_TEL As TextBox
    Friend WithEvents grp_有給 As GroupBox
    Friend WithEvents cmb_有給取得条件 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_有給付与条件 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents num_一斉付与月 As NumericUpDown
    Friend WithEvents num_一斉付与日 As NumericUpDown
    Friend WithEvents chk_付与方法_1日 As CheckBox
    Friend WithEvents chk_付与方法_半日 As CheckBox
    Friend WithEvents chk_付与方法_時間 As CheckBox
    Friend WithEvents num_所定労働時間 As NumericUpDown
    Friend WithEvents num_所定労働分 As NumericUpDown
    Friend WithEvents grp_その他 As GroupBox
    Friend WithEvents chk_PASS管理 As CheckBox
    Friend WithEvents txt_PASS As TextBox
    Friend WithEvents chk_自動BKUP As CheckBox
    Friend WithEvents txt_BKUP_Folder1 As TextBox
    Friend WithEvents txt_BKUP_Folder2 As TextBox
    Friend WithEvents txt_BKUP_Folder3 As TextBox
    Friend WithEvents btn_参照1 As Button
    Friend WithEvents btn_参照2 As Button
    Friend WithEvents btn_参照3 As Button
    Friend WithEvents btn_登録 As Button
    Friend WithEvents btn_閉じる As Button

    ''' <summary>Plain layout: a caption at the left of each input, the inputs in three blocks.</summary>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "会社登録"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(620, 685)

        txt_会社名 = New TextBox With {.MaxLength = 50}
        txt_会社名カナ = New TextBox With {.MaxLength = 50}
        txt_郵便番号 = New TextBox With {.MaxLength = 8}
        txt_住所 = New TextBox With {.MaxLength = 100}
        txt_代表者名 = New TextBox With {.MaxLength = 30}
        txt_TEL = New TextBox With {.MaxLength = 20}
        Add_項目(Me, "会社名", txt_会社名, 10, 15, 400)
        Add_項目(Me, "会社名カナ", txt_会社名カナ, 10, 45, 400)
        Add_項目(Me, "郵便番号", txt_郵便番号, 10, 75, 100)
        Add_項目(Me, "住所", txt_住所, 10, 105, 440)
        Add_項目(Me, "代表者名", txt_代表者名, 10, 135, 250)
        Add_項目(Me, "TEL", txt_TEL, 10, 165, 160)

        grp_有給 = New GroupBox With {.Text = "有給の設定", .Location = New Point(10, 200), .Size = New Size(600, 190)}
        cmb_有給取得条件 = New GrapeCity.Win.Input.Interop.ClassicComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
        cmb_有給取得条件.Items.AddRange(New Object() {"本年の付与分から使う", "繰越分から使う"})
        cmb_有給付与条件 = New GrapeCity.Win.Input.Interop.ClassicComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
        cmb_有給付与条件.Items.AddRange(New Object() {"入社日基準", "初年度基準（一斉付与）", "翌年度基準（一斉付与）"})
        num_一斉付与月 = New NumericUpDown With {.Minimum = 1, .Maximum = 12, .Value = 4}
        num_一斉付与日 = New NumericUpDown With {.Minimum = 1, .Maximum = 31, .Value = 1}
        chk_付与方法_1日 = New CheckBox With {.Text = "1日", .Checked = True}
        chk_付与方法_半日 = New CheckBox With {.Text = "半日", .Checked = True}
        chk_付与方法_時間 = New CheckBox With {.Text = "時間"}
        num_所定労働時間 = New NumericUpDown With {.Minimum = 0, .Maximum = 24, .Value = 8}
        num_所定労働分 = New NumericUpDown With {.Minimum = 0, .Maximum = 59}
        Add_項目(grp_有給, "取得する順", cmb_有給取得条件, 10, 25, 250)
        Add_項目(grp_有給, "付与の基準", cmb_有給付与条件, 10, 57, 250)
        Add_項目(grp_有給, "一斉付与日", num_一斉付与月, 10, 89, 50)
        Add_項目(grp_有給, "月", num_一斉付与日, 0, 89, 50)
        Add_項目(grp_有給, "日", Nothing, 0, 89, 0)
        Add_項目(grp_有給, "付与の方法", chk_付与方法_1日, 10, 121, 70)
        Add_項目(grp_有給, "", chk_付与方法_半日, 0, 121, 70)
        Add_項目(grp_有給, "", chk_付与方法_時間, 0, 121, 70)
        Add_項目(grp_有給, "所定労働時間", num_所定労働時間, 10, 153, 50)
        Add_項目(grp_有給, "時間", num_所定労働分, 0, 153, 50)
        Add_項目(grp_有給, "分", Nothing, 0, 153, 0)

        grp_その他 = New GroupBox With {.Text = "その他", .Location = New Point(10, 400), .Size = New Size(600, 230)}
        chk_PASS管理 = New CheckBox With {.Text = "起動時にパスワードを確認する"}
        txt_PASS = New TextBox With {.MaxLength = 20, .PasswordChar = "*"c}
        chk_自動BKUP = New CheckBox With {.Text = "終了時に自動でバックアップする"}
        txt_BKUP_Folder1 = New TextBox
        txt_BKUP_Folder2 = New TextBox
        txt_BKUP_Folder3 = New TextBox
        btn_参照1 = New Button With {.Text = "参照", .Height = 30}
        btn_参照2 = New Button With {.Text = "参照", .Height = 30}
        btn_参照3 = New Button With {.Text = "参照", .Height = 30}
        Add_項目(grp_その他, "パスワード管理", chk_PASS管理, 10, 25, 260)
        Add_項目(grp_その他, "パスワード", txt_PASS, 10, 55, 200)
        Add_項目(grp_その他, "自動バックアップ", chk_自動BKUP, 10, 90, 300)
        Add_項目(grp_その他, "バックアップ先1", txt_BKUP_Folder1, 10, 120, 340)
        Add_項目(grp_その他, "", btn_参照1, 0, 117, 60)
        Add_項目(grp_その他, "バックアップ先2", txt_BKUP_Folder2, 10, 155, 340)
        Add_項目(grp_その他, "", btn_参照2, 0, 152, 60)
        Add_項目(grp_その他, "バックアップ先3", txt_BKUP_Folder3, 10, 190, 340)
        Add_項目(grp_その他, "", btn_参照3, 0, 187, 60)

        btn_登録 = New Button With {.Text = "登録", .Location = New Point(390, 640), .Size = New Size(105, 35)}
        btn_閉じる = New Button With {.Text = "閉じる", .Location = New Point(505, 640), .Size = New Size(105, 35)}
        Me.Controls.AddRange(New Control() {grp_有給, grp_その他, btn_登録, btn_閉じる})
        Me.CancelButton = btn_閉じる
        Me.ResumeLayout(False)
    End Sub

    Private m_intX As Integer

    ''' <summary>
    ''' Puts a caption at intX (0: right of the last control) and the control right of it; the
    ''' captions of a block's first column are 140 wide.
    ''' </summary>
    Private Sub Add_項目(parent As Control, str見出し As String, ctl As Control, intX As Integer, intY As Integer, intW As Integer)
        If intX = 0 Then intX = m_intX + 5
        If str見出し <> "" Then
            Dim lbl As New Label With {.Text = str見出し, .AutoSize = True, .Location = New Point(intX, intY + 3)}
            parent.Controls.Add(lbl)
            intX = If(intX = 10, 150, intX + lbl.PreferredWidth + 3)
        End If
        m_intX = intX
        If ctl IsNot Nothing Then
            ctl.Location = New Point(intX, intY)
            ctl.Width = intW
            parent.Controls.Add(ctl)
            m_intX = intX + intW
        End If
    End Sub

End Class
