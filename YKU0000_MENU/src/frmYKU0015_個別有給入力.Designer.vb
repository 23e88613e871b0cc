Partial Class frmYKU0015_個別有給入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents dgv_従業員 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents dte_入力年月 As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lbl_給与年月 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GcContainer1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GcContainer3 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents btn_更新 As System.Windows.Forms.Button
    Friend WithEvents cmb_部署 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_KEY As System.Windows.Forms.TextBox
    Friend WithEvents lbl_氏名 As System.Windows.Forms.Label
    Friend WithEvents con_Calendar As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents txt_社員番号 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents lbl_部署 As System.Windows.Forms.Label
    Friend WithEvents lbl_付与日 As System.Windows.Forms.Label
    Friend WithEvents cmb_Day1 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day37 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day38 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day39 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day40 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day41 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day42 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day36 As System.Windows.Forms.Label
    Friend WithEvents cmb_Day42 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton37 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day41 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton38 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day40 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton39 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day39 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton40 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day38 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton41 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day37 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton42 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day36 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton43 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lbl_Day30 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day31 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day32 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day33 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day34 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day35 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day29 As System.Windows.Forms.Label
    Friend WithEvents cmb_Day35 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton30 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day34 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton31 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day33 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton32 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day32 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton33 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day31 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton34 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day30 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton35 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cmb_Day29 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton36 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lbl_Day23 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day24 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day25 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day26 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day27 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day28 As System.Windows.Forms.Label
    Friend WithEvents lbl_Day22 As System.Windows.Forms.Label
    Friend WithEvents cmb_Day28 As GrapeCity.Win.Editors.GcComboBox

    'Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GcContainer1 = New GrapeCity.Win.Containers.GcContainer()
        Me.cmb_部署 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_KEY = New System.Windows.Forms.TextBox()
        Me.dgv_従業員 = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.初回時前回付与日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.最新付与日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.初回付与日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.次回付与日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日所定労働時間 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日所定労働分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_社員番号 = New GrapeCity.Win.Input.Interop.Number()
        Me.lbl_氏名 = New System.Windows.Forms.Label()
        Me.lbl_部署 = New System.Windows.Forms.Label()
        Me.dte_入力年月 = New GrapeCity.Win.Editors.GcDate()
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.btn_更新 = New System.Windows.Forms.Button()
        Me.lbl_給与年月 = New System.Windows.Forms.Label()
        Me.lbl_付与日 = New System.Windows.Forms.Label()
        Me.GcContainer3 = New GrapeCity.Win.Containers.GcContainer()
        Me.lbl_前月残数Title = New System.Windows.Forms.Label()
        Me.lbl_前月残日数 = New System.Windows.Forms.Label()
        Me.lbl_前月残時間 = New System.Windows.Forms.Label()
        Me.label99 = New System.Windows.Forms.Label()
        Me.lbl_当月付与数 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_使用日数 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_有給残日数 = New System.Windows.Forms.Label()
        Me.lbl_有給残時間Title = New System.Windows.Forms.Label()
        Me.lbl_有給残時間 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.con_Calendar = New GrapeCity.Win.Containers.GcContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut()
        Me.btn_入力取消 = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GcContainer1.SuspendLayout()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con.SuspendLayout()
        Me.GcContainer3.SuspendLayout()
        Me.con_Calendar.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1: 従業員の絞込みと一覧
        '
        Me.GroupBox1.Controls.Add(Me.GcContainer1)
        Me.GroupBox1.Controls.Add(Me.dgv_従業員)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(530, 654)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "従業員一覧"
        '
        'GcContainer1
        '
        Me.GcContainer1.Controls.Add(Me.cmb_部署)
        Me.GcContainer1.Controls.Add(Me.txt_KEY)
        Me.GcContainer1.Location = New System.Drawing.Point(6, 22)
        Me.GcContainer1.Name = "GcContainer1"
        Me.GcContainer1.Size = New System.Drawing.Size(518, 36)
        Me.GcContainer1.TabIndex = 0
        '
        'cmb_部署
        '
        Me.GcContainer1.SetCaptionFormat(Me.cmb_部署, Get_見出書式(44))
        Me.GcContainer1.SetCaptionText(Me.cmb_部署, "部署")
        Me.cmb_部署.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_部署.Location = New System.Drawing.Point(48, 4)
        Me.cmb_部署.Name = "cmb_部署"
        Me.cmb_部署.Size = New System.Drawing.Size(170, 28)
        Me.cmb_部署.TabIndex = 0
        '
        'txt_KEY
        '
        Me.GcContainer1.SetCaptionFormat(Me.txt_KEY, Get_見出書式(80))
        Me.GcContainer1.SetCaptionText(Me.txt_KEY, "氏名・カナ")
        Me.txt_KEY.Location = New System.Drawing.Point(306, 4)
        Me.txt_KEY.Name = "txt_KEY"
        Me.txt_KEY.Size = New System.Drawing.Size(206, 28)
        Me.txt_KEY.TabIndex = 1
        '
        'dgv_従業員
        '
        Me.dgv_従業員.AllowUserToAddRows = False
        Me.dgv_従業員.AllowUserToDeleteRows = False
        Me.dgv_従業員.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_従業員.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_従業員.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_従業員.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.氏名, Me.部署名, Me.初回時前回付与日, Me.最新付与日, Me.初回付与日, Me.次回付与日, Me.日所定労働時間, Me.日所定労働分})
        Me.dgv_従業員.EnableHeadersVisualStyles = False
        Me.dgv_従業員.Location = New System.Drawing.Point(6, 62)
        Me.dgv_従業員.MultiSelect = False
        Me.dgv_従業員.Name = "dgv_従業員"
        Me.dgv_従業員.ReadOnly = True
        Me.dgv_従業員.RowHeadersVisible = False
        Me.dgv_従業員.RowTemplate.Height = 24
        Me.dgv_従業員.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_従業員.Size = New System.Drawing.Size(518, 584)
        Me.dgv_従業員.TabIndex = 1
        Init_列(Me.No, "No", "No", 44)
        Init_列(Me.氏名, "氏名", "氏名", 110)
        Init_列(Me.部署名, "部署名", "部署名", 90)
        Init_列(Me.初回時前回付与日, "初回時前回付与日", "初回時前回付与日", 96)
        Init_列(Me.最新付与日, "最新付与日", "最新付与日", 90)
        Init_列(Me.初回付与日, "初回付与日", "初回付与日", 90)
        Init_列(Me.次回付与日, "次回付与日", "次回付与日", 90)
        Init_列(Me.日所定労働時間, "日所定労働時間", "日所定時間", 70)
        Init_列(Me.日所定労働分, "日所定労働分", "日所定分", 64)
        '
        'con: 社員と入力年月
        '
        Me.con.Controls.Add(Me.txt_社員番号)
        Me.con.Controls.Add(Me.lbl_氏名)
        Me.con.Controls.Add(Me.lbl_部署)
        Me.con.Controls.Add(Me.dte_入力年月)
        Me.con.Controls.Add(Me.btn_更新)
        Me.con.Controls.Add(Me.lbl_給与年月)
        Me.con.Controls.Add(Me.lbl_付与日)
        Me.con.Location = New System.Drawing.Point(548, 8)
        Me.con.Name = "con"
        Me.con.Size = New System.Drawing.Size(624, 74)
        Me.con.TabIndex = 1
        '
        'txt_社員番号
        '
        Me.con.SetCaptionFormat(Me.txt_社員番号, Get_見出書式(76))
        Me.con.SetCaptionText(Me.txt_社員番号, "社員番号")
        Me.txt_社員番号.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###0", "", "", "-", "", "", "")
        Me.txt_社員番号.HighlightText = True
        Me.txt_社員番号.Location = New System.Drawing.Point(84, 4)
        Me.txt_社員番号.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt_社員番号.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.Name = "txt_社員番号"
        Me.txt_社員番号.Size = New System.Drawing.Size(70, 28)
        Me.txt_社員番号.TabIndex = 0
        Me.txt_社員番号.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_社員番号.Value = Nothing
        '
        'lbl_氏名
        '
        Me.lbl_氏名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_氏名.Location = New System.Drawing.Point(160, 4)
        Me.lbl_氏名.Name = "lbl_氏名"
        Me.lbl_氏名.Size = New System.Drawing.Size(190, 28)
        Me.lbl_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_部署
        '
        Me.lbl_部署.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_部署.Location = New System.Drawing.Point(356, 4)
        Me.lbl_部署.Name = "lbl_部署"
        Me.lbl_部署.Size = New System.Drawing.Size(150, 28)
        Me.lbl_部署.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dte_入力年月
        '
        Me.con.SetCaptionFormat(Me.dte_入力年月, Get_見出書式(76))
        Me.con.SetCaptionText(Me.dte_入力年月, "入力年月")
        Me.dte_入力年月.CustomFormat = "yyyy年MM月"
        Me.dte_入力年月.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dte_入力年月.Location = New System.Drawing.Point(84, 40)
        Me.dte_入力年月.Name = "dte_入力年月"
        Me.dte_入力年月.ShowUpDown = True
        Me.dte_入力年月.Size = New System.Drawing.Size(130, 28)
        Me.dte_入力年月.TabIndex = 1
        '
        'btn_更新
        '
        Me.btn_更新.Location = New System.Drawing.Point(220, 38)
        Me.btn_更新.Name = "btn_更新"
        Me.btn_更新.Size = New System.Drawing.Size(80, 32)
        Me.btn_更新.TabIndex = 2
        Me.btn_更新.Text = "表示"
        Me.btn_更新.UseVisualStyleBackColor = True
        '
        'lbl_給与年月
        '
        Me.lbl_給与年月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_給与年月.Location = New System.Drawing.Point(306, 40)
        Me.lbl_給与年月.Name = "lbl_給与年月"
        Me.lbl_給与年月.Size = New System.Drawing.Size(120, 28)
        Me.lbl_給与年月.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_付与日
        '
        Me.lbl_付与日.Location = New System.Drawing.Point(432, 40)
        Me.lbl_付与日.Name = "lbl_付与日"
        Me.lbl_付与日.Size = New System.Drawing.Size(188, 28)
        Me.lbl_付与日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GcContainer3: 当月の残数(見出しと値)
        '
        Me.GcContainer3.Location = New System.Drawing.Point(548, 88)
        Me.GcContainer3.Name = "GcContainer3"
        Me.GcContainer3.Size = New System.Drawing.Size(624, 66)
        Me.GcContainer3.TabIndex = 2
        Init_残数(Me.lbl_前月残数Title, "lbl_前月残数Title", "前月残", 4, 176, True)
        Init_残数(Me.lbl_前月残日数, "lbl_前月残日数", "", 4, 87, False)
        Init_残数(Me.lbl_前月残時間, "lbl_前月残時間", "", 93, 87, False)
        Init_残数(Me.label99, "label99", "当月付与", 186, 100, True)
        Init_残数(Me.lbl_当月付与数, "lbl_当月付与数", "", 186, 100, False)
        Init_残数(Me.Label9, "Label9", "当月使用", 292, 110, True)
        Init_残数(Me.lbl_使用日数, "lbl_使用日数", "", 292, 110, False)
        Init_残数(Me.Label10, "Label10", "有給残日数", 408, 104, True)
        Init_残数(Me.lbl_有給残日数, "lbl_有給残日数", "", 408, 104, False)
        Init_残数(Me.lbl_有給残時間Title, "lbl_有給残時間Title", "有給残時間", 516, 104, True)
        Init_残数(Me.lbl_有給残時間, "lbl_有給残時間", "", 516, 104, False)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(548, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(624, 22)
        Me.Label3.Text = "日ごとに取得した有給の種類を選び、［登録］を押してください。"
        '
        'con_Calendar: 曜日の見出しと 6 週 × 7 日の枠
        '
        Me.con_Calendar.Location = New System.Drawing.Point(548, 184)
        Me.con_Calendar.Name = "con_Calendar"
        Me.con_Calendar.Size = New System.Drawing.Size(624, 404)
        Me.con_Calendar.TabIndex = 3
        Init_曜日(Me.Label1, "Label1", "日", 0)
        Init_曜日(Me.Label2, "Label2", "月", 1)
        Init_曜日(Me.Label4, "Label4", "火", 2)
        Init_曜日(Me.Label5, "Label5", "水", 3)
        Init_曜日(Me.Label6, "Label6", "木", 4)
        Init_曜日(Me.Label7, "Label7", "金", 5)
        Init_曜日(Me.Label8, "Label8", "土", 6)
        Add_日枠(1, Me.lbl_Day1, Me.cmb_Day1, Me.DropDownButton1, Me.pic_Gray1)
        Add_日枠(2, Me.lbl_Day2, Me.cmb_Day2, Me.DropDownButton3, Me.pic_Gray2)
        Add_日枠(3, Me.lbl_Day3, Me.cmb_Day3, Me.DropDownButton4, Me.pic_Gray3)
        Add_日枠(4, Me.lbl_Day4, Me.cmb_Day4, Me.DropDownButton5, Me.pic_Gray4)
        Add_日枠(5, Me.lbl_Day5, Me.cmb_Day5, Me.DropDownButton6, Me.pic_Gray5)
        Add_日枠(6, Me.lbl_Day6, Me.cmb_Day6, Me.DropDownButton7, Me.pic_Gray6)
        Add_日枠(7, Me.lbl_Day7, Me.cmb_Day7, Me.DropDownButton8, Me.pic_Gray7)
        Add_日枠(8, Me.lbl_Day8, Me.cmb_Day8, Me.DropDownButton9, Me.pic_Gray8)
        Add_日枠(9, Me.lbl_Day9, Me.cmb_Day9, Me.DropDownButton10, Me.pic_Gray9)
        Add_日枠(10, Me.lbl_Day10, Me.cmb_Day10, Me.DropDownButton11, Me.pic_Gray10)
        Add_日枠(11, Me.lbl_Day11, Me.cmb_Day11, Me.DropDownButton12, Me.pic_Gray11)
        Add_日枠(12, Me.lbl_Day12, Me.cmb_Day12, Me.DropDownButton13, Me.pic_Gray12)
        Add_日枠(13, Me.lbl_Day13, Me.cmb_Day13, Me.DropDownButton14, Me.pic_Gray13)
        Add_日枠(14, Me.lbl_Day14, Me.cmb_Day14, Me.DropDownButton15, Me.pic_Gray14)
        Add_日枠(15, Me.lbl_Day15, Me.cmb_Day15, Me.DropDownButton22, Me.pic_Gray15)
        Add_日枠(16, Me.lbl_Day16, Me.cmb_Day16, Me.DropDownButton21, Me.pic_Gray16)
        Add_日枠(17, Me.lbl_Day17, Me.cmb_Day17, Me.DropDownButton20, Me.pic_Gray17)
        Add_日枠(18, Me.lbl_Day18, Me.cmb_Day18, Me.DropDownButton19, Me.pic_Gray18)
        Add_日枠(19, Me.lbl_Day19, Me.cmb_Day19, Me.DropDownButton18, Me.pic_Gray19)
        Add_日枠(20, Me.lbl_Day20, Me.cmb_Day20, Me.DropDownButton17, Me.pic_Gray20)
        Add_日枠(21, Me.lbl_Day21, Me.cmb_Day21, Me.DropDownButton16, Me.pic_Gray21)
        Add_日枠(22, Me.lbl_Day22, Me.cmb_Day22, Me.DropDownButton29, Me.pic_Gray22)
        Add_日枠(23, Me.lbl_Day23, Me.cmb_Day23, Me.DropDownButton28, Me.pic_Gray23)
        Add_日枠(24, Me.lbl_Day24, Me.cmb_Day24, Me.DropDownButton27, Me.pic_Gray24)
        Add_日枠(25, Me.lbl_Day25, Me.cmb_Day25, Me.DropDownButton26, Me.pic_Gray25)
        Add_日枠(26, Me.lbl_Day26, Me.cmb_Day26, Me.DropDownButton25, Me.pic_Gray26)
        Add_日枠(27, Me.lbl_Day27, Me.cmb_Day27, Me.DropDownButton24, Me.pic_Gray27)
        Add_日枠(28, Me.lbl_Day28, Me.cmb_Day28, Me.DropDownButton23, Me.pic_Gray28)
        Add_日枠(29, Me.lbl_Day29, Me.cmb_Day29, Me.DropDownButton36, Me.pic_Gray29)
        Add_日枠(30, Me.lbl_Day30, Me.cmb_Day30, Me.DropDownButton35, Me.pic_Gray30)
        Add_日枠(31, Me.lbl_Day31, Me.cmb_Day31, Me.DropDownButton34, Me.pic_Gray31)
        Add_日枠(32, Me.lbl_Day32, Me.cmb_Day32, Me.DropDownButton33, Me.pic_Gray32)
        Add_日枠(33, Me.lbl_Day33, Me.cmb_Day33, Me.DropDownButton32, Me.pic_Gray33)
        Add_日枠(34, Me.lbl_Day34, Me.cmb_Day34, Me.DropDownButton31, Me.pic_Gray34)
        Add_日枠(35, Me.lbl_Day35, Me.cmb_Day35, Me.DropDownButton30, Me.pic_Gray35)
        Add_日枠(36, Me.lbl_Day36, Me.cmb_Day36, Me.DropDownButton43, Me.pic_Gray36)
        Add_日枠(37, Me.lbl_Day37, Me.cmb_Day37, Me.DropDownButton42, Me.pic_Gray37)
        Add_日枠(38, Me.lbl_Day38, Me.cmb_Day38, Me.DropDownButton41, Me.pic_Gray38)
        Add_日枠(39, Me.lbl_Day39, Me.cmb_Day39, Me.DropDownButton40, Me.pic_Gray39)
        Add_日枠(40, Me.lbl_Day40, Me.cmb_Day40, Me.DropDownButton39, Me.pic_Gray40)
        Add_日枠(41, Me.lbl_Day41, Me.cmb_Day41, Me.DropDownButton38, Me.pic_Gray41)
        Add_日枠(42, Me.lbl_Day42, Me.cmb_Day42, Me.DropDownButton37, Me.pic_Gray42)
        '
        'btn_入力取消
        '
        Me.btn_入力取消.Location = New System.Drawing.Point(764, 614)
        Me.btn_入力取消.Name = "btn_入力取消"
        Me.btn_入力取消.Size = New System.Drawing.Size(100, 40)
        Me.btn_入力取消.TabIndex = 4
        Me.btn_入力取消.Text = "入力取消"
        Me.btn_入力取消.UseVisualStyleBackColor = True
        '
        'btn_登録
        '
        Me.btn_登録.Location = New System.Drawing.Point(870, 614)
        Me.btn_登録.Name = "btn_登録"
        Me.btn_登録.Size = New System.Drawing.Size(100, 40)
        Me.btn_登録.TabIndex = 5
        Me.btn_登録.Text = "登録"
        Me.btn_登録.UseVisualStyleBackColor = True
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Location = New System.Drawing.Point(1072, 614)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(100, 40)
        Me.btn_閉じる.TabIndex = 6
        Me.btn_閉じる.Text = "閉じる"
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'frmYKU0015_個別有給入力
        '
        Me.ClientSize = New System.Drawing.Size(1180, 666)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.con)
        Me.Controls.Add(Me.GcContainer3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.con_Calendar)
        Me.Controls.Add(Me.btn_入力取消)
        Me.Controls.Add(Me.btn_登録)
        Me.Controls.Add(Me.btn_閉じる)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmYKU0015_個別有給入力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "個別有給入力"
        Me.GroupBox1.ResumeLayout(False)
        Me.GcContainer1.ResumeLayout(False)
        Me.GcContainer1.PerformLayout()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con.ResumeLayout(False)
        Me.GcContainer3.ResumeLayout(False)
        Me.con_Calendar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>GcContainer の見出し: 橙地に白字、幅 intWidth</summary>
    Private Function Get_見出書式(intWidth As Integer) As GrapeCity.Win.Containers.CaptionFormat
        Return New GrapeCity.Win.Containers.CaptionFormat(intWidth, 0, System.Drawing.Color.FromArgb(255, 128, 0), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis)
    End Function

    Private Sub Init_列(col As DataGridViewTextBoxColumn, strName As String, strHeader As String, intWidth As Integer)
        col.Name = strName
        col.HeaderText = strHeader
        col.Width = intWidth
        col.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub

    ''' <summary>GcContainer3 の残数欄: 見出し(上段、橙地に白字)か値(下段、枠付き右寄せ)</summary>
    Private Sub Init_残数(lbl As Label, strName As String, strText As String, x As Integer, intWidth As Integer, blnTitle As Boolean)
        lbl.Name = strName
        lbl.Text = strText
        If blnTitle Then
            lbl.Location = New System.Drawing.Point(x, 4)
            lbl.Size = New System.Drawing.Size(intWidth, 24)
            lbl.BackColor = System.Drawing.Color.FromArgb(255, 128, 0)
            lbl.ForeColor = System.Drawing.Color.White
            lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Else
            lbl.Location = New System.Drawing.Point(x, 30)
            lbl.Size = New System.Drawing.Size(intWidth, 30)
            lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        End If
        Me.GcContainer3.Controls.Add(lbl)
    End Sub

    ''' <summary>カレンダーの曜日見出し(intCol 0 = 日曜)</summary>
    Private Sub Init_曜日(lbl As Label, strName As String, strText As String, intCol As Integer)
        lbl.Name = strName
        lbl.Text = strText
        lbl.Location = New System.Drawing.Point(1 + intCol * 89, 0)
        lbl.Size = New System.Drawing.Size(87, 22)
        lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbl.BackColor = System.Drawing.Color.FromArgb(255, 128, 0)
        lbl.ForeColor = System.Drawing.Color.White
        Me.con_Calendar.Controls.Add(lbl)
    End Sub

    ''' <summary>
    ''' Creates and places day slot intSlot (1 to 42, seven to a row from the top left): the date
    ''' label framing the slot, the leave combo in its lower part, and the gray cover over the whole
    ''' slot (shown for days outside the month). btn is the combo's drop-down button, a bare
    ''' component here. The fields come back through ByRef.
    ''' </summary>
    Private Sub Add_日枠(intSlot As Integer, ByRef lbl As Label, ByRef cmb As GrapeCity.Win.Editors.GcComboBox,
                        ByRef btn As GrapeCity.Win.Editors.DropDownButton, ByRef pic As PictureBox)
        Dim x As Integer = 1 + ((intSlot - 1) Mod 7) * 89
        Dim y As Integer = 24 + ((intSlot - 1) \ 7) * 63
        pic = New PictureBox()
        pic.Name = "pic_Gray" & intSlot
        pic.BackColor = System.Drawing.Color.Gainsboro
        pic.Location = New System.Drawing.Point(x, y)
        pic.Size = New System.Drawing.Size(87, 61)
        pic.Visible = False
        cmb = New GrapeCity.Win.Editors.GcComboBox()
        cmb.Name = "cmb_Day" & intSlot
        cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmb.Location = New System.Drawing.Point(x + 4, y + 28)
        cmb.Size = New System.Drawing.Size(79, 28)
        cmb.TabIndex = intSlot
        lbl = New Label()
        lbl.Name = "lbl_Day" & intSlot
        lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbl.Location = New System.Drawing.Point(x, y)
        lbl.Size = New System.Drawing.Size(87, 61)
        btn = New GrapeCity.Win.Editors.DropDownButton()
        ' The first added is in front: the cover, then the combo, then the label behind both.
        Me.con_Calendar.Controls.Add(pic)
        Me.con_Calendar.Controls.Add(cmb)
        Me.con_Calendar.Controls.Add(lbl)
    End Sub

End Class
