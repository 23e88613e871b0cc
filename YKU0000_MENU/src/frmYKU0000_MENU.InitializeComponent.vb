Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports System.Collections.Generic

Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TextCellType1 As New TextCellType()
        Dim TextCellType2 As New TextCellType()
        Dim LineBorder1 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder2 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder3 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder4 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder5 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder6 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder7 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder8 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder9 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder10 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder11 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder12 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder13 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder14 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder15 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder16 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder17 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder18 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder19 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder20 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder21 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder22 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder23 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder24 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder25 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder26 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder27 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder28 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder29 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder30 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder31 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder32 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder33 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder34 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder35 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder36 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder37 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder38 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder39 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder40 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder41 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder42 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder43 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder44 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder45 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder46 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder47 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder48 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder49 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder50 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder51 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder52 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder53 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder54 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder55 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder56 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder57 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder58 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder59 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder60 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder61 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim LineBorder62 As New FarPoint.Win.LineBorder(SystemColors.WindowFrame)
        Dim ButtonCellType1 As New ButtonCellType()
        Dim TextCellType3 As New TextCellType()
        Dim TextCellType4 As New TextCellType()
        Dim TextCellType5 As New TextCellType()
        Dim ButtonCellType2 As New ButtonCellType()
        Dim ButtonCellType3 As New ButtonCellType()
        Dim TextCellType6 As New TextCellType()
        Dim TextCellType7 As New TextCellType()
        Dim TextCellType8 As New TextCellType()
        Dim TextCellType9 As New TextCellType()
        Dim TextCellType10 As New TextCellType()
        Dim TextCellType11 As New TextCellType()
        Dim TextCellType12 As New TextCellType()
        Dim TextCellType13 As New TextCellType()
        Dim TextCellType14 As New TextCellType()
        Dim TextCellType15 As New TextCellType()
        Dim TextCellType16 As New TextCellType()
        Dim TextCellType17 As New TextCellType()
        Dim TextCellType18 As New TextCellType()
        Dim TextCellType19 As New TextCellType()
        Dim TextCellType20 As New TextCellType()
        Dim TextCellType21 As New TextCellType()
        Dim TextCellType22 As New TextCellType()
        Dim TextCellType23 As New TextCellType()
        Dim TextCellType24 As New TextCellType()
        Dim TextCellType25 As New TextCellType()
        Dim TextCellType26 As New TextCellType()
        Dim TextCellType27 As New TextCellType()
        Dim TextCellType28 As New TextCellType()
        Dim TextCellType29 As New TextCellType()
        Dim TextCellType30 As New TextCellType()
        Dim TextCellType31 As New TextCellType()
        Dim TextCellType32 As New TextCellType()
        Dim TextCellType33 As New TextCellType()
        Dim TextCellType34 As New TextCellType()
        Dim TextCellType35 As New TextCellType()
        Dim TextCellType36 As New TextCellType()
        Dim TextCellType37 As New TextCellType()
        Dim TextCellType38 As New TextCellType()
        Dim TextCellType39 As New TextCellType()
        Dim TextCellType40 As New TextCellType()
        Dim TextCellType41 As New TextCellType()
        Dim TextCellType42 As New TextCellType()
        Dim TextCellType43 As New TextCellType()
        Dim TextCellType44 As New TextCellType()
        Dim TextCellType45 As New TextCellType()
        Dim TextCellType46 As New TextCellType()
        Dim TextCellType47 As New TextCellType()
        Dim TextCellType48 As New TextCellType()
        Dim TextCellType49 As New TextCellType()
        Dim TextCellType50 As New TextCellType()
        Dim TextCellType51 As New TextCellType()
        Dim TextCellType52 As New TextCellType()
        Dim TextCellType53 As New TextCellType()
        Dim TextCellType54 As New TextCellType()
        Dim TextCellType55 As New TextCellType()
        Dim TextCellType56 As New TextCellType()
        Dim ButtonCellType4 As New ButtonCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYKU0000_MENU))
        Me.pro = New System.Diagnostics.Process()
        Me.btn_導入時設定 = New System.Windows.Forms.Button()
        Me.btn_更新 = New System.Windows.Forms.Button()
        Me.Container1 = New GrapeCity.Win.Containers.GcContainer()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Web = New System.Windows.Forms.WebBrowser()
        Me.lbl_会社名 = New System.Windows.Forms.Label()
        Me.pnl_Bkup = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_ヘルプ = New System.Windows.Forms.Button()
        Me.btn_会社登録 = New System.Windows.Forms.Button()
        Me.btn_有給管理設定 = New System.Windows.Forms.Button()
        Me.btn_従業員入力 = New System.Windows.Forms.Button()
        Me.btn_印刷 = New System.Windows.Forms.Button()
        Me.btn_終了 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_体験版注意 = New System.Windows.Forms.Label()
        Me.btn_ライセンス確認 = New System.Windows.Forms.Button()
        Me.btn_ライセンス削除 = New System.Windows.Forms.Button()
        Me.btn_ライセンス登録 = New System.Windows.Forms.Button()
        Me.lbl_Licence = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.spd_Info = New FarPoint.Win.Spread.FpSpread()
        Me.spd_Info_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GcContainer3 = New GrapeCity.Win.Containers.GcContainer()
        Me.GcContainer2 = New GrapeCity.Win.Containers.GcContainer()
        Me.rdo_絞込条件2 = New System.Windows.Forms.RadioButton()
        Me.rdo_絞込条件1 = New System.Windows.Forms.RadioButton()
        Me.GcContainer1 = New GrapeCity.Win.Containers.GcContainer()
        Me.rdo_表示順2 = New System.Windows.Forms.RadioButton()
        Me.rdo_表示順5 = New System.Windows.Forms.RadioButton()
        Me.rdo_表示順1 = New System.Windows.Forms.RadioButton()
        Me.rdo_表示順3 = New System.Windows.Forms.RadioButton()
        Me.rdo_表示順4 = New System.Windows.Forms.RadioButton()
        Me.cmb_部署 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_KEY = New System.Windows.Forms.TextBox()
        Me.btn_分析 = New System.Windows.Forms.Button()
        Me.lbl_日付 = New System.Windows.Forms.Label()
        Me.lbl_時点の情報です = New System.Windows.Forms.Label()
        Me.grp_DEBUG = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btn_bkup = New System.Windows.Forms.Button()
        Me.btn_年送る = New System.Windows.Forms.Button()
        Me.btn_月送る = New System.Windows.Forms.Button()
        Me.btn_日送る = New System.Windows.Forms.Button()
        Me.btn_日戻す = New System.Windows.Forms.Button()
        Me.btn_月戻す = New System.Windows.Forms.Button()
        Me.btn_年戻す = New System.Windows.Forms.Button()
        Me.lbl_選択中 = New System.Windows.Forms.Label()
        Me.btn_会社選択 = New System.Windows.Forms.Button()
        Me.web_cm1 = New System.Windows.Forms.WebBrowser()
        Me.pic_画像 = New System.Windows.Forms.PictureBox()
        Me.pnl_WAIT = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_その他 = New System.Windows.Forms.Button()
        Me.lbl_有給使用状況 = New System.Windows.Forms.Label()
        Me.btn_有給個別入力 = New System.Windows.Forms.Button()
        Me.btn_有給入力 = New System.Windows.Forms.Button()
        Me.Container1.SuspendLayout()
        Me.pnl_Bkup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.spd_Info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_Info_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GcContainer3.SuspendLayout()
        Me.GcContainer2.SuspendLayout()
        Me.GcContainer1.SuspendLayout()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_DEBUG.SuspendLayout()
        CType(Me.pic_画像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_WAIT.SuspendLayout()
        Me.SuspendLayout()
        '
        'pro
        '
        Me.pro.StartInfo.Domain = ""
        Me.pro.StartInfo.LoadUserProfile = False
        Me.pro.StartInfo.Password = Nothing
        Me.pro.StartInfo.StandardErrorEncoding = Nothing
        Me.pro.StartInfo.StandardOutputEncoding = Nothing
        Me.pro.StartInfo.UserName = ""
        Me.pro.SynchronizingObject = Me
        '
        'btn_導入時設定
        '
        Me.btn_導入時設定.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.btn_導入時設定.Font = New Font("MS UI Gothic", 15.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_導入時設定.Location = New Point(574, 559)
        Me.btn_導入時設定.Name = "btn_導入時設定"
        Me.btn_導入時設定.Size = New Size(154, 35)
        Me.btn_導入時設定.TabIndex = 70
        Me.btn_導入時設定.Text = "導入時設定"
        Me.btn_導入時設定.UseVisualStyleBackColor = True
        Me.btn_導入時設定.Visible = False
        '
        'btn_更新
        '
        Me.btn_更新.Font = New Font("MS UI Gothic", 15.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_更新.Location = New Point(965, 0)
        Me.btn_更新.Name = "btn_更新"
        Me.btn_更新.Size = New Size(119, 77)
        Me.btn_更新.TabIndex = 0
        Me.btn_更新.Text = "画面更新"
        Me.btn_更新.UseVisualStyleBackColor = True
        '
        'Container1
        '
        Me.Container1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Container1.BackColor = Color.PaleTurquoise
        Me.Container1.Controls.Add(Me.Label2)
        Me.Container1.Controls.Add(Me.Web)
        Me.Container1.Location = New Point(738, 556)
        Me.Container1.Name = "Container1"
        Me.Container1.Size = New Size(440, 140)
        Me.Container1.TabIndex = 66
        '
        'Label2
        '
        Me.Label2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Label2.BackColor = Color.DarkCyan
        Me.Label2.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = Color.White
        Me.Label2.Location = New Point(2, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(434, 28)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "お知らせ・更新履歴"
        Me.Label2.TextAlign = ContentAlignment.MiddleCenter
        '
        'Web
        '
        Me.Web.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Web.Location = New Point(2, 34)
        Me.Web.MinimumSize = New Size(20, 20)
        Me.Web.Name = "Web"
        Me.Web.Size = New Size(434, 102)
        Me.Web.TabIndex = 74
        Me.Web.Url = New System.Uri("https://update.vendor.example/download2/info_new.htm", System.UriKind.Absolute)
        '
        'lbl_会社名
        '
        Me.lbl_会社名.BackColor = Color.DarkTurquoise
        Me.lbl_会社名.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_会社名.ForeColor = Color.White
        Me.lbl_会社名.Location = New Point(94, 6)
        Me.lbl_会社名.Name = "lbl_会社名"
        Me.lbl_会社名.Size = New Size(240, 54)
        Me.lbl_会社名.TabIndex = 73
        Me.lbl_会社名.Text = "有給管理情報"
        Me.lbl_会社名.TextAlign = ContentAlignment.MiddleCenter
        '
        'pnl_Bkup
        '
        Me.pnl_Bkup.BackColor = Color.Peru
        Me.pnl_Bkup.Controls.Add(Me.Label3)
        Me.pnl_Bkup.Location = New Point(389, 262)
        Me.pnl_Bkup.Name = "pnl_Bkup"
        Me.pnl_Bkup.Size = New Size(509, 176)
        Me.pnl_Bkup.TabIndex = 80
        Me.pnl_Bkup.Visible = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = BorderStyle.Fixed3D
        Me.Label3.Font = New Font("メイリオ", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = Color.White
        Me.Label3.Location = New Point(116, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(284, 59)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "バックアップを実行中"
        Me.Label3.TextAlign = ContentAlignment.MiddleCenter
        '
        'btn_ヘルプ
        '
        Me.btn_ヘルプ.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_ヘルプ.Font = New Font("メイリオ", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_ヘルプ.ForeColor = Color.Blue
        Me.btn_ヘルプ.Image = CType(resources.GetObject("btn_ヘルプ.Image"), Image)
        Me.btn_ヘルプ.ImageAlign = ContentAlignment.TopCenter
        Me.btn_ヘルプ.Location = New Point(904, 262)
        Me.btn_ヘルプ.Name = "btn_ヘルプ"
        Me.btn_ヘルプ.Size = New Size(76, 70)
        Me.btn_ヘルプ.TabIndex = 76
        Me.btn_ヘルプ.Text = "ヘルプ"
        Me.btn_ヘルプ.TextAlign = ContentAlignment.BottomCenter
        Me.btn_ヘルプ.UseVisualStyleBackColor = True
        Me.btn_ヘルプ.Visible = False
        '
        'btn_会社登録
        '
        Me.btn_会社登録.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_会社登録.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_会社登録.ForeColor = Color.Blue
        Me.btn_会社登録.ImageAlign = ContentAlignment.TopCenter
        Me.btn_会社登録.Location = New Point(1107, 5)
        Me.btn_会社登録.Name = "btn_会社登録"
        Me.btn_会社登録.Size = New Size(76, 60)
        Me.btn_会社登録.TabIndex = 72
        Me.btn_会社登録.Text = "会社登録"
        Me.btn_会社登録.UseVisualStyleBackColor = True
        '
        'btn_有給管理設定
        '
        Me.btn_有給管理設定.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_有給管理設定.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_有給管理設定.ForeColor = Color.Blue
        Me.btn_有給管理設定.ImageAlign = ContentAlignment.TopCenter
        Me.btn_有給管理設定.Location = New Point(1107, 365)
        Me.btn_有給管理設定.Name = "btn_有給管理設定"
        Me.btn_有給管理設定.Size = New Size(76, 60)
        Me.btn_有給管理設定.TabIndex = 71
        Me.btn_有給管理設定.Text = "有給付与日数"
        Me.btn_有給管理設定.UseVisualStyleBackColor = True
        '
        'btn_従業員入力
        '
        Me.btn_従業員入力.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_従業員入力.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_従業員入力.ForeColor = Color.Blue
        Me.btn_従業員入力.ImageAlign = ContentAlignment.TopCenter
        Me.btn_従業員入力.Location = New Point(1107, 65)
        Me.btn_従業員入力.Name = "btn_従業員入力"
        Me.btn_従業員入力.Size = New Size(76, 60)
        Me.btn_従業員入力.TabIndex = 70
        Me.btn_従業員入力.Text = "従業員" & vbCrLf & "入力"
        Me.btn_従業員入力.UseVisualStyleBackColor = True
        '
        'btn_印刷
        '
        Me.btn_印刷.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_印刷.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_印刷.ForeColor = Color.Blue
        Me.btn_印刷.ImageAlign = ContentAlignment.TopCenter
        Me.btn_印刷.Location = New Point(1107, 245)
        Me.btn_印刷.Name = "btn_印刷"
        Me.btn_印刷.Size = New Size(76, 60)
        Me.btn_印刷.TabIndex = 72
        Me.btn_印刷.Text = "印刷"
        Me.btn_印刷.UseVisualStyleBackColor = True
        '
        'btn_終了
        '
        Me.btn_終了.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_終了.Font = New Font("メイリオ", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_終了.ForeColor = Color.Blue
        Me.btn_終了.ImageAlign = ContentAlignment.TopCenter
        Me.btn_終了.Location = New Point(1107, 485)
        Me.btn_終了.Name = "btn_終了"
        Me.btn_終了.Size = New Size(76, 60)
        Me.btn_終了.TabIndex = 77
        Me.btn_終了.Text = "終了"
        Me.btn_終了.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Me.GroupBox1.Controls.Add(Me.lbl_体験版注意)
        Me.GroupBox1.Controls.Add(Me.btn_ライセンス確認)
        Me.GroupBox1.Controls.Add(Me.btn_ライセンス削除)
        Me.GroupBox1.Controls.Add(Me.btn_ライセンス登録)
        Me.GroupBox1.Controls.Add(Me.lbl_Licence)
        Me.GroupBox1.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = Color.Blue
        Me.GroupBox1.Location = New Point(12, 600)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(722, 98)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ライセンス情報"
        '
        'lbl_体験版注意
        '
        Me.lbl_体験版注意.BackColor = Color.Transparent
        Me.lbl_体験版注意.ForeColor = Color.Crimson
        Me.lbl_体験版注意.Location = New Point(7, 42)
        Me.lbl_体験版注意.Name = "lbl_体験版注意"
        Me.lbl_体験版注意.Size = New Size(556, 38)
        Me.lbl_体験版注意.TabIndex = 5
        Me.lbl_体験版注意.Text = "※なお、正規ライセンス登録後もお試し版でご入力いただいたデータはそのままお使いいただけます。"
        '
        'btn_ライセンス確認
        '
        Me.btn_ライセンス確認.BackColor = Color.LightCyan
        Me.btn_ライセンス確認.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_ライセンス確認.ForeColor = Color.Black
        Me.btn_ライセンス確認.Location = New Point(562, 45)
        Me.btn_ライセンス確認.Name = "btn_ライセンス確認"
        Me.btn_ライセンス確認.Size = New Size(155, 30)
        Me.btn_ライセンス確認.TabIndex = 4
        Me.btn_ライセンス確認.Tag = "ライセンスを登録します"
        Me.btn_ライセンス確認.Text = "ライセンス確認"
        Me.btn_ライセンス確認.UseVisualStyleBackColor = False
        '
        'btn_ライセンス削除
        '
        Me.btn_ライセンス削除.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_ライセンス削除.ForeColor = Color.Red
        Me.btn_ライセンス削除.Location = New Point(408, 15)
        Me.btn_ライセンス削除.Name = "btn_ライセンス削除"
        Me.btn_ライセンス削除.Size = New Size(155, 30)
        Me.btn_ライセンス削除.TabIndex = 2
        Me.btn_ライセンス削除.Tag = "ライセンスを登録します"
        Me.btn_ライセンス削除.Text = "ライセンスを削除する"
        Me.btn_ライセンス削除.UseVisualStyleBackColor = True
        Me.btn_ライセンス削除.Visible = False
        '
        'btn_ライセンス登録
        '
        Me.btn_ライセンス登録.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_ライセンス登録.Location = New Point(562, 15)
        Me.btn_ライセンス登録.Name = "btn_ライセンス登録"
        Me.btn_ライセンス登録.Size = New Size(155, 30)
        Me.btn_ライセンス登録.TabIndex = 1
        Me.btn_ライセンス登録.Tag = "ライセンスを登録します"
        Me.btn_ライセンス登録.Text = "ライセンス登録する"
        Me.btn_ライセンス登録.UseVisualStyleBackColor = True
        '
        'lbl_Licence
        '
        Me.lbl_Licence.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Licence.ForeColor = Color.Crimson
        Me.lbl_Licence.Location = New Point(3, 19)
        Me.lbl_Licence.Name = "lbl_Licence"
        Me.lbl_Licence.Size = New Size(555, 59)
        Me.lbl_Licence.TabIndex = 0
        Me.lbl_Licence.Text = "ライセンスは体験版です。ライセンスのご購入はこちらをクリックしてください。"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New Size(16, 16)
        Me.ImageList1.TransparentColor = Color.Transparent
        '
        'spd_Info
        '
        Me.spd_Info.AccessibleDescription = "spd_Info, Sheet1, Row 0, Column 0, "
        Me.spd_Info.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.spd_Info.HorizontalScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Me.spd_Info.Location = New Point(8, 202)
        Me.spd_Info.Name = "spd_Info"
        Me.spd_Info.Sheets.AddRange(New SheetView() {Me.spd_Info_Sheet1})
        Me.spd_Info.Size = New Size(1093, 348)
        Me.spd_Info.TabIndex = 81
        Me.spd_Info.TextTipPolicy = TextTipPolicy.Floating
        Me.spd_Info.VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded
        Me.spd_Info.SetViewportLeftColumn(0, 0, 13)
        Me.spd_Info.SetActiveViewport(0, 0, -1)
        '
        'spd_Info_Sheet1
        '
        Me.spd_Info_Sheet1.Reset()
        Me.spd_Info_Sheet1.SheetName = "Sheet1"
        Me.spd_Info_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_Info_Sheet1.ColumnCount = 59
        Me.spd_Info_Sheet1.ColumnHeader.RowCount = 3
        Me.spd_Info_Sheet1.RowCount = 10
        Me.spd_Info_Sheet1.AlternatingRows.Get(1).BackColor = Color.FromArgb(192, 255, 192)
        Me.spd_Info_Sheet1.Cells.Get(0, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 1).Value = "総務"
        Me.spd_Info_Sheet1.Cells.Get(0, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(0, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 2).Value = "1001"
        Me.spd_Info_Sheet1.Cells.Get(0, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(0, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 3).Value = "岡山　桃子"
        Me.spd_Info_Sheet1.Cells.Get(0, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(0, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 13).Value = "1/2"
        Me.spd_Info_Sheet1.Cells.Get(0, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 14).Value = "2/3"
        Me.spd_Info_Sheet1.Cells.Get(0, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 15).Value = "3/6"
        Me.spd_Info_Sheet1.Cells.Get(0, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 16).Value = "4/10"
        Me.spd_Info_Sheet1.Cells.Get(0, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 17).Value = "5/1"
        Me.spd_Info_Sheet1.Cells.Get(0, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 18).Value = "5/2"
        Me.spd_Info_Sheet1.Cells.Get(0, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 19).Value = "5/9"
        Me.spd_Info_Sheet1.Cells.Get(0, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(0, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 54).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 54).Value = 7
        Me.spd_Info_Sheet1.Cells.Get(0, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(0, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(0, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(0, 56).Value = 4.0R
        Me.spd_Info_Sheet1.Cells.Get(0, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 1).Value = "総務"
        Me.spd_Info_Sheet1.Cells.Get(1, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(1, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 2).Value = "1002"
        Me.spd_Info_Sheet1.Cells.Get(1, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(1, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 3).Value = "徳島　次郎"
        Me.spd_Info_Sheet1.Cells.Get(1, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(1, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(1, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(1, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(1, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(1, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(1, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(1, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(1, 56).Value = 11.0R
        Me.spd_Info_Sheet1.Cells.Get(1, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 1).Value = "総務"
        Me.spd_Info_Sheet1.Cells.Get(2, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(2, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 2).Value = "1003"
        Me.spd_Info_Sheet1.Cells.Get(2, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(2, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 3).Value = "香川　浩之"
        Me.spd_Info_Sheet1.Cells.Get(2, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 10).Value = 21
        Me.spd_Info_Sheet1.Cells.Get(2, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(2, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(2, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(2, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(2, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(2, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(2, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(2, 56).Value = 21.0R
        Me.spd_Info_Sheet1.Cells.Get(2, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 1).Value = "総務"
        Me.spd_Info_Sheet1.Cells.Get(3, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(3, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 2).Value = "1004"
        Me.spd_Info_Sheet1.Cells.Get(3, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(3, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 3).Value = "高知　友和"
        Me.spd_Info_Sheet1.Cells.Get(3, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 10).Value = 15
        Me.spd_Info_Sheet1.Cells.Get(3, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(3, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(3, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(3, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(3, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(3, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(3, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(3, 56).Value = 15.0R
        Me.spd_Info_Sheet1.Cells.Get(3, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 1).Value = "総務"
        Me.spd_Info_Sheet1.Cells.Get(4, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(4, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 2).Value = "1005"
        Me.spd_Info_Sheet1.Cells.Get(4, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(4, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 3).Value = "愛媛　結衣"
        Me.spd_Info_Sheet1.Cells.Get(4, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 10).Value = 18
        Me.spd_Info_Sheet1.Cells.Get(4, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(4, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(4, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(4, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(4, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(4, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(4, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(4, 56).Value = 18.0R
        Me.spd_Info_Sheet1.Cells.Get(4, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 1).Value = "製造"
        Me.spd_Info_Sheet1.Cells.Get(5, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(5, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 2).Value = "2001"
        Me.spd_Info_Sheet1.Cells.Get(5, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(5, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 3).Value = "広島　太郎"
        Me.spd_Info_Sheet1.Cells.Get(5, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(5, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(5, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(5, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(5, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(5, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(5, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(5, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(5, 56).Value = 11.0R
        Me.spd_Info_Sheet1.Cells.Get(5, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 1).Value = "製造"
        Me.spd_Info_Sheet1.Cells.Get(6, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(6, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 2).Value = "2002"
        Me.spd_Info_Sheet1.Cells.Get(6, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(6, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 3).Value = "島根　伸一"
        Me.spd_Info_Sheet1.Cells.Get(6, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(6, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 13).Value = "2/10"
        Me.spd_Info_Sheet1.Cells.Get(6, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 14).Value = "3/10"
        Me.spd_Info_Sheet1.Cells.Get(6, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(6, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 54).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 54).Value = 2
        Me.spd_Info_Sheet1.Cells.Get(6, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(6, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(6, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(6, 56).Value = 9.0R
        Me.spd_Info_Sheet1.Cells.Get(6, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 1).Value = "製造"
        Me.spd_Info_Sheet1.Cells.Get(7, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(7, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 2).Value = "2003"
        Me.spd_Info_Sheet1.Cells.Get(7, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(7, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 3).Value = "山口　巴"
        Me.spd_Info_Sheet1.Cells.Get(7, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(7, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(7, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(7, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(7, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(7, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(7, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(7, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(7, 56).Value = 11.0R
        Me.spd_Info_Sheet1.Cells.Get(7, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 1).Value = "製造"
        Me.spd_Info_Sheet1.Cells.Get(8, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(8, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 2).Value = "2004"
        Me.spd_Info_Sheet1.Cells.Get(8, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(8, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 3).Value = "鳥取　真之介"
        Me.spd_Info_Sheet1.Cells.Get(8, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(8, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(8, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 54).Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold)
        Me.spd_Info_Sheet1.Cells.Get(8, 54).ForeColor = Color.Red
        Me.spd_Info_Sheet1.Cells.Get(8, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 54).Value = 0
        Me.spd_Info_Sheet1.Cells.Get(8, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(8, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(8, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(8, 56).Value = 11.0R
        Me.spd_Info_Sheet1.Cells.Get(8, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 1).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 1).Value = "製造"
        Me.spd_Info_Sheet1.Cells.Get(9, 2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(9, 2).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 2).Value = "2005"
        Me.spd_Info_Sheet1.Cells.Get(9, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Cells.Get(9, 3).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 3).Value = "兵庫　源"
        Me.spd_Info_Sheet1.Cells.Get(9, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 10).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 10).Value = 11
        Me.spd_Info_Sheet1.Cells.Get(9, 10).VerticalAlignment = CellVerticalAlignment.Center
        TextCellType1.Multiline = True
        TextCellType1.WordWrap = True
        Me.spd_Info_Sheet1.Cells.Get(9, 13).CellType = TextCellType1
        Me.spd_Info_Sheet1.Cells.Get(9, 13).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 13).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 13).Value = "5/10" & vbCrLf & "半日"
        Me.spd_Info_Sheet1.Cells.Get(9, 13).VerticalAlignment = CellVerticalAlignment.Center
        TextCellType2.Multiline = True
        TextCellType2.WordWrap = True
        Me.spd_Info_Sheet1.Cells.Get(9, 14).CellType = TextCellType2
        Me.spd_Info_Sheet1.Cells.Get(9, 14).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 14).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 14).Value = "5/11" & vbCrLf & "半"
        Me.spd_Info_Sheet1.Cells.Get(9, 14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 15).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 15).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 16).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 16).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 17).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 17).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 18).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 18).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 19).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 19).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 20).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 20).Locked = True
        Me.spd_Info_Sheet1.Cells.Get(9, 20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 21).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 22).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 23).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 24).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 25).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 26).Font = New Font("MS UI Gothic", 11.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 54).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 54).Value = 1
        Me.spd_Info_Sheet1.Cells.Get(9, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 56).Font = New Font("MS UI Gothic", 12.0!)
        Me.spd_Info_Sheet1.Cells.Get(9, 56).Formula = "RC[-46]-RC[-2]"
        Me.spd_Info_Sheet1.Cells.Get(9, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Cells.Get(9, 56).Value = 10.0R
        Me.spd_Info_Sheet1.Cells.Get(9, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).Border = LineBorder1
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "所属部署"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 2).Border = LineBorder2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 2).ColumnSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "従業員情報"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 4).Border = LineBorder3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 4).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "付与" & vbCrLf & "日数" & vbCrLf & "調整"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 5).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "付与" & vbCrLf & "再計算"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 6).Border = LineBorder4
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 6).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "入社日"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 7).Border = LineBorder5
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 7).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "前回付与日"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 8).Border = LineBorder6
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 8).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "付与" & vbCrLf & "日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 9).Border = LineBorder7
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 9).ColumnSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 9).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "繰越" & vbCrLf & "残数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "前年度" & vbCrLf & "残数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 11).Border = LineBorder8
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 11).ColumnSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "導入時"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 13).Border = LineBorder9
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 13).ColumnSpan = 40
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 13).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "　"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "2日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 20).Value = "8日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 53).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 53).Value = "40日以上の日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 54).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 54).Border = LineBorder10
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 54).ColumnSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 54).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 54).Value = "使用" & vbCrLf & "合計"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 55).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 55).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 56).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 56).Border = LineBorder11
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 56).ColumnSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 56).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 56).Value = "有給残"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 58).RowSpan = 3
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(0, 58).Value = "履歴表示"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).Border = LineBorder12
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "社員No"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 3).Border = LineBorder13
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 3).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 3).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "氏名"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 11).Border = LineBorder14
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 11).ColumnSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 11).Value = "使用合計"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 13).Border = LineBorder15
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 13).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 13).Value = "1回目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 14).Border = LineBorder16
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 14).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 14).Value = "2回目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 15).Border = LineBorder17
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 15).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 15).Value = "3回目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 16).Border = LineBorder18
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 16).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 16).Value = "4回目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 17).Border = LineBorder19
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 17).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 17).Value = "5回目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 18).Border = LineBorder20
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 18).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 18).Value = "6回目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 19).Border = LineBorder21
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 19).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 19).Value = "7日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 20).Border = LineBorder22
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 20).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 20).Value = "8日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 21).Border = LineBorder23
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 21).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 21).Value = "9日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 22).Border = LineBorder24
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 22).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 22).Value = "10日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 23).Border = LineBorder25
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 23).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 23).Value = "11日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 24).Border = LineBorder26
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 24).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 24).Value = "12日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 25).Border = LineBorder27
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 25).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 25).Value = "13日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 26).Border = LineBorder28
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 26).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 26).Value = "14日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 27).Border = LineBorder29
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 27).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 27).Value = "15日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 28).Border = LineBorder30
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 28).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 28).Value = "16日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 29).Border = LineBorder31
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 29).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 29).Value = "17日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 30).Border = LineBorder32
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 30).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 30).Value = "18日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 31).Border = LineBorder33
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 31).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 31).Value = "19日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 32).Border = LineBorder34
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 32).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 32).Value = "20日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 33).Border = LineBorder35
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 33).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 33).Value = "21日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 34).Border = LineBorder36
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 34).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 34).Value = "22日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 35).Border = LineBorder37
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 35).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 35).Value = "23日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 36).Border = LineBorder38
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 36).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 36).Value = "24日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 37).Border = LineBorder39
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 37).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 37).Value = "25日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 38).Border = LineBorder40
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 38).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 38).Value = "26日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 39).Border = LineBorder41
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 39).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 39).Value = "27日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 40).Border = LineBorder42
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 40).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 40).Value = "28日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 41).Border = LineBorder43
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 41).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 41).Value = "29日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 42).Border = LineBorder44
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 42).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 42).Value = "30日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 43).Border = LineBorder45
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 43).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 43).Value = "31日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 44).Border = LineBorder46
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 44).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 44).Value = "32日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 45).Border = LineBorder47
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 45).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 45).Value = "33日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 46).Border = LineBorder48
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 46).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 46).Value = "34日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 47).Border = LineBorder49
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 47).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 47).Value = "35日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 48).Border = LineBorder50
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 48).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 48).Value = "36日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 49).Border = LineBorder51
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 49).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 49).Value = "37日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 50).Border = LineBorder52
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 50).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 50).Value = "38日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 51).Border = LineBorder53
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 51).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 51).Value = "39日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 52).Border = LineBorder54
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 52).RowSpan = 2
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(1, 52).Value = "40日目"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 2).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 2).Value = "品種"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 9).Border = LineBorder55
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 9).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 9).Value = "日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 9).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 10).Border = LineBorder56
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 10).Value = "時間数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 11).Border = LineBorder57
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 11).Value = "日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 12).Border = LineBorder58
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 12).Value = "時間"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 54).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 54).Border = LineBorder59
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 54).Value = "日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 55).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 55).Border = LineBorder60
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 55).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 55).Value = "時間"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 55).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 56).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 56).Border = LineBorder61
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 56).Value = "日数"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 57).BackColor = Color.FromArgb(255, 255, 192)
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 57).Border = LineBorder62
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 57).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 57).Value = "時間"
        Me.spd_Info_Sheet1.ColumnHeader.Cells.Get(2, 57).VerticalAlignment = CellVerticalAlignment.Center
        ButtonCellType1.ButtonColor2 = SystemColors.ButtonFace
        ButtonCellType1.Text = "編集"
        Me.spd_Info_Sheet1.Columns.Get(0).CellType = ButtonCellType1
        Me.spd_Info_Sheet1.Columns.Get(0).Visible = False
        Me.spd_Info_Sheet1.Columns.Get(0).Width = 40.0!
        Me.spd_Info_Sheet1.Columns.Get(1).CellType = TextCellType3
        Me.spd_Info_Sheet1.Columns.Get(1).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(1).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(1).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(1).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(2).CellType = TextCellType4
        Me.spd_Info_Sheet1.Columns.Get(2).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Columns.Get(2).Label = "品種"
        Me.spd_Info_Sheet1.Columns.Get(2).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(2).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(2).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(3).CellType = TextCellType5
        Me.spd_Info_Sheet1.Columns.Get(3).HorizontalAlignment = CellHorizontalAlignment.Left
        Me.spd_Info_Sheet1.Columns.Get(3).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(3).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(3).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(3).Width = 120.0!
        ButtonCellType2.ButtonColor2 = SystemColors.ButtonFace
        ButtonCellType2.Text = "調整"
        Me.spd_Info_Sheet1.Columns.Get(4).CellType = ButtonCellType2
        Me.spd_Info_Sheet1.Columns.Get(4).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(4).Width = 40.0!
        ButtonCellType3.ButtonColor2 = SystemColors.ButtonFace
        ButtonCellType3.Text = "再計算"
        Me.spd_Info_Sheet1.Columns.Get(5).CellType = ButtonCellType3
        Me.spd_Info_Sheet1.Columns.Get(5).Visible = False
        Me.spd_Info_Sheet1.Columns.Get(5).Width = 40.0!
        Me.spd_Info_Sheet1.Columns.Get(6).CellType = TextCellType6
        Me.spd_Info_Sheet1.Columns.Get(6).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(6).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(6).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(6).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(6).Width = 80.0!
        Me.spd_Info_Sheet1.Columns.Get(7).CellType = TextCellType7
        Me.spd_Info_Sheet1.Columns.Get(7).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(7).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(7).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(7).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(7).Width = 70.0!
        Me.spd_Info_Sheet1.Columns.Get(8).CellType = TextCellType8
        Me.spd_Info_Sheet1.Columns.Get(8).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(8).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(8).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(8).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(8).Width = 45.0!
        Me.spd_Info_Sheet1.Columns.Get(9).CellType = TextCellType9
        Me.spd_Info_Sheet1.Columns.Get(9).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(9).Label = "日数"
        Me.spd_Info_Sheet1.Columns.Get(9).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(9).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(9).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(9).Width = 45.0!
        Me.spd_Info_Sheet1.Columns.Get(10).CellType = TextCellType10
        Me.spd_Info_Sheet1.Columns.Get(10).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(10).Label = "時間数"
        Me.spd_Info_Sheet1.Columns.Get(10).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(10).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(10).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(10).Width = 45.0!
        Me.spd_Info_Sheet1.Columns.Get(11).CellType = TextCellType11
        Me.spd_Info_Sheet1.Columns.Get(11).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(11).Label = "日数"
        Me.spd_Info_Sheet1.Columns.Get(11).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(11).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(12).CellType = TextCellType12
        Me.spd_Info_Sheet1.Columns.Get(12).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(12).Label = "時間"
        Me.spd_Info_Sheet1.Columns.Get(12).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(12).VerticalAlignment = CellVerticalAlignment.Center
        TextCellType13.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(13).CellType = TextCellType13
        Me.spd_Info_Sheet1.Columns.Get(13).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(13).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(13).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(13).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(13).Width = 45.0!
        TextCellType14.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(14).CellType = TextCellType14
        Me.spd_Info_Sheet1.Columns.Get(14).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(14).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(14).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(14).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(14).Width = 45.0!
        TextCellType15.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(15).CellType = TextCellType15
        Me.spd_Info_Sheet1.Columns.Get(15).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(15).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(15).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(15).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(15).Width = 45.0!
        TextCellType16.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(16).CellType = TextCellType16
        Me.spd_Info_Sheet1.Columns.Get(16).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(16).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(16).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(16).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(16).Width = 45.0!
        TextCellType17.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(17).CellType = TextCellType17
        Me.spd_Info_Sheet1.Columns.Get(17).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(17).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(17).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(17).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(17).Width = 45.0!
        TextCellType18.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(18).CellType = TextCellType18
        Me.spd_Info_Sheet1.Columns.Get(18).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(18).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(18).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(18).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(18).Width = 45.0!
        TextCellType19.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(19).CellType = TextCellType19
        Me.spd_Info_Sheet1.Columns.Get(19).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(19).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(19).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(19).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(19).Width = 45.0!
        TextCellType20.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(20).CellType = TextCellType20
        Me.spd_Info_Sheet1.Columns.Get(20).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(20).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(20).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(20).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(20).Width = 45.0!
        TextCellType21.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(21).CellType = TextCellType21
        Me.spd_Info_Sheet1.Columns.Get(21).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(21).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(21).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(21).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(21).Width = 45.0!
        TextCellType22.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(22).CellType = TextCellType22
        Me.spd_Info_Sheet1.Columns.Get(22).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(22).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(22).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(22).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(22).Width = 45.0!
        TextCellType23.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(23).CellType = TextCellType23
        Me.spd_Info_Sheet1.Columns.Get(23).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(23).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(23).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(23).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(23).Width = 45.0!
        TextCellType24.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(24).CellType = TextCellType24
        Me.spd_Info_Sheet1.Columns.Get(24).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(24).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(24).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(24).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(24).Width = 45.0!
        TextCellType25.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(25).CellType = TextCellType25
        Me.spd_Info_Sheet1.Columns.Get(25).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(25).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(25).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(25).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(25).Width = 45.0!
        TextCellType26.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(26).CellType = TextCellType26
        Me.spd_Info_Sheet1.Columns.Get(26).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(26).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(26).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(26).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(26).Width = 45.0!
        TextCellType27.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(27).CellType = TextCellType27
        Me.spd_Info_Sheet1.Columns.Get(27).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(27).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(27).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(27).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(27).Width = 45.0!
        TextCellType28.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(28).CellType = TextCellType28
        Me.spd_Info_Sheet1.Columns.Get(28).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(28).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(28).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(28).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(28).Width = 45.0!
        TextCellType29.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(29).CellType = TextCellType29
        Me.spd_Info_Sheet1.Columns.Get(29).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(29).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(29).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(29).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(29).Width = 45.0!
        TextCellType30.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(30).CellType = TextCellType30
        Me.spd_Info_Sheet1.Columns.Get(30).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(30).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(30).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(30).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(30).Width = 45.0!
        TextCellType31.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(31).CellType = TextCellType31
        Me.spd_Info_Sheet1.Columns.Get(31).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(31).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(31).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(31).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(31).Width = 45.0!
        TextCellType32.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(32).CellType = TextCellType32
        Me.spd_Info_Sheet1.Columns.Get(32).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(32).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(32).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(32).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(32).Width = 45.0!
        TextCellType33.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(33).CellType = TextCellType33
        Me.spd_Info_Sheet1.Columns.Get(33).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(33).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(33).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(33).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(33).Width = 45.0!
        TextCellType34.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(34).CellType = TextCellType34
        Me.spd_Info_Sheet1.Columns.Get(34).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(34).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(34).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(34).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(34).Width = 45.0!
        TextCellType35.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(35).CellType = TextCellType35
        Me.spd_Info_Sheet1.Columns.Get(35).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(35).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(35).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(35).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(35).Width = 45.0!
        TextCellType36.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(36).CellType = TextCellType36
        Me.spd_Info_Sheet1.Columns.Get(36).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(36).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(36).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(36).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(36).Width = 45.0!
        TextCellType37.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(37).CellType = TextCellType37
        Me.spd_Info_Sheet1.Columns.Get(37).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(37).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(37).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(37).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(37).Width = 45.0!
        TextCellType38.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(38).CellType = TextCellType38
        Me.spd_Info_Sheet1.Columns.Get(38).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(38).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(38).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(38).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(38).Width = 45.0!
        TextCellType39.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(39).CellType = TextCellType39
        Me.spd_Info_Sheet1.Columns.Get(39).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(39).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(39).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(39).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(39).Width = 45.0!
        TextCellType40.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(40).CellType = TextCellType40
        Me.spd_Info_Sheet1.Columns.Get(40).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(40).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(40).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(40).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(40).Width = 45.0!
        TextCellType41.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(41).CellType = TextCellType41
        Me.spd_Info_Sheet1.Columns.Get(41).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(41).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(41).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(41).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(41).Width = 45.0!
        TextCellType42.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(42).CellType = TextCellType42
        Me.spd_Info_Sheet1.Columns.Get(42).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(42).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(42).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(42).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(42).Width = 45.0!
        TextCellType43.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(43).CellType = TextCellType43
        Me.spd_Info_Sheet1.Columns.Get(43).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(43).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(43).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(43).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(43).Width = 45.0!
        TextCellType44.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(44).CellType = TextCellType44
        Me.spd_Info_Sheet1.Columns.Get(44).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(44).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(44).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(44).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(44).Width = 45.0!
        TextCellType45.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(45).CellType = TextCellType45
        Me.spd_Info_Sheet1.Columns.Get(45).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(45).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(45).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(45).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(45).Width = 45.0!
        TextCellType46.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(46).CellType = TextCellType46
        Me.spd_Info_Sheet1.Columns.Get(46).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(46).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(46).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(46).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(46).Width = 45.0!
        TextCellType47.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(47).CellType = TextCellType47
        Me.spd_Info_Sheet1.Columns.Get(47).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(47).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(47).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(47).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(47).Width = 45.0!
        TextCellType48.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(48).CellType = TextCellType48
        Me.spd_Info_Sheet1.Columns.Get(48).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(48).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(48).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(48).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(48).Width = 45.0!
        TextCellType49.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(49).CellType = TextCellType49
        Me.spd_Info_Sheet1.Columns.Get(49).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(49).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(49).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(49).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(49).Width = 45.0!
        TextCellType50.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(50).CellType = TextCellType50
        Me.spd_Info_Sheet1.Columns.Get(50).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(50).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(50).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(50).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(50).Width = 45.0!
        TextCellType51.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(51).CellType = TextCellType51
        Me.spd_Info_Sheet1.Columns.Get(51).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(51).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(51).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(51).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(51).Width = 45.0!
        TextCellType52.Multiline = True
        Me.spd_Info_Sheet1.Columns.Get(52).CellType = TextCellType52
        Me.spd_Info_Sheet1.Columns.Get(52).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(52).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(52).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(52).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(52).Width = 45.0!
        Me.spd_Info_Sheet1.Columns.Get(53).Visible = False
        Me.spd_Info_Sheet1.Columns.Get(54).CellType = TextCellType53
        Me.spd_Info_Sheet1.Columns.Get(54).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(54).Label = "日数"
        Me.spd_Info_Sheet1.Columns.Get(54).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(54).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(54).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(54).Width = 45.0!
        Me.spd_Info_Sheet1.Columns.Get(55).CellType = TextCellType54
        Me.spd_Info_Sheet1.Columns.Get(55).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(55).Label = "時間"
        Me.spd_Info_Sheet1.Columns.Get(55).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(55).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(55).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(55).Width = 45.0!
        Me.spd_Info_Sheet1.Columns.Get(56).CellType = TextCellType55
        Me.spd_Info_Sheet1.Columns.Get(56).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(56).Label = "日数"
        Me.spd_Info_Sheet1.Columns.Get(56).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(56).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(56).VerticalAlignment = CellVerticalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(56).Width = 46.0!
        Me.spd_Info_Sheet1.Columns.Get(57).CellType = TextCellType56
        Me.spd_Info_Sheet1.Columns.Get(57).HorizontalAlignment = CellHorizontalAlignment.Center
        Me.spd_Info_Sheet1.Columns.Get(57).Label = "時間"
        Me.spd_Info_Sheet1.Columns.Get(57).Locked = True
        Me.spd_Info_Sheet1.Columns.Get(57).Resizable = False
        Me.spd_Info_Sheet1.Columns.Get(57).VerticalAlignment = CellVerticalAlignment.Center
        ButtonCellType4.ButtonColor2 = SystemColors.ButtonFace
        ButtonCellType4.Text = "使用履歴"
        Me.spd_Info_Sheet1.Columns.Get(58).CellType = ButtonCellType4
        Me.spd_Info_Sheet1.Columns.Get(58).Visible = False
        Me.spd_Info_Sheet1.FrozenColumnCount = 13
        Me.spd_Info_Sheet1.FrozenTrailingColumnCount = 5
        Me.spd_Info_Sheet1.OperationMode = OperationMode.RowMode
        Me.spd_Info_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.spd_Info_Sheet1.RowHeader.Visible = False
        Me.spd_Info_Sheet1.Rows.Get(0).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(1).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(2).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(3).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(4).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(5).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(6).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(7).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(8).Height = 40.0!
        Me.spd_Info_Sheet1.Rows.Get(9).Height = 40.0!
        Me.spd_Info_Sheet1.SelectionBackColor = Color.FromArgb(255, 255, 128)
        Me.spd_Info_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GcContainer3)
        Me.GroupBox2.Location = New Point(8, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(1093, 98)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "抽出項目"
        '
        'GcContainer3
        '
        Me.GcContainer3.Controls.Add(Me.GcContainer2)
        Me.GcContainer3.Controls.Add(Me.GcContainer1)
        Me.GcContainer3.Controls.Add(Me.cmb_部署)
        Me.GcContainer3.Controls.Add(Me.txt_KEY)
        Me.GcContainer3.Controls.Add(Me.btn_更新)
        Me.GcContainer3.Dock = DockStyle.Fill
        Me.GcContainer3.Location = New Point(3, 15)
        Me.GcContainer3.Name = "GcContainer3"
        Me.GcContainer3.Size = New Size(1087, 80)
        Me.GcContainer3.TabIndex = 33
        '
        'GcContainer2
        '
        Me.GcContainer2.Controls.Add(Me.rdo_絞込条件2)
        Me.GcContainer2.Controls.Add(Me.rdo_絞込条件1)
        Me.GcContainer2.Location = New Point(445, 35)
        Me.GcContainer2.Name = "GcContainer2"
        Me.GcContainer2.Size = New Size(226, 41)
        Me.GcContainer2.TabIndex = 38
        '
        'rdo_絞込条件2
        '
        Me.GcContainer2.SetCaptionFormat(Me.rdo_絞込条件2, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.rdo_絞込条件2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_絞込条件2.Location = New Point(155, 4)
        Me.rdo_絞込条件2.Name = "rdo_絞込条件2"
        Me.rdo_絞込条件2.Size = New Size(70, 30)
        Me.rdo_絞込条件2.TabIndex = 35
        Me.rdo_絞込条件2.Text = "退職者"
        Me.rdo_絞込条件2.UseVisualStyleBackColor = True
        '
        'rdo_絞込条件1
        '
        Me.GcContainer2.SetCaptionFormat(Me.rdo_絞込条件1, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.GcContainer2.SetCaptionText(Me.rdo_絞込条件1, "絞込条件")
        Me.rdo_絞込条件1.Checked = True
        Me.rdo_絞込条件1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_絞込条件1.Location = New Point(84, 4)
        Me.rdo_絞込条件1.Name = "rdo_絞込条件1"
        Me.rdo_絞込条件1.Size = New Size(73, 30)
        Me.rdo_絞込条件1.TabIndex = 34
        Me.rdo_絞込条件1.TabStop = True
        Me.rdo_絞込条件1.Text = "在職者"
        Me.rdo_絞込条件1.UseVisualStyleBackColor = True
        '
        'GcContainer1
        '
        Me.GcContainer1.Controls.Add(Me.rdo_表示順2)
        Me.GcContainer1.Controls.Add(Me.rdo_表示順5)
        Me.GcContainer1.Controls.Add(Me.rdo_表示順1)
        Me.GcContainer1.Controls.Add(Me.rdo_表示順3)
        Me.GcContainer1.Controls.Add(Me.rdo_表示順4)
        Me.GcContainer1.Location = New Point(-1, 35)
        Me.GcContainer1.Name = "GcContainer1"
        Me.GcContainer1.Size = New Size(440, 41)
        Me.GcContainer1.TabIndex = 37
        '
        'rdo_表示順2
        '
        Me.GcContainer1.SetCaptionFormat(Me.rdo_表示順2, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.rdo_表示順2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_表示順2.Location = New Point(152, 4)
        Me.rdo_表示順2.Name = "rdo_表示順2"
        Me.rdo_表示順2.Size = New Size(70, 30)
        Me.rdo_表示順2.TabIndex = 37
        Me.rdo_表示順2.Text = "カナ氏名"
        Me.rdo_表示順2.UseVisualStyleBackColor = True
        '
        'rdo_表示順5
        '
        Me.GcContainer1.SetCaptionFormat(Me.rdo_表示順5, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.rdo_表示順5.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_表示順5.Location = New Point(342, 4)
        Me.rdo_表示順5.Name = "rdo_表示順5"
        Me.rdo_表示順5.Size = New Size(90, 30)
        Me.rdo_表示順5.TabIndex = 36
        Me.rdo_表示順5.Text = "前回付与日"
        Me.rdo_表示順5.UseVisualStyleBackColor = True
        '
        'rdo_表示順1
        '
        Me.GcContainer1.SetCaptionFormat(Me.rdo_表示順1, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.GcContainer1.SetCaptionText(Me.rdo_表示順1, "表示順")
        Me.rdo_表示順1.Checked = True
        Me.rdo_表示順1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_表示順1.Location = New Point(84, 4)
        Me.rdo_表示順1.Name = "rdo_表示順1"
        Me.rdo_表示順1.Size = New Size(68, 30)
        Me.rdo_表示順1.TabIndex = 33
        Me.rdo_表示順1.TabStop = True
        Me.rdo_表示順1.Text = "社員No"
        Me.rdo_表示順1.UseVisualStyleBackColor = True
        '
        'rdo_表示順3
        '
        Me.GcContainer1.SetCaptionFormat(Me.rdo_表示順3, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.rdo_表示順3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_表示順3.Location = New Point(222, 4)
        Me.rdo_表示順3.Name = "rdo_表示順3"
        Me.rdo_表示順3.Size = New Size(55, 30)
        Me.rdo_表示順3.TabIndex = 34
        Me.rdo_表示順3.Text = "部署"
        Me.rdo_表示順3.UseVisualStyleBackColor = True
        '
        'rdo_表示順4
        '
        Me.GcContainer1.SetCaptionFormat(Me.rdo_表示順4, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.rdo_表示順4.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.rdo_表示順4.Location = New Point(277, 4)
        Me.rdo_表示順4.Name = "rdo_表示順4"
        Me.rdo_表示順4.Size = New Size(65, 30)
        Me.rdo_表示順4.TabIndex = 35
        Me.rdo_表示順4.Text = "入社日"
        Me.rdo_表示順4.UseVisualStyleBackColor = True
        '
        'cmb_部署
        '
        Me.GcContainer3.SetCaptionFormat(Me.cmb_部署, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(2, GrapeCity.Win.Common.TextWrapMode)))
        Me.GcContainer3.SetCaptionText(Me.cmb_部署, "部署名")
        Me.cmb_部署.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmb_部署.Font = New Font("メイリオ", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.cmb_部署.Location = New Point(82, 3)
        Me.cmb_部署.Name = "cmb_部署"
        Me.cmb_部署.Size = New Size(161, 30)
        Me.cmb_部署.TabIndex = 32
        Me.cmb_部署.Value = ""
        '
        'txt_KEY
        '
        Me.GcContainer3.SetCaptionFormat(Me.txt_KEY, New GrapeCity.Win.Containers.CaptionFormat(80, 0, Color.FromArgb(255, 128, 0), Color.White, Color.Empty, New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte)), CType(3, GrapeCity.Win.Common.TextHAlign), CType(2, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Containers.CaptionOrientation), CType(2, GrapeCity.Win.Common.TextWrapMode)))
        Me.GcContainer3.SetCaptionText(Me.txt_KEY, "氏名検索")
        Me.txt_KEY.Font = New Font("メイリオ", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.txt_KEY.ImeMode = ImeMode.Hiragana
        Me.txt_KEY.Location = New Point(335, 3)
        Me.txt_KEY.MaxLength = 13
        Me.txt_KEY.Name = "txt_KEY"
        Me.txt_KEY.Size = New Size(621, 30)
        Me.txt_KEY.TabIndex = 31
        '
        'btn_分析
        '
        Me.btn_分析.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_分析.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_分析.ForeColor = Color.Blue
        Me.btn_分析.ImageAlign = ContentAlignment.TopCenter
        Me.btn_分析.Location = New Point(1107, 305)
        Me.btn_分析.Name = "btn_分析"
        Me.btn_分析.Size = New Size(76, 60)
        Me.btn_分析.TabIndex = 98
        Me.btn_分析.Text = "分析"
        Me.btn_分析.UseVisualStyleBackColor = True
        '
        'lbl_日付
        '
        Me.lbl_日付.BackColor = Color.Lavender
        Me.lbl_日付.BorderStyle = BorderStyle.FixedSingle
        Me.lbl_日付.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_日付.ForeColor = Color.Black
        Me.lbl_日付.Location = New Point(95, 63)
        Me.lbl_日付.Name = "lbl_日付"
        Me.lbl_日付.Size = New Size(241, 31)
        Me.lbl_日付.TabIndex = 99
        Me.lbl_日付.Text = "有給管理情報"
        Me.lbl_日付.TextAlign = ContentAlignment.MiddleCenter
        '
        'lbl_時点の情報です
        '
        Me.lbl_時点の情報です.AutoSize = True
        Me.lbl_時点の情報です.Font = New Font("メイリオ", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_時点の情報です.Location = New Point(342, 70)
        Me.lbl_時点の情報です.Name = "lbl_時点の情報です"
        Me.lbl_時点の情報です.Size = New Size(122, 24)
        Me.lbl_時点の情報です.TabIndex = 100
        Me.lbl_時点の情報です.Text = "時点の情報です"
        '
        'grp_DEBUG
        '
        Me.grp_DEBUG.Controls.Add(Me.Label5)
        Me.grp_DEBUG.Controls.Add(Me.btn_bkup)
        Me.grp_DEBUG.Controls.Add(Me.btn_年送る)
        Me.grp_DEBUG.Controls.Add(Me.btn_月送る)
        Me.grp_DEBUG.Controls.Add(Me.btn_日送る)
        Me.grp_DEBUG.Controls.Add(Me.btn_日戻す)
        Me.grp_DEBUG.Controls.Add(Me.btn_月戻す)
        Me.grp_DEBUG.Controls.Add(Me.btn_年戻す)
        Me.grp_DEBUG.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.grp_DEBUG.Location = New Point(2000, 5)
        Me.grp_DEBUG.Name = "grp_DEBUG"
        Me.grp_DEBUG.Size = New Size(466, 87)
        Me.grp_DEBUG.TabIndex = 101
        Me.grp_DEBUG.TabStop = False
        Me.grp_DEBUG.Text = "デバッグ用コンソール"
        Me.grp_DEBUG.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New Font("メイリオ", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = Color.Red
        Me.Label5.Location = New Point(11, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New Size(405, 18)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "「確定」(画面更新)した日付を戻すにはMDBファイルを削除してください"
        '
        'btn_bkup
        '
        Me.btn_bkup.Font = New Font("MS UI Gothic", 15.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_bkup.Location = New Point(351, 21)
        Me.btn_bkup.Name = "btn_bkup"
        Me.btn_bkup.Size = New Size(109, 35)
        Me.btn_bkup.TabIndex = 7
        Me.btn_bkup.Text = "バックアップ"
        Me.btn_bkup.UseVisualStyleBackColor = True
        '
        'btn_年送る
        '
        Me.btn_年送る.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_年送る.Location = New Point(294, 21)
        Me.btn_年送る.Name = "btn_年送る"
        Me.btn_年送る.Size = New Size(51, 35)
        Me.btn_年送る.TabIndex = 6
        Me.btn_年送る.Text = "▶年"
        Me.btn_年送る.UseVisualStyleBackColor = True
        '
        'btn_月送る
        '
        Me.btn_月送る.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_月送る.Location = New Point(237, 21)
        Me.btn_月送る.Name = "btn_月送る"
        Me.btn_月送る.Size = New Size(51, 35)
        Me.btn_月送る.TabIndex = 5
        Me.btn_月送る.Text = "▶月"
        Me.btn_月送る.UseVisualStyleBackColor = True
        '
        'btn_日送る
        '
        Me.btn_日送る.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_日送る.Location = New Point(180, 20)
        Me.btn_日送る.Name = "btn_日送る"
        Me.btn_日送る.Size = New Size(51, 35)
        Me.btn_日送る.TabIndex = 4
        Me.btn_日送る.Text = "▶日"
        Me.btn_日送る.UseVisualStyleBackColor = True
        '
        'btn_日戻す
        '
        Me.btn_日戻す.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_日戻す.Location = New Point(123, 20)
        Me.btn_日戻す.Name = "btn_日戻す"
        Me.btn_日戻す.Size = New Size(51, 35)
        Me.btn_日戻す.TabIndex = 3
        Me.btn_日戻す.Text = "日◀"
        Me.btn_日戻す.UseVisualStyleBackColor = True
        '
        'btn_月戻す
        '
        Me.btn_月戻す.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_月戻す.Location = New Point(66, 20)
        Me.btn_月戻す.Name = "btn_月戻す"
        Me.btn_月戻す.Size = New Size(51, 35)
        Me.btn_月戻す.TabIndex = 2
        Me.btn_月戻す.Text = "月◀"
        Me.btn_月戻す.UseVisualStyleBackColor = True
        '
        'btn_年戻す
        '
        Me.btn_年戻す.Font = New Font("MS UI Gothic", 14.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_年戻す.Location = New Point(9, 20)
        Me.btn_年戻す.Name = "btn_年戻す"
        Me.btn_年戻す.Size = New Size(51, 35)
        Me.btn_年戻す.TabIndex = 1
        Me.btn_年戻す.Text = "年◀"
        Me.btn_年戻す.UseVisualStyleBackColor = True
        '
        'lbl_選択中
        '
        Me.lbl_選択中.AutoSize = True
        Me.lbl_選択中.Font = New Font("メイリオ", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_選択中.Location = New Point(342, 32)
        Me.lbl_選択中.Name = "lbl_選択中"
        Me.lbl_選択中.Size = New Size(106, 24)
        Me.lbl_選択中.TabIndex = 102
        Me.lbl_選択中.Text = "を選択中です"
        '
        'btn_会社選択
        '
        Me.btn_会社選択.Font = New Font("MS UI Gothic", 15.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_会社選択.Location = New Point(8, 5)
        Me.btn_会社選択.Name = "btn_会社選択"
        Me.btn_会社選択.Size = New Size(80, 89)
        Me.btn_会社選択.TabIndex = 103
        Me.btn_会社選択.Text = "会社" & vbCrLf & "選択"
        Me.btn_会社選択.UseVisualStyleBackColor = True
        '
        'web_cm1
        '
        Me.web_cm1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.web_cm1.Location = New Point(671, 6)
        Me.web_cm1.MinimumSize = New Size(20, 20)
        Me.web_cm1.Name = "web_cm1"
        Me.web_cm1.Size = New Size(398, 95)
        Me.web_cm1.TabIndex = 104
        Me.web_cm1.Url = New System.Uri("https://www.vendor.example/ITP/cm/image/kyuyokun-copy.gif", System.UriKind.Absolute)
        Me.web_cm1.Visible = False
        '
        'pic_画像
        '
        Me.pic_画像.BorderStyle = BorderStyle.Fixed3D
        Me.pic_画像.Image = CType(resources.GetObject("pic_画像.Image"), Image)
        Me.pic_画像.ImageLocation = ""
        Me.pic_画像.Location = New Point(671, 5)
        Me.pic_画像.Name = "pic_画像"
        Me.pic_画像.Size = New Size(430, 96)
        Me.pic_画像.SizeMode = PictureBoxSizeMode.Zoom
        Me.pic_画像.TabIndex = 105
        Me.pic_画像.TabStop = False
        '
        'pnl_WAIT
        '
        Me.pnl_WAIT.BackColor = Color.FromArgb(128, 255, 128)
        Me.pnl_WAIT.Controls.Add(Me.ProgressBar1)
        Me.pnl_WAIT.Controls.Add(Me.Label6)
        Me.pnl_WAIT.Location = New Point(320, 265)
        Me.pnl_WAIT.Name = "pnl_WAIT"
        Me.pnl_WAIT.Size = New Size(544, 176)
        Me.pnl_WAIT.TabIndex = 248
        Me.pnl_WAIT.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New Point(3, 123)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New Size(538, 30)
        Me.ProgressBar1.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.BorderStyle = BorderStyle.Fixed3D
        Me.Label6.Font = New Font("メイリオ", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = Color.Black
        Me.Label6.Location = New Point(106, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New Size(337, 59)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "データ読込中・・・"
        Me.Label6.TextAlign = ContentAlignment.MiddleCenter
        '
        'btn_その他
        '
        Me.btn_その他.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_その他.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_その他.ForeColor = Color.Blue
        Me.btn_その他.ImageAlign = ContentAlignment.TopCenter
        Me.btn_その他.Location = New Point(1107, 425)
        Me.btn_その他.Name = "btn_その他"
        Me.btn_その他.Size = New Size(76, 60)
        Me.btn_その他.TabIndex = 249
        Me.btn_その他.Text = "その他"
        Me.btn_その他.UseVisualStyleBackColor = True
        '
        'lbl_有給使用状況
        '
        Me.lbl_有給使用状況.AutoSize = True
        Me.lbl_有給使用状況.BackColor = Color.Transparent
        Me.lbl_有給使用状況.Location = New Point(701, 208)
        Me.lbl_有給使用状況.Name = "lbl_有給使用状況"
        Me.lbl_有給使用状況.Size = New Size(77, 12)
        Me.lbl_有給使用状況.TabIndex = 250
        Me.lbl_有給使用状況.Text = "有給使用状況"
        '
        'btn_有給個別入力
        '
        Me.btn_有給個別入力.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_有給個別入力.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_有給個別入力.ForeColor = Color.Blue
        Me.btn_有給個別入力.ImageAlign = ContentAlignment.TopCenter
        Me.btn_有給個別入力.Location = New Point(1107, 125)
        Me.btn_有給個別入力.Name = "btn_有給個別入力"
        Me.btn_有給個別入力.Size = New Size(76, 60)
        Me.btn_有給個別入力.TabIndex = 251
        Me.btn_有給個別入力.Text = "有給個別入力"
        Me.btn_有給個別入力.UseVisualStyleBackColor = True
        '
        'btn_有給入力
        '
        Me.btn_有給入力.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btn_有給入力.Font = New Font("メイリオ", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        Me.btn_有給入力.ForeColor = Color.Blue
        Me.btn_有給入力.ImageAlign = ContentAlignment.TopCenter
        Me.btn_有給入力.Location = New Point(1107, 185)
        Me.btn_有給入力.Name = "btn_有給入力"
        Me.btn_有給入力.Size = New Size(76, 60)
        Me.btn_有給入力.TabIndex = 252
        Me.btn_有給入力.Text = "有給一括入力"
        Me.btn_有給入力.UseVisualStyleBackColor = True
        '
        'frmYKU0000_MENU
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = Color.Azure
        Me.BackgroundImageLayout = ImageLayout.None
        Me.ClientSize = New Size(1184, 707)
        Me.Controls.Add(Me.btn_有給入力)
        Me.Controls.Add(Me.btn_有給個別入力)
        Me.Controls.Add(Me.lbl_有給使用状況)
        Me.Controls.Add(Me.btn_その他)
        Me.Controls.Add(Me.pnl_WAIT)
        Me.Controls.Add(Me.pic_画像)
        Me.Controls.Add(Me.web_cm1)
        Me.Controls.Add(Me.btn_会社選択)
        Me.Controls.Add(Me.lbl_選択中)
        Me.Controls.Add(Me.grp_DEBUG)
        Me.Controls.Add(Me.lbl_時点の情報です)
        Me.Controls.Add(Me.lbl_日付)
        Me.Controls.Add(Me.btn_分析)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.pnl_Bkup)
        Me.Controls.Add(Me.Container1)
        Me.Controls.Add(Me.lbl_会社名)
        Me.Controls.Add(Me.btn_終了)
        Me.Controls.Add(Me.btn_ヘルプ)
        Me.Controls.Add(Me.btn_従業員入力)
        Me.Controls.Add(Me.btn_有給管理設定)
        Me.Controls.Add(Me.btn_会社登録)
        Me.Controls.Add(Me.btn_印刷)
        Me.Controls.Add(Me.btn_導入時設定)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.spd_Info)
        Me.Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Me.Name = "frmYKU0000_MENU"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = CN_APPNAME
        Me.Container1.ResumeLayout(False)
        Me.pnl_Bkup.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.spd_Info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_Info_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GcContainer3.ResumeLayout(False)
        Me.GcContainer3.PerformLayout()
        Me.GcContainer2.ResumeLayout(False)
        Me.GcContainer1.ResumeLayout(False)
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_DEBUG.ResumeLayout(False)
        Me.grp_DEBUG.PerformLayout()
        CType(Me.pic_画像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_WAIT.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region
End Class
