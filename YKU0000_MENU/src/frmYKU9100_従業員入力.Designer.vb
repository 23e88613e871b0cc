Partial Class frmYKU9100_従業員入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYKU9100_従業員入力))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_Mode = New System.Windows.Forms.Label()
        Me.lbl_Msg = New System.Windows.Forms.Label()
        Me.btn_印刷 = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.lbl_登録件数 = New System.Windows.Forms.Label()
        Me.btn_入力取消 = New System.Windows.Forms.Button()
        Me.btn_削除 = New System.Windows.Forms.Button()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.btn_LOG = New System.Windows.Forms.Button()
        Me.lbl_回数 = New System.Windows.Forms.Label()
        Me.btn_付与日数計算 = New System.Windows.Forms.Button()
        Me.Chk_退職表示 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_前回付与日2 = New System.Windows.Forms.Label()
        Me.lbl_日所定労働分_単位 = New System.Windows.Forms.Label()
        Me.txt_日所定労働分 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_日所定労働時間 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_初期時_使用日数 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_初期時_繰越日数 = New GrapeCity.Win.Input.Interop.Number()
        Me.cmb_週所定労働日数 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.lbl_次回付与日 = New System.Windows.Forms.Label()
        Me.lbl_前回付与日1 = New System.Windows.Forms.Label()
        Me.lbl_初回付与日 = New System.Windows.Forms.Label()
        Me.txt_初期時_繰越時間 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_初期時_使用時間 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_初期時_前回付与日数 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_入出力 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_勤務形態 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.btn_部署 = New System.Windows.Forms.Button()
        Me.btn_社員番号変更 = New System.Windows.Forms.Button()
        Me.dgv_従業員 = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_役職 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmb_入社日付_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_退職日付_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_入社日付_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_退職日付_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_退職日付_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_入社日付_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb_生年月日_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_生年月日_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_生年月日_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_部署 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_性別 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_社員番号 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_氏名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_KANA = New GrapeCity.Win.Input.Interop.Edit()
        Me.Ime1 = New GrapeCity.Win.Input.Interop.Ime()
        Me.txtx_住民税7月 = New GrapeCity.Win.Input.Interop.Number()
        Me.BalloonTip1 = New GrapeCity.Win.Components.GcBalloonTip()
        Me.lbl_自動付与状態 = New System.Windows.Forms.Label()
        Me.con.SuspendLayout()
        CType(Me.txt_日所定労働分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_日所定労働時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_初期時_使用日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_初期時_繰越日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_週所定労働日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_初期時_繰越時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_初期時_使用時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_初期時_前回付与日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_勤務形態, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_役職, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_入社日付_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_退職日付_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_入社日付_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_退職日付_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_退職日付_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_入社日付_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_生年月日_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_生年月日_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_生年月日_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_性別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_KANA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtx_住民税7月, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Mode
        '
        Me.lbl_Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lbl_Mode, "lbl_Mode")
        Me.lbl_Mode.Name = "lbl_Mode"
        '
        'lbl_Msg
        '
        Me.lbl_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lbl_Msg, "lbl_Msg")
        Me.lbl_Msg.Name = "lbl_Msg"
        '
        'btn_印刷
        '
        resources.ApplyResources(Me.btn_印刷, "btn_印刷")
        Me.btn_印刷.Name = "btn_印刷"
        Me.btn_印刷.UseVisualStyleBackColor = True
        '
        'btn_登録
        '
        resources.ApplyResources(Me.btn_登録, "btn_登録")
        Me.btn_登録.Name = "btn_登録"
        Me.btn_登録.UseVisualStyleBackColor = True
        '
        'btn_閉じる
        '
        resources.ApplyResources(Me.btn_閉じる, "btn_閉じる")
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'lbl_登録件数
        '
        Me.lbl_登録件数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lbl_登録件数, "lbl_登録件数")
        Me.lbl_登録件数.ForeColor = System.Drawing.Color.White
        Me.lbl_登録件数.Name = "lbl_登録件数"
        '
        'btn_入力取消
        '
        resources.ApplyResources(Me.btn_入力取消, "btn_入力取消")
        Me.btn_入力取消.Name = "btn_入力取消"
        Me.btn_入力取消.UseVisualStyleBackColor = True
        '
        'btn_削除
        '
        resources.ApplyResources(Me.btn_削除, "btn_削除")
        Me.btn_削除.Name = "btn_削除"
        Me.btn_削除.UseVisualStyleBackColor = True
        '
        'con
        '
        Me.con.BackColor = System.Drawing.Color.Transparent
        Me.con.Controls.Add(Me.lbl_自動付与状態)
        Me.con.Controls.Add(Me.btn_LOG)
        Me.con.Controls.Add(Me.lbl_回数)
        Me.con.Controls.Add(Me.btn_付与日数計算)
        Me.con.Controls.Add(Me.Chk_退職表示)
        Me.con.Controls.Add(Me.Label10)
        Me.con.Controls.Add(Me.Label7)
        Me.con.Controls.Add(Me.Label5)
        Me.con.Controls.Add(Me.Label4)
        Me.con.Controls.Add(Me.lbl_前回付与日2)
        Me.con.Controls.Add(Me.lbl_日所定労働分_単位)
        Me.con.Controls.Add(Me.txt_日所定労働分)
        Me.con.Controls.Add(Me.Label9)
        Me.con.Controls.Add(Me.txt_日所定労働時間)
        Me.con.Controls.Add(Me.txt_初期時_使用日数)
        Me.con.Controls.Add(Me.txt_初期時_繰越日数)
        Me.con.Controls.Add(Me.cmb_週所定労働日数)
        Me.con.Controls.Add(Me.lbl_次回付与日)
        Me.con.Controls.Add(Me.lbl_前回付与日1)
        Me.con.Controls.Add(Me.lbl_初回付与日)
        Me.con.Controls.Add(Me.txt_初期時_繰越時間)
        Me.con.Controls.Add(Me.txt_初期時_使用時間)
        Me.con.Controls.Add(Me.txt_初期時_前回付与日数)
        Me.con.Controls.Add(Me.Label3)
        Me.con.Controls.Add(Me.btn_入出力)
        Me.con.Controls.Add(Me.Label2)
        Me.con.Controls.Add(Me.Label6)
        Me.con.Controls.Add(Me.Label1)
        Me.con.Controls.Add(Me.cmb_勤務形態)
        Me.con.Controls.Add(Me.btn_部署)
        Me.con.Controls.Add(Me.btn_社員番号変更)
        Me.con.Controls.Add(Me.dgv_従業員)
        Me.con.Controls.Add(Me.txt_役職)
        Me.con.Controls.Add(Me.Label18)
        Me.con.Controls.Add(Me.Label17)
        Me.con.Controls.Add(Me.cmb_入社日付_日)
        Me.con.Controls.Add(Me.cmb_退職日付_日)
        Me.con.Controls.Add(Me.cmb_入社日付_月)
        Me.con.Controls.Add(Me.cmb_退職日付_月)
        Me.con.Controls.Add(Me.cmb_退職日付_年)
        Me.con.Controls.Add(Me.cmb_入社日付_年)
        Me.con.Controls.Add(Me.Label16)
        Me.con.Controls.Add(Me.cmb_生年月日_日)
        Me.con.Controls.Add(Me.cmb_生年月日_月)
        Me.con.Controls.Add(Me.cmb_生年月日_年)
        Me.con.Controls.Add(Me.cmb_部署)
        Me.con.Controls.Add(Me.btn_閉じる)
        Me.con.Controls.Add(Me.btn_入力取消)
        Me.con.Controls.Add(Me.btn_登録)
        Me.con.Controls.Add(Me.btn_削除)
        Me.con.Controls.Add(Me.btn_印刷)
        Me.con.Controls.Add(Me.cmb_性別)
        Me.con.Controls.Add(Me.txt_社員番号)
        Me.con.Controls.Add(Me.lbl_登録件数)
        Me.con.Controls.Add(Me.txt_氏名)
        Me.con.Controls.Add(Me.txt_KANA)
        Me.con.Controls.Add(Me.lbl_Msg)
        Me.con.Controls.Add(Me.lbl_Mode)
        resources.ApplyResources(Me.con, "con")
        Me.con.Name = "con"
        '
        'btn_LOG
        '
        resources.ApplyResources(Me.btn_LOG, "btn_LOG")
        Me.btn_LOG.Name = "btn_LOG"
        Me.btn_LOG.UseVisualStyleBackColor = True
        '
        'lbl_回数
        '
        Me.lbl_回数.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lbl_回数, "lbl_回数")
        Me.lbl_回数.Name = "lbl_回数"
        '
        'btn_付与日数計算
        '
        resources.ApplyResources(Me.btn_付与日数計算, "btn_付与日数計算")
        Me.btn_付与日数計算.Name = "btn_付与日数計算"
        Me.btn_付与日数計算.UseVisualStyleBackColor = True
        '
        'Chk_退職表示
        '
        resources.ApplyResources(Me.Chk_退職表示, "Chk_退職表示")
        Me.Chk_退職表示.Name = "Chk_退職表示"
        Me.Chk_退職表示.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SeaGreen
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SeaGreen
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'lbl_前回付与日2
        '
        Me.lbl_前回付与日2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_前回付与日2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con.SetCaptionFormat(Me.lbl_前回付与日2, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.SeaGreen, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.lbl_前回付与日2, resources.GetString("lbl_前回付与日2.CaptionText"))
        resources.ApplyResources(Me.lbl_前回付与日2, "lbl_前回付与日2")
        Me.lbl_前回付与日2.Name = "lbl_前回付与日2"
        '
        'lbl_日所定労働分_単位
        '
        Me.lbl_日所定労働分_単位.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lbl_日所定労働分_単位, "lbl_日所定労働分_単位")
        Me.lbl_日所定労働分_単位.Name = "lbl_日所定労働分_単位"
        '
        'txt_日所定労働分
        '
        Me.con.SetCaptionFormat(Me.txt_日所定労働分, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.txt_日所定労働分.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_日所定労働分.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_日所定労働分, "txt_日所定労働分")
        Me.txt_日所定労働分.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_日所定労働分.HighlightText = True
        Me.txt_日所定労働分.MaxValue = New Decimal(New Integer() {59, 0, 0, 0})
        Me.txt_日所定労働分.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_日所定労働分.Name = "txt_日所定労働分"
        Me.txt_日所定労働分.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_日所定労働分.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_日所定労働分.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_日所定労働分.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'txt_日所定労働時間
        '
        Me.con.SetCaptionFormat(Me.txt_日所定労働時間, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_日所定労働時間, resources.GetString("txt_日所定労働時間.CaptionText"))
        Me.txt_日所定労働時間.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_日所定労働時間.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_日所定労働時間, "txt_日所定労働時間")
        Me.txt_日所定労働時間.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_日所定労働時間.HighlightText = True
        Me.txt_日所定労働時間.MaxValue = New Decimal(New Integer() {24, 0, 0, 0})
        Me.txt_日所定労働時間.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_日所定労働時間.Name = "txt_日所定労働時間"
        Me.txt_日所定労働時間.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_日所定労働時間.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_日所定労働時間.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_日所定労働時間.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_初期時_使用日数
        '
        Me.con.SetCaptionFormat(Me.txt_初期時_使用日数, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_初期時_使用日数, resources.GetString("txt_初期時_使用日数.CaptionText"))
        Me.txt_初期時_使用日数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_初期時_使用日数, "txt_初期時_使用日数")
        Me.txt_初期時_使用日数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##0.#", "", "", "-", "", "", "")
        Me.txt_初期時_使用日数.HighlightText = True
        Me.txt_初期時_使用日数.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_初期時_使用日数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_使用日数.Name = "txt_初期時_使用日数"
        Me.txt_初期時_使用日数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_使用日数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_初期時_繰越日数
        '
        Me.con.SetCaptionFormat(Me.txt_初期時_繰越日数, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_初期時_繰越日数, resources.GetString("txt_初期時_繰越日数.CaptionText"))
        Me.txt_初期時_繰越日数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_初期時_繰越日数, "txt_初期時_繰越日数")
        Me.txt_初期時_繰越日数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##0.#", "", "", "-", "", "", "")
        Me.txt_初期時_繰越日数.HighlightText = True
        Me.txt_初期時_繰越日数.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_初期時_繰越日数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_繰越日数.Name = "txt_初期時_繰越日数"
        Me.txt_初期時_繰越日数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_繰越日数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cmb_週所定労働日数
        '
        Me.con.SetCaptionFormat(Me.cmb_週所定労働日数, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_週所定労働日数, resources.GetString("cmb_週所定労働日数.CaptionText"))
        Me.cmb_週所定労働日数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_週所定労働日数, "cmb_週所定労働日数")
        Me.cmb_週所定労働日数.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1日", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "2日", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "3日", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "4日", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "5日", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "6日", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_週所定労働日数.ItemTip = True
        Me.cmb_週所定労働日数.Name = "cmb_週所定労働日数"
        Me.cmb_週所定労働日数.Value = ""
        '
        'lbl_次回付与日
        '
        Me.lbl_次回付与日.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_次回付与日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con.SetCaptionFormat(Me.lbl_次回付与日, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.SeaGreen, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Left, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.lbl_次回付与日, resources.GetString("lbl_次回付与日.CaptionText"))
        resources.ApplyResources(Me.lbl_次回付与日, "lbl_次回付与日")
        Me.lbl_次回付与日.Name = "lbl_次回付与日"
        '
        'lbl_前回付与日1
        '
        Me.lbl_前回付与日1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_前回付与日1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con.SetCaptionFormat(Me.lbl_前回付与日1, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.SeaGreen, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Left, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.lbl_前回付与日1, resources.GetString("lbl_前回付与日1.CaptionText"))
        resources.ApplyResources(Me.lbl_前回付与日1, "lbl_前回付与日1")
        Me.lbl_前回付与日1.Name = "lbl_前回付与日1"
        '
        'lbl_初回付与日
        '
        Me.lbl_初回付与日.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_初回付与日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con.SetCaptionFormat(Me.lbl_初回付与日, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.SeaGreen, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Left, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.lbl_初回付与日, resources.GetString("lbl_初回付与日.CaptionText"))
        resources.ApplyResources(Me.lbl_初回付与日, "lbl_初回付与日")
        Me.lbl_初回付与日.Name = "lbl_初回付与日"
        '
        'txt_初期時_繰越時間
        '
        Me.con.SetCaptionFormat(Me.txt_初期時_繰越時間, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_初期時_繰越時間, resources.GetString("txt_初期時_繰越時間.CaptionText"))
        Me.txt_初期時_繰越時間.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_初期時_繰越時間, "txt_初期時_繰越時間")
        Me.txt_初期時_繰越時間.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txt_初期時_繰越時間.HighlightText = True
        Me.txt_初期時_繰越時間.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_初期時_繰越時間.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_繰越時間.Name = "txt_初期時_繰越時間"
        Me.txt_初期時_繰越時間.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_繰越時間.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_初期時_使用時間
        '
        Me.con.SetCaptionFormat(Me.txt_初期時_使用時間, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_初期時_使用時間, resources.GetString("txt_初期時_使用時間.CaptionText"))
        Me.txt_初期時_使用時間.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_初期時_使用時間, "txt_初期時_使用時間")
        Me.txt_初期時_使用時間.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txt_初期時_使用時間.HighlightText = True
        Me.txt_初期時_使用時間.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_初期時_使用時間.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_使用時間.Name = "txt_初期時_使用時間"
        Me.txt_初期時_使用時間.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_使用時間.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_初期時_前回付与日数
        '
        Me.con.SetCaptionFormat(Me.txt_初期時_前回付与日数, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_初期時_前回付与日数, resources.GetString("txt_初期時_前回付与日数.CaptionText"))
        Me.txt_初期時_前回付与日数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_初期時_前回付与日数, "txt_初期時_前回付与日数")
        Me.txt_初期時_前回付与日数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txt_初期時_前回付与日数.HighlightText = True
        Me.txt_初期時_前回付与日数.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_初期時_前回付与日数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_前回付与日数.Name = "txt_初期時_前回付与日数"
        Me.txt_初期時_前回付与日数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_初期時_前回付与日数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'btn_入出力
        '
        resources.ApplyResources(Me.btn_入出力, "btn_入出力")
        Me.btn_入出力.Name = "btn_入出力"
        Me.btn_入出力.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.PaleVioletRed
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cmb_勤務形態
        '
        Me.con.SetCaptionFormat(Me.cmb_勤務形態, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_勤務形態, resources.GetString("cmb_勤務形態.CaptionText"))
        Me.cmb_勤務形態.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_勤務形態, "cmb_勤務形態")
        Me.cmb_勤務形態.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "正社員", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "契約社員", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "パート社員", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_勤務形態.ItemTip = True
        Me.cmb_勤務形態.Name = "cmb_勤務形態"
        Me.cmb_勤務形態.Value = ""
        '
        'btn_部署
        '
        resources.ApplyResources(Me.btn_部署, "btn_部署")
        Me.btn_部署.ForeColor = System.Drawing.Color.Blue
        Me.btn_部署.Name = "btn_部署"
        Me.btn_部署.UseVisualStyleBackColor = True
        '
        'btn_社員番号変更
        '
        resources.ApplyResources(Me.btn_社員番号変更, "btn_社員番号変更")
        Me.btn_社員番号変更.Name = "btn_社員番号変更"
        Me.btn_社員番号変更.UseVisualStyleBackColor = True
        '
        'dgv_従業員
        '
        Me.dgv_従業員.AllowUserToAddRows = False
        Me.dgv_従業員.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_従業員.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_従業員.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_従業員.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.氏名})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_従業員.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_従業員.EnableHeadersVisualStyles = False
        resources.ApplyResources(Me.dgv_従業員, "dgv_従業員")
        Me.dgv_従業員.Name = "dgv_従業員"
        Me.dgv_従業員.ReadOnly = True
        Me.dgv_従業員.RowHeadersVisible = False
        Me.dgv_従業員.RowTemplate.Height = 22
        Me.dgv_従業員.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'No
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.No.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.No, "No")
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '氏名
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.氏名.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.氏名, "氏名")
        Me.氏名.Name = "氏名"
        Me.氏名.ReadOnly = True
        Me.氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'txt_役職
        '
        Me.con.SetCaptionFormat(Me.txt_役職, New GrapeCity.Win.Containers.CaptionFormat(70, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_役職, resources.GetString("txt_役職.CaptionText"))
        resources.ApplyResources(Me.txt_役職, "txt_役職")
        Me.txt_役職.HighlightText = True
        Me.txt_役職.MaxLength = 10
        Me.txt_役職.Name = "txt_役職"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'cmb_入社日付_日
        '
        Me.con.SetCaptionFormat(Me.cmb_入社日付_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_入社日付_日, resources.GetString("cmb_入社日付_日.CaptionText"))
        Me.cmb_入社日付_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_入社日付_日, "cmb_入社日付_日")
        Me.cmb_入社日付_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_入社日付_日.ItemTip = True
        Me.cmb_入社日付_日.Name = "cmb_入社日付_日"
        Me.cmb_入社日付_日.Value = ""
        '
        'cmb_退職日付_日
        '
        Me.con.SetCaptionFormat(Me.cmb_退職日付_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_退職日付_日, resources.GetString("cmb_退職日付_日.CaptionText"))
        Me.cmb_退職日付_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_退職日付_日, "cmb_退職日付_日")
        Me.cmb_退職日付_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_退職日付_日.ItemTip = True
        Me.cmb_退職日付_日.Name = "cmb_退職日付_日"
        Me.cmb_退職日付_日.Value = ""
        '
        'cmb_入社日付_月
        '
        Me.con.SetCaptionFormat(Me.cmb_入社日付_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_入社日付_月, resources.GetString("cmb_入社日付_月.CaptionText"))
        Me.cmb_入社日付_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_入社日付_月, "cmb_入社日付_月")
        Me.cmb_入社日付_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３月", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４月", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５月", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６月", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７月", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８月", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９月", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０月", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１月", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２月", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_入社日付_月.ItemTip = True
        Me.cmb_入社日付_月.Name = "cmb_入社日付_月"
        Me.cmb_入社日付_月.Value = ""
        '
        'cmb_退職日付_月
        '
        Me.con.SetCaptionFormat(Me.cmb_退職日付_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_退職日付_月, resources.GetString("cmb_退職日付_月.CaptionText"))
        Me.cmb_退職日付_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_退職日付_月, "cmb_退職日付_月")
        Me.cmb_退職日付_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３月", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４月", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５月", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６月", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７月", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８月", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９月", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０月", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１月", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２月", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_退職日付_月.ItemTip = True
        Me.cmb_退職日付_月.Name = "cmb_退職日付_月"
        Me.cmb_退職日付_月.Value = ""
        '
        'cmb_退職日付_年
        '
        Me.con.SetCaptionFormat(Me.cmb_退職日付_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_退職日付_年, resources.GetString("cmb_退職日付_年.CaptionText"))
        Me.cmb_退職日付_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_退職日付_年, "cmb_退職日付_年")
        Me.cmb_退職日付_年.ItemTip = True
        Me.cmb_退職日付_年.Name = "cmb_退職日付_年"
        Me.cmb_退職日付_年.Value = ""
        '
        'cmb_入社日付_年
        '
        Me.con.SetCaptionFormat(Me.cmb_入社日付_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_入社日付_年, resources.GetString("cmb_入社日付_年.CaptionText"))
        Me.cmb_入社日付_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_入社日付_年, "cmb_入社日付_年")
        Me.cmb_入社日付_年.ItemTip = True
        Me.cmb_入社日付_年.Name = "cmb_入社日付_年"
        Me.cmb_入社日付_年.Value = ""
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'cmb_生年月日_日
        '
        Me.con.SetCaptionFormat(Me.cmb_生年月日_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_生年月日_日, resources.GetString("cmb_生年月日_日.CaptionText"))
        Me.cmb_生年月日_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_生年月日_日, "cmb_生年月日_日")
        Me.cmb_生年月日_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_生年月日_日.ItemTip = True
        Me.cmb_生年月日_日.Name = "cmb_生年月日_日"
        Me.cmb_生年月日_日.Value = ""
        '
        'cmb_生年月日_月
        '
        Me.con.SetCaptionFormat(Me.cmb_生年月日_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_生年月日_月, resources.GetString("cmb_生年月日_月.CaptionText"))
        Me.cmb_生年月日_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_生年月日_月, "cmb_生年月日_月")
        Me.cmb_生年月日_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３月", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４月", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５月", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６月", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７月", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８月", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９月", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０月", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１月", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２月", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_生年月日_月.ItemTip = True
        Me.cmb_生年月日_月.Name = "cmb_生年月日_月"
        Me.cmb_生年月日_月.Value = ""
        '
        'cmb_生年月日_年
        '
        Me.con.SetCaptionFormat(Me.cmb_生年月日_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_生年月日_年, resources.GetString("cmb_生年月日_年.CaptionText"))
        Me.cmb_生年月日_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_生年月日_年, "cmb_生年月日_年")
        Me.cmb_生年月日_年.ItemTip = True
        Me.cmb_生年月日_年.Name = "cmb_生年月日_年"
        Me.cmb_生年月日_年.Value = ""
        '
        'cmb_部署
        '
        Me.con.SetCaptionFormat(Me.cmb_部署, New GrapeCity.Win.Containers.CaptionFormat(70, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_部署, resources.GetString("cmb_部署.CaptionText"))
        Me.cmb_部署.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_部署, "cmb_部署")
        Me.cmb_部署.ItemTip = True
        Me.cmb_部署.Name = "cmb_部署"
        Me.cmb_部署.Value = ""
        '
        'cmb_性別
        '
        Me.con.SetCaptionFormat(Me.cmb_性別, New GrapeCity.Win.Containers.CaptionFormat(70, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.cmb_性別, resources.GetString("cmb_性別.CaptionText"))
        Me.cmb_性別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_性別, "cmb_性別")
        Me.cmb_性別.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "男性", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "男性", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "女性", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "女性", True)})
        Me.cmb_性別.ItemTip = True
        Me.cmb_性別.Name = "cmb_性別"
        Me.cmb_性別.Value = ""
        '
        'txt_社員番号
        '
        Me.con.SetCaptionFormat(Me.txt_社員番号, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_社員番号, resources.GetString("txt_社員番号.CaptionText"))
        Me.txt_社員番号.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###0", "", "", "-", "", "", "Null")
        Me.txt_社員番号.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_社員番号, "txt_社員番号")
        Me.txt_社員番号.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###0", "", "", "-", "", "", "")
        Me.txt_社員番号.HighlightText = True
        Me.txt_社員番号.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt_社員番号.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.Name = "txt_社員番号"
        Me.txt_社員番号.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_社員番号.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_氏名
        '
        Me.con.SetCaptionFormat(Me.txt_氏名, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_氏名, resources.GetString("txt_氏名.CaptionText"))
        Me.txt_氏名.HighlightText = True
        resources.ApplyResources(Me.txt_氏名, "txt_氏名")
        Me.txt_氏名.MaxLength = 14
        Me.txt_氏名.Name = "txt_氏名"
        Me.Ime1.SetReadingStringOutput(Me.txt_氏名, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_KANA, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Full))
        '
        'txt_KANA
        '
        Me.con.SetCaptionFormat(Me.txt_KANA, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.con.SetCaptionText(Me.txt_KANA, resources.GetString("txt_KANA.CaptionText"))
        Me.txt_KANA.HighlightText = True
        resources.ApplyResources(Me.txt_KANA, "txt_KANA")
        Me.txt_KANA.MaxLength = 14
        Me.txt_KANA.Name = "txt_KANA"
        Me.txt_KANA.TabStop = False
        '
        'txtx_住民税7月
        '
        Me.txtx_住民税7月.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txtx_住民税7月, "txtx_住民税7月")
        Me.txtx_住民税7月.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.##", "", "", "-", "", "", "")
        Me.txtx_住民税7月.HighlightText = True
        Me.txtx_住民税7月.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtx_住民税7月.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtx_住民税7月.Name = "txtx_住民税7月"
        Me.txtx_住民税7月.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtx_住民税7月.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lbl_自動付与状態
        '
        Me.lbl_自動付与状態.BackColor = System.Drawing.Color.White
        Me.lbl_自動付与状態.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl_自動付与状態, "lbl_自動付与状態")
        Me.lbl_自動付与状態.ForeColor = System.Drawing.Color.Red
        Me.lbl_自動付与状態.Name = "lbl_自動付与状態"
        '
        'frmYKU9100_従業員入力
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.Controls.Add(Me.con)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmYKU9100_従業員入力"
        Me.con.ResumeLayout(False)
        Me.con.PerformLayout()
        CType(Me.txt_日所定労働分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_日所定労働時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_初期時_使用日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_初期時_繰越日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_週所定労働日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_初期時_繰越時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_初期時_使用時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_初期時_前回付与日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_勤務形態, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_役職, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_入社日付_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_退職日付_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_入社日付_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_退職日付_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_退職日付_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_入社日付_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_生年月日_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_生年月日_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_生年月日_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_性別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_KANA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtx_住民税7月, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
