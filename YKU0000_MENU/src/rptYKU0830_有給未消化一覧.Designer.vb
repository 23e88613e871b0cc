Partial Class rptYKU0830_有給未消化一覧
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'メモ:以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptYKU0830_有給未消化一覧))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txt_経過月 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_累計使用日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_有給残 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_入社年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_社員No = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_部門 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txt_未消化日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_指定月 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_月度 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txt_印刷日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txt_Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_MaxPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_条件 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        CType(Me.txt_経過月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_累計使用日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有給残, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_入社年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社員No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_部門, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_未消化日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_指定月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_月度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_条件, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txt_経過月, Me.txt_累計使用日数, Me.txt_有給残, Me.txt_入社年月日, Me.txt_氏名, Me.txt_社員No, Me.txt_部門, Me.Line20, Me.txt_未消化日数, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line9, Me.Line28, Me.Line11})
        Me.Detail.Height = 0.2141732!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txt_経過月
        '
        Me.txt_経過月.DataField = "経過月"
        Me.txt_経過月.Height = 0.2142858!
        Me.txt_経過月.Left = 6.456693!
        Me.txt_経過月.Name = "txt_経過月"
        Me.txt_経過月.OutputFormat = resources.GetString("txt_経過月.OutputFormat")
        Me.txt_経過月.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_経過月.Text = "99"
        Me.txt_経過月.Top = 0.0!
        Me.txt_経過月.Width = 0.9834639!
        '
        'txt_累計使用日数
        '
        Me.txt_累計使用日数.DataField = "累計使用日数"
        Me.txt_累計使用日数.Height = 0.2142858!
        Me.txt_累計使用日数.Left = 4.543307!
        Me.txt_累計使用日数.Name = "txt_累計使用日数"
        Me.txt_累計使用日数.OutputFormat = resources.GetString("txt_累計使用日数.OutputFormat")
        Me.txt_累計使用日数.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_累計使用日数.Text = "99"
        Me.txt_累計使用日数.Top = 0.0!
        Me.txt_累計使用日数.Width = 0.9299214!
        '
        'txt_有給残
        '
        Me.txt_有給残.DataField = "付与年月日"
        Me.txt_有給残.Height = 0.2142858!
        Me.txt_有給残.Left = 3.693701!
        Me.txt_有給残.Name = "txt_有給残"
        Me.txt_有給残.OutputFormat = resources.GetString("txt_有給残.OutputFormat")
        Me.txt_有給残.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_有給残.Text = "99"
        Me.txt_有給残.Top = 0.0!
        Me.txt_有給残.Width = 0.8496059!
        '
        'txt_入社年月日
        '
        Me.txt_入社年月日.DataField = "入社年月日"
        Me.txt_入社年月日.Height = 0.2142858!
        Me.txt_入社年月日.Left = 2.844095!
        Me.txt_入社年月日.Name = "txt_入社年月日"
        Me.txt_入社年月日.OutputFormat = resources.GetString("txt_入社年月日.OutputFormat")
        Me.txt_入社年月日.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_入社年月日.Text = "9999/99/99"
        Me.txt_入社年月日.Top = 0.0!
        Me.txt_入社年月日.Width = 0.8496059!
        '
        'txt_氏名
        '
        Me.txt_氏名.DataField = "氏名"
        Me.txt_氏名.Height = 0.2142858!
        Me.txt_氏名.Left = 1.610236!
        Me.txt_氏名.Name = "txt_氏名"
        Me.txt_氏名.OutputFormat = resources.GetString("txt_氏名.OutputFormat")
        Me.txt_氏名.ShrinkToFit = True
        Me.txt_氏名.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle; white-sp" & _
            "ace: nowrap; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_氏名.Text = "99"
        Me.txt_氏名.Top = 0.0!
        Me.txt_氏名.Width = 1.233858!
        '
        'txt_社員No
        '
        Me.txt_社員No.DataField = "社員No"
        Me.txt_社員No.Height = 0.2142858!
        Me.txt_社員No.Left = 0.896063!
        Me.txt_社員No.Name = "txt_社員No"
        Me.txt_社員No.OutputFormat = resources.GetString("txt_社員No.OutputFormat")
        Me.txt_社員No.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_社員No.Text = "99"
        Me.txt_社員No.Top = 0.0!
        Me.txt_社員No.Width = 0.7141736!
        '
        'txt_部門
        '
        Me.txt_部門.DataField = "部門名"
        Me.txt_部門.Height = 0.2142858!
        Me.txt_部門.Left = 0.1161417!
        Me.txt_部門.Name = "txt_部門"
        Me.txt_部門.OutputFormat = resources.GetString("txt_部門.OutputFormat")
        Me.txt_部門.ShrinkToFit = True
        Me.txt_部門.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_部門.Text = "99"
        Me.txt_部門.Top = 0.0!
        Me.txt_部門.Width = 0.7484251!
        '
        'Line20
        '
        Me.Line20.Height = 0.2142859!
        Me.Line20.Left = 0.1161419!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 0.0!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 0.1161419!
        Me.Line20.X2 = 0.1161419!
        Me.Line20.Y1 = 0.0!
        Me.Line20.Y2 = 0.2142859!
        '
        'txt_未消化日数
        '
        Me.txt_未消化日数.DataField = "未消化日数"
        Me.txt_未消化日数.Height = 0.2142858!
        Me.txt_未消化日数.Left = 5.473228!
        Me.txt_未消化日数.Name = "txt_未消化日数"
        Me.txt_未消化日数.OutputFormat = resources.GetString("txt_未消化日数.OutputFormat")
        Me.txt_未消化日数.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_未消化日数.Text = "99"
        Me.txt_未消化日数.Top = 0.0!
        Me.txt_未消化日数.Width = 0.983464!
        '
        'Line22
        '
        Me.Line22.Height = 0.2142859!
        Me.Line22.Left = 0.896063!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0.0!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 0.896063!
        Me.Line22.X2 = 0.896063!
        Me.Line22.Y1 = 0.0!
        Me.Line22.Y2 = 0.2142859!
        '
        'Line23
        '
        Me.Line23.Height = 0.2142859!
        Me.Line23.Left = 1.610236!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.0!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 1.610236!
        Me.Line23.X2 = 1.610236!
        Me.Line23.Y1 = 0.0!
        Me.Line23.Y2 = 0.2142859!
        '
        'Line24
        '
        Me.Line24.Height = 0.2142859!
        Me.Line24.Left = 2.844095!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.0!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 2.844095!
        Me.Line24.X2 = 2.844095!
        Me.Line24.Y1 = 0.0!
        Me.Line24.Y2 = 0.2142859!
        '
        'Line25
        '
        Me.Line25.Height = 0.2142859!
        Me.Line25.Left = 3.693701!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 0.0!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 3.693701!
        Me.Line25.X2 = 3.693701!
        Me.Line25.Y1 = 0.0!
        Me.Line25.Y2 = 0.2142859!
        '
        'Line26
        '
        Me.Line26.Height = 0.2142859!
        Me.Line26.Left = 4.543307!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 0.0!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 4.543307!
        Me.Line26.X2 = 4.543307!
        Me.Line26.Y1 = 0.0!
        Me.Line26.Y2 = 0.2142859!
        '
        'Line27
        '
        Me.Line27.Height = 0.2142859!
        Me.Line27.Left = 5.473228!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 0.0!
        Me.Line27.Width = 0.0!
        Me.Line27.X1 = 5.473228!
        Me.Line27.X2 = 5.473228!
        Me.Line27.Y1 = 0.0!
        Me.Line27.Y2 = 0.2142859!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.1161418!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.2141733!
        Me.Line9.Width = 7.324015!
        Me.Line9.X1 = 0.1161418!
        Me.Line9.X2 = 7.440157!
        Me.Line9.Y1 = 0.2141733!
        Me.Line9.Y2 = 0.2141733!
        '
        'Line28
        '
        Me.Line28.Height = 0.2142859!
        Me.Line28.Left = 6.456693!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 0.0!
        Me.Line28.Width = 0.0!
        Me.Line28.X1 = 6.456693!
        Me.Line28.X2 = 6.456693!
        Me.Line28.Y1 = 0.0!
        Me.Line28.Y2 = 0.2142859!
        '
        'Line11
        '
        Me.Line11.Height = 0.2142859!
        Me.Line11.Left = 7.440158!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 7.440158!
        Me.Line11.X2 = 7.440158!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 0.2142859!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.lbl_指定月, Me.lbl_月度, Me.Label, Me.txt_印刷日, Me.Label20, Me.Label8, Me.Label28, Me.txt_Page, Me.txt_MaxPage, Me.Label17, Me.Label16, Me.Label11, Me.Label12, Me.Label9, Me.Label2, Me.Label3, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line13, Me.Line1, Me.Label1, Me.lbl_条件, Me.Line10, Me.Line})
        Me.PageHeader.Height = 1.112456!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.456693!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label4.Text = "経過月"
        Me.Label4.Top = 0.9157481!
        Me.Label4.Width = 0.983464!
        '
        'lbl_指定月
        '
        Me.lbl_指定月.Height = 0.2397638!
        Me.lbl_指定月.HyperLink = Nothing
        Me.lbl_指定月.Left = 0.864567!
        Me.lbl_指定月.Name = "lbl_指定月"
        Me.lbl_指定月.Style = "color: Black; font-size: 14.25pt; text-align: left; vertical-align: bottom; ddo-" & _
            "char-set: 128"
        Me.lbl_指定月.Text = "9999年99月99日以前6ヶ月間の使用日数"
        Me.lbl_指定月.Top = 0.4165355!
        Me.lbl_指定月.Width = 3.896063!
        '
        'lbl_月度
        '
        Me.lbl_月度.Height = 0.2397638!
        Me.lbl_月度.HyperLink = Nothing
        Me.lbl_月度.Left = 0.1161417!
        Me.lbl_月度.Name = "lbl_月度"
        Me.lbl_月度.Style = "color: Black; font-size: 14.25pt; text-align: right; vertical-align: bottom; ddo-" & _
            "char-set: 128"
        Me.lbl_月度.Text = "指定月："
        Me.lbl_月度.Top = 0.4165355!
        Me.lbl_月度.Width = 0.7484252!
        '
        'Label
        '
        Me.Label.Height = 0.25!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 0.1043307!
        Me.Label.Name = "Label"
        Me.Label.Style = "color: Black; font-size: 16pt; font-weight: bold; ddo-char-set: 1"
        Me.Label.Text = "年次有給休暇5日未消化社員一覧表"
        Me.Label.Top = 0.0!
        Me.Label.Width = 3.927166!
        '
        'txt_印刷日
        '
        Me.txt_印刷日.Height = 0.1875!
        Me.txt_印刷日.Left = 6.340552!
        Me.txt_印刷日.Name = "txt_印刷日"
        Me.txt_印刷日.OutputFormat = resources.GetString("txt_印刷日.OutputFormat")
        Me.txt_印刷日.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle"
        Me.txt_印刷日.Text = "平成20年12月31日"
        Me.txt_印刷日.Top = 0.25!
        Me.txt_印刷日.Width = 1.142857!
        '
        'Label20
        '
        Me.Label20.Height = 0.1875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.697699!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "印刷日："
        Me.Label20.Top = 0.25!
        Me.Label20.Width = 0.6428566!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.296063!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "ページ："
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.5625!
        '
        'Label28
        '
        Me.Label28.Height = 0.2!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 7.108563!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = ""
        Me.Label28.Text = "/"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 0.125!
        '
        'txt_Page
        '
        Me.txt_Page.Height = 0.2!
        Me.txt_Page.Left = 6.858563!
        Me.txt_Page.Name = "txt_Page"
        Me.txt_Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txt_Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txt_Page.Text = "99"
        Me.txt_Page.Top = 0.0!
        Me.txt_Page.Width = 0.25!
        '
        'txt_MaxPage
        '
        Me.txt_MaxPage.Height = 0.2!
        Me.txt_MaxPage.Left = 7.233563!
        Me.txt_MaxPage.Name = "txt_MaxPage"
        Me.txt_MaxPage.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txt_MaxPage.Text = "99"
        Me.txt_MaxPage.Top = 0.0!
        Me.txt_MaxPage.Width = 0.25!
        '
        'Label17
        '
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1161417!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label17.Text = "部　門"
        Me.Label17.Top = 0.9161418!
        Me.Label17.Width = 0.7799215!
        '
        'Label16
        '
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.610236!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label16.Text = "氏名"
        Me.Label16.Top = 0.9169292!
        Me.Label16.Width = 1.233858!
        '
        'Label11
        '
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.844095!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label11.Text = "入社年月日"
        Me.Label11.Top = 0.9165355!
        Me.Label11.Width = 0.8496059!
        '
        'Label12
        '
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.693701!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label12.Text = "付与日"
        Me.Label12.Top = 0.9177166!
        Me.Label12.Width = 0.8496059!
        '
        'Label9
        '
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.896063!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label9.Text = "社員No"
        Me.Label9.Top = 0.9173229!
        Me.Label9.Width = 0.7142854!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.473228!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label2.Text = "5日未消化日数"
        Me.Label2.Top = 0.9161424!
        Me.Label2.Width = 0.983464!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.543307!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label3.Text = "累計使用日数"
        Me.Label3.Top = 0.9177166!
        Me.Label3.Width = 0.9299214!
        '
        'Line2
        '
        Me.Line2.Height = 0.187795!
        Me.Line2.Left = 0.116142!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.916536!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 0.116142!
        Me.Line2.X2 = 0.116142!
        Me.Line2.Y1 = 0.916536!
        Me.Line2.Y2 = 1.104331!
        '
        'Line3
        '
        Me.Line3.Height = 0.1877949!
        Me.Line3.Left = 7.440158!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.9157481!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 7.440158!
        Me.Line3.X2 = 7.440158!
        Me.Line3.Y1 = 0.9157481!
        Me.Line3.Y2 = 1.103543!
        '
        'Line4
        '
        Me.Line4.Height = 0.1877949!
        Me.Line4.Left = 0.896063!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.9169292!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 0.896063!
        Me.Line4.X2 = 0.896063!
        Me.Line4.Y1 = 0.9169292!
        Me.Line4.Y2 = 1.104724!
        '
        'Line5
        '
        Me.Line5.Height = 0.1877949!
        Me.Line5.Left = 1.610236!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.9169292!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 1.610236!
        Me.Line5.X2 = 1.610236!
        Me.Line5.Y1 = 0.9169292!
        Me.Line5.Y2 = 1.104724!
        '
        'Line6
        '
        Me.Line6.Height = 0.1877949!
        Me.Line6.Left = 2.844095!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.9157481!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 2.844095!
        Me.Line6.X2 = 2.844095!
        Me.Line6.Y1 = 0.9157481!
        Me.Line6.Y2 = 1.103543!
        '
        'Line7
        '
        Me.Line7.Height = 0.1877952!
        Me.Line7.Left = 3.693701!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.9173229!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 3.693701!
        Me.Line7.X2 = 3.693701!
        Me.Line7.Y1 = 0.9173229!
        Me.Line7.Y2 = 1.105118!
        '
        'Line8
        '
        Me.Line8.Height = 0.1877954!
        Me.Line8.Left = 4.543307!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.9177166!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 4.543307!
        Me.Line8.X2 = 4.543307!
        Me.Line8.Y1 = 0.9177166!
        Me.Line8.Y2 = 1.105512!
        '
        'Line13
        '
        Me.Line13.Height = 0.187795!
        Me.Line13.Left = 5.473228!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.916536!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 5.473228!
        Me.Line13.X2 = 5.473228!
        Me.Line13.Y1 = 0.916536!
        Me.Line13.Y2 = 1.104331!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.1161418!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.103937!
        Me.Line1.Width = 7.324015!
        Me.Line1.X1 = 0.1161418!
        Me.Line1.X2 = 7.440157!
        Me.Line1.Y1 = 1.103937!
        Me.Line1.Y2 = 1.103937!
        '
        'Label1
        '
        Me.Label1.Height = 0.2397638!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.1161417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 14.25pt; text-align: right; vertical-align: bottom; ddo-" & _
            "char-set: 128"
        Me.Label1.Text = "条　件："
        Me.Label1.Top = 0.6562992!
        Me.Label1.Width = 0.7484252!
        '
        'lbl_条件
        '
        Me.lbl_条件.Height = 0.2397638!
        Me.lbl_条件.HyperLink = Nothing
        Me.lbl_条件.Left = 0.864567!
        Me.lbl_条件.Name = "lbl_条件"
        Me.lbl_条件.Style = "color: Black; font-size: 14.25pt; text-align: left; vertical-align: bottom; ddo-" & _
            "char-set: 128"
        Me.lbl_条件.Text = "付与後、前6ヶ月以上経過で5日未消化の社員を抽出しています"
        Me.lbl_条件.Top = 0.6562992!
        Me.lbl_条件.Width = 6.618898!
        '
        'Line10
        '
        Me.Line10.Height = 0.1877949!
        Me.Line10.Left = 6.456693!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.9157481!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 6.456693!
        Me.Line10.X2 = 6.456693!
        Me.Line10.Y1 = 0.9157481!
        Me.Line10.Y2 = 1.103543!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.1161422!
        Me.Line.LineWeight = 1.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.916536!
        Me.Line.Width = 7.324016!
        Me.Line.X1 = 0.1161422!
        Me.Line.X2 = 7.440158!
        Me.Line.Y1 = 0.916536!
        Me.Line.Y2 = 0.916536!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptYKU0830_有給未消化一覧
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.504397!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.txt_経過月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_累計使用日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_有給残, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_入社年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社員No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_部門, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_未消化日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_指定月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_月度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_条件, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail = Nothing
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lbl_指定月 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_月度 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents txt_印刷日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txt_累計使用日数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_有給残 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_入社年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_社員No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_部門 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txt_未消化日数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_条件 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_経過月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txt_MaxPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
