Partial Public Class rptYKU0811_有給管理簿_個人
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Detail prints one month row. Its height of 0.3149606 is also the height of every day cell
    ''' and the Y of the bottom border Line2, so change all of them together.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' OutputFormat strings are read from the resource file under the key "&lt;control
    ''' name&gt;.OutputFormat". Renaming any control means renaming its resource key to match.
    ''' </summary>
    Private WithEvents txt_月名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These four controls bind DATA6, DATA5, DATA4 and DATA3, and the box declared after them
    ''' binds DATA2. What prints in each cell comes from DataField and Left, not from the control
    ''' name.
    ''' </summary>
    Private WithEvents txt_出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_口座番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_口座種別名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_支店名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_銀行名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Day cells follow Left = 1.22126 + (n - 1) × 0.2795276 for DATAn, each 0.2795276 wide. For
    ''' example, DATA7 sits at 1.22126 + 6 × 0.2795276 ≈ 2.898426, and DATA31 sits at ≈ 9.607089,
    ''' ending at 9.886616 where Line97 closes the row.
    ''' </summary>
    Private WithEvents txt_1日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox7 through TextBox31 bind DATA7 to DATA31 in shuffled order. To find a day's cell,
    ''' match on DataField, not on the declaration order.
    ''' </summary>
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Vertical lines in the detail row sit at the same X as the left edge of each day cell. Line65
    ''' is the left border at 0.07126, and Line97 is the right border at 9.886615.
    ''' </summary>
    Private WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line66 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line67 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line68 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line69 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line70 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line71 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line72 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line73 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line74 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line75 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line76 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line77 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line78 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line79 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line82 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line83 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line84 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line85 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line86 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line87 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line88 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line89 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line90 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line91 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line92 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line93 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line94 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line95 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line96 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line97 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The last header row (日名 labels) starts at 1.456693 and is 0.2082678 tall, so it ends at
    ''' about 1.66496 where Line98 is drawn. That is just inside this section's height of 1.672047.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Binds 付与基準日. It shares Left and Width with its caption Label16 above it.
    ''' </summary>
    Private WithEvents txt_付与基準日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_年度 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' This box has no DataField, so the data source never fills it. Its design-time text stays on
    ''' the page unless a value is assigned to Text.
    ''' </summary>
    Private WithEvents txt_印刷日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The "ページ：", "/", current-page and total-page controls are all hidden. Showing page numbers
    ''' means setting Visible on all four.
    ''' </summary>
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' SummaryRunning.All with PageCount makes this a running count, giving the current page
    ''' number.
    ''' </summary>
    Private WithEvents txt_Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' PageCount without a running setting gives the total number of pages.
    ''' </summary>
    Private WithEvents txt_MaxPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_年度開始 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_年度終了 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' 部門名 and 氏名 use ShrinkToFit with no wrapping. Long text is drawn smaller on one line instead
    ''' of breaking into a second line.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The twelve 消化状況 boxes step about 0.2965 apart from 4.946064 and line up with the 月名1 to 月名12
    ''' boxes above them. For example, 消化状況3 sits at 4.946064 + 2 × 0.296456 ≈ 5.538977.
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' One of two 残時間数 columns, the one under 今年度残日数 at the right edge. Its value box is
    ''' txt_残時間数_後.
    ''' </summary>
    Private WithEvents lbl_残時間数_後 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line33 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line34 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line35 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line38 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line39 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line40 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line41 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line42 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line43 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line44 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line45 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line52 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line53 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line54 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line55 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line56 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line57 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line58 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line59 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line60 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line61 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line62 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line63 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line98 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' The 消化状況 boxes shrink their text to fit the cell. The sum and remaining-day boxes that
    ''' follow do not shrink, so long values there can be cut off.
    ''' </summary>
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line99 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line100 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line101 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' PageFooter has zero height, so nothing prints at the foot of a page. The right end of the
    ''' header table is at 10.38661, just inside PrintWidth 10.42322; a wider table would run past
    ''' PrintWidth.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptYKU0811_有給管理簿_個人))
        Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        txt_月名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_口座番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_口座種別名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_支店名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_銀行名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_1日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line66 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line67 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line68 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line69 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line70 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line71 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line72 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line73 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line74 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line75 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line76 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line77 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line78 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line79 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line82 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line83 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line84 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line85 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line86 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line87 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line88 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line89 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line90 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line91 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line92 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line93 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line94 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line95 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line96 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line97 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        TextBox92 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox88 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox90 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox80 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox84 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox79 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox85 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox83 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox78 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox82 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox77 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox81 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox76 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox64 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox69 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox74 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox65 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox70 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox75 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox68 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox73 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox67 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox66 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox72 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox71 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox63 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_付与基準日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        txt_年度 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        txt_印刷日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        txt_Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_MaxPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        txt_年度開始 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        txt_年度終了 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lbl_残時間数_後 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line45 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line52 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line53 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line61 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line62 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line63 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line64 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line98 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        txt_残時間数_後 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line99 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line101 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        lbl_残時間数_前 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        txt_残時間数_前 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line102 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox54 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox57 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox58 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox59 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        TextBox60 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox61 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        TextBox62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(txt_月名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_出勤時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_口座番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_口座種別名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_支店名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_銀行名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_1日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_付与基準日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_年度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_印刷日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_MaxPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_年度開始, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_年度終了, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lbl_残時間数_後, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_残時間数_後, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lbl_残時間数_前, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txt_残時間数_前, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {txt_月名, txt_出勤時間, txt_口座番号, txt_口座種別名, txt_支店名, txt_銀行名, txt_1日, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, Line2, Line65, Line66, Line67, Line68, Line69, Line70, Line71, Line72, Line73, Line74, Line75, Line76, Line77, Line78, Line79, Line80, Line81, Line82, Line83, Line84, Line85, Line86, Line87, Line88, Line89, Line90, Line91, Line92, Line93, Line94, Line95, Line96, Line97})
        Detail.Height = 0.3149606!
        Detail.Name = "Detail"
        '
        'txt_月名
        '
        txt_月名.DataField = "月名"
        txt_月名.Height = 0.3149606!
        txt_月名.Left = 0.07125998!
        txt_月名.Name = "txt_月名"
        txt_月名.OutputFormat = resources.GetString("txt_月名.OutputFormat")
        txt_月名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_月名.Text = "99"
        txt_月名.Top = 0!
        txt_月名.Width = 1.15!
        '
        'txt_出勤時間
        '
        txt_出勤時間.DataField = "DATA6"
        txt_出勤時間.Height = 0.3149606!
        txt_出勤時間.Left = 2.618898!
        txt_出勤時間.Name = "txt_出勤時間"
        txt_出勤時間.OutputFormat = resources.GetString("txt_出勤時間.OutputFormat")
        txt_出勤時間.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_出勤時間.Text = "99"
        txt_出勤時間.Top = 0!
        txt_出勤時間.Width = 0.2795275!
        '
        'txt_口座番号
        '
        txt_口座番号.DataField = "DATA5"
        txt_口座番号.Height = 0.3149606!
        txt_口座番号.Left = 2.33937!
        txt_口座番号.Name = "txt_口座番号"
        txt_口座番号.OutputFormat = resources.GetString("txt_口座番号.OutputFormat")
        txt_口座番号.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_口座番号.Text = "99"
        txt_口座番号.Top = 0!
        txt_口座番号.Width = 0.2795275!
        '
        'txt_口座種別名
        '
        txt_口座種別名.DataField = "DATA4"
        txt_口座種別名.Height = 0.3149606!
        txt_口座種別名.Left = 2.059843!
        txt_口座種別名.Name = "txt_口座種別名"
        txt_口座種別名.OutputFormat = resources.GetString("txt_口座種別名.OutputFormat")
        txt_口座種別名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_口座種別名.Text = "99"
        txt_口座種別名.Top = 0!
        txt_口座種別名.Width = 0.2795275!
        '
        'txt_支店名
        '
        txt_支店名.DataField = "DATA3"
        txt_支店名.Height = 0.3149606!
        txt_支店名.Left = 1.780315!
        txt_支店名.Name = "txt_支店名"
        txt_支店名.OutputFormat = resources.GetString("txt_支店名.OutputFormat")
        txt_支店名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_支店名.Text = "99"
        txt_支店名.Top = 0!
        txt_支店名.Width = 0.2795275!
        '
        'txt_銀行名
        '
        txt_銀行名.DataField = "DATA2"
        txt_銀行名.Height = 0.3149606!
        txt_銀行名.Left = 1.500787!
        txt_銀行名.Name = "txt_銀行名"
        txt_銀行名.OutputFormat = resources.GetString("txt_銀行名.OutputFormat")
        txt_銀行名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_銀行名.Text = "99"
        txt_銀行名.Top = 0!
        txt_銀行名.Width = 0.2795275!
        '
        'txt_1日
        '
        txt_1日.DataField = "DATA1"
        txt_1日.Height = 0.3149606!
        txt_1日.Left = 1.22126!
        txt_1日.Name = "txt_1日"
        txt_1日.OutputFormat = resources.GetString("txt_1日.OutputFormat")
        txt_1日.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_1日.Text = "99"
        txt_1日.Top = 0!
        txt_1日.Width = 0.2795275!
        '
        'TextBox7
        '
        TextBox7.DataField = "DATA12"
        TextBox7.Height = 0.3149606!
        TextBox7.Left = 4.296064!
        TextBox7.Name = "TextBox7"
        TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        TextBox7.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox7.Text = "99"
        TextBox7.Top = 0!
        TextBox7.Width = 0.2795276!
        '
        'TextBox8
        '
        TextBox8.DataField = "DATA11"
        TextBox8.Height = 0.3149606!
        TextBox8.Left = 4.016536!
        TextBox8.Name = "TextBox8"
        TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        TextBox8.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox8.Text = "99"
        TextBox8.Top = 0!
        TextBox8.Width = 0.2795276!
        '
        'TextBox9
        '
        TextBox9.DataField = "DATA10"
        TextBox9.Height = 0.3149606!
        TextBox9.Left = 3.737009!
        TextBox9.Name = "TextBox9"
        TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        TextBox9.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox9.Text = "99"
        TextBox9.Top = 0!
        TextBox9.Width = 0.2795276!
        '
        'TextBox10
        '
        TextBox10.DataField = "DATA9"
        TextBox10.Height = 0.3149606!
        TextBox10.Left = 3.457481!
        TextBox10.Name = "TextBox10"
        TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        TextBox10.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox10.Text = "99"
        TextBox10.Top = 0!
        TextBox10.Width = 0.2795276!
        '
        'TextBox11
        '
        TextBox11.DataField = "DATA8"
        TextBox11.Height = 0.3149606!
        TextBox11.Left = 3.177953!
        TextBox11.Name = "TextBox11"
        TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        TextBox11.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox11.Text = "99"
        TextBox11.Top = 0!
        TextBox11.Width = 0.2795276!
        '
        'TextBox12
        '
        TextBox12.DataField = "DATA7"
        TextBox12.Height = 0.3149606!
        TextBox12.Left = 2.898426!
        TextBox12.Name = "TextBox12"
        TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        TextBox12.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox12.Text = "99"
        TextBox12.Top = 0!
        TextBox12.Width = 0.2795276!
        '
        'TextBox13
        '
        TextBox13.DataField = "DATA18"
        TextBox13.Height = 0.3149606!
        TextBox13.Left = 5.97323!
        TextBox13.Name = "TextBox13"
        TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        TextBox13.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox13.Text = "99"
        TextBox13.Top = 0!
        TextBox13.Width = 0.2795276!
        '
        'TextBox14
        '
        TextBox14.DataField = "DATA17"
        TextBox14.Height = 0.3149606!
        TextBox14.Left = 5.693702!
        TextBox14.Name = "TextBox14"
        TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        TextBox14.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox14.Text = "99"
        TextBox14.Top = 0!
        TextBox14.Width = 0.2795276!
        '
        'TextBox15
        '
        TextBox15.DataField = "DATA16"
        TextBox15.Height = 0.3149606!
        TextBox15.Left = 5.414175!
        TextBox15.Name = "TextBox15"
        TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        TextBox15.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox15.Text = "99"
        TextBox15.Top = 0!
        TextBox15.Width = 0.2795276!
        '
        'TextBox16
        '
        TextBox16.DataField = "DATA15"
        TextBox16.Height = 0.3149606!
        TextBox16.Left = 5.134647!
        TextBox16.Name = "TextBox16"
        TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        TextBox16.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox16.Text = "99"
        TextBox16.Top = 0!
        TextBox16.Width = 0.2795276!
        '
        'TextBox17
        '
        TextBox17.DataField = "DATA14"
        TextBox17.Height = 0.3149606!
        TextBox17.Left = 4.855119!
        TextBox17.Name = "TextBox17"
        TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        TextBox17.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox17.Text = "99"
        TextBox17.Top = 0!
        TextBox17.Width = 0.2795276!
        '
        'TextBox18
        '
        TextBox18.DataField = "DATA13"
        TextBox18.Height = 0.3149606!
        TextBox18.Left = 4.575592!
        TextBox18.Name = "TextBox18"
        TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        TextBox18.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox18.Text = "99"
        TextBox18.Top = 0!
        TextBox18.Width = 0.2795276!
        '
        'TextBox19
        '
        TextBox19.DataField = "DATA24"
        TextBox19.Height = 0.3149606!
        TextBox19.Left = 7.650396!
        TextBox19.Name = "TextBox19"
        TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        TextBox19.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox19.Text = "99"
        TextBox19.Top = 0!
        TextBox19.Width = 0.2795276!
        '
        'TextBox20
        '
        TextBox20.DataField = "DATA23"
        TextBox20.Height = 0.3149606!
        TextBox20.Left = 7.370868!
        TextBox20.Name = "TextBox20"
        TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        TextBox20.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox20.Text = "99"
        TextBox20.Top = 0!
        TextBox20.Width = 0.2795276!
        '
        'TextBox21
        '
        TextBox21.DataField = "DATA22"
        TextBox21.Height = 0.3149606!
        TextBox21.Left = 7.091341!
        TextBox21.Name = "TextBox21"
        TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        TextBox21.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox21.Text = "99"
        TextBox21.Top = 0!
        TextBox21.Width = 0.2795276!
        '
        'TextBox22
        '
        TextBox22.DataField = "DATA21"
        TextBox22.Height = 0.3149606!
        TextBox22.Left = 6.811813!
        TextBox22.Name = "TextBox22"
        TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        TextBox22.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox22.Text = "99"
        TextBox22.Top = 0!
        TextBox22.Width = 0.2795276!
        '
        'TextBox23
        '
        TextBox23.DataField = "DATA20"
        TextBox23.Height = 0.3149606!
        TextBox23.Left = 6.532285!
        TextBox23.Name = "TextBox23"
        TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        TextBox23.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox23.Text = "99"
        TextBox23.Top = 0!
        TextBox23.Width = 0.2795276!
        '
        'TextBox24
        '
        TextBox24.DataField = "DATA19"
        TextBox24.Height = 0.3149606!
        TextBox24.Left = 6.252758!
        TextBox24.Name = "TextBox24"
        TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        TextBox24.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox24.Text = "99"
        TextBox24.Top = 0!
        TextBox24.Width = 0.2795276!
        '
        'TextBox25
        '
        TextBox25.DataField = "DATA25"
        TextBox25.Height = 0.3149606!
        TextBox25.Left = 7.929924!
        TextBox25.Name = "TextBox25"
        TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        TextBox25.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox25.Text = "99"
        TextBox25.Top = 0!
        TextBox25.Width = 0.2795276!
        '
        'TextBox26
        '
        TextBox26.DataField = "DATA31"
        TextBox26.Height = 0.3149606!
        TextBox26.Left = 9.607089!
        TextBox26.Name = "TextBox26"
        TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        TextBox26.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox26.Text = "99"
        TextBox26.Top = 0!
        TextBox26.Width = 0.2795276!
        '
        'TextBox27
        '
        TextBox27.DataField = "DATA30"
        TextBox27.Height = 0.3149606!
        TextBox27.Left = 9.327561!
        TextBox27.Name = "TextBox27"
        TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        TextBox27.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox27.Text = "99"
        TextBox27.Top = 0!
        TextBox27.Width = 0.2795276!
        '
        'TextBox28
        '
        TextBox28.DataField = "DATA29"
        TextBox28.Height = 0.3149606!
        TextBox28.Left = 9.048034!
        TextBox28.Name = "TextBox28"
        TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        TextBox28.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox28.Text = "99"
        TextBox28.Top = 0!
        TextBox28.Width = 0.2795276!
        '
        'TextBox29
        '
        TextBox29.DataField = "DATA28"
        TextBox29.Height = 0.3149606!
        TextBox29.Left = 8.768506!
        TextBox29.Name = "TextBox29"
        TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        TextBox29.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox29.Text = "99"
        TextBox29.Top = 0!
        TextBox29.Width = 0.2795276!
        '
        'TextBox30
        '
        TextBox30.DataField = "DATA27"
        TextBox30.Height = 0.3149606!
        TextBox30.Left = 8.488978!
        TextBox30.Name = "TextBox30"
        TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        TextBox30.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox30.Text = "99"
        TextBox30.Top = 0!
        TextBox30.Width = 0.2795276!
        '
        'TextBox31
        '
        TextBox31.DataField = "DATA26"
        TextBox31.Height = 0.3149606!
        TextBox31.Left = 8.209451!
        TextBox31.Name = "TextBox31"
        TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        TextBox31.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox31.Text = "99"
        TextBox31.Top = 0!
        TextBox31.Width = 0.2795276!
        '
        'Line2
        '
        Line2.Height = 0!
        Line2.Left = 0.07125986!
        Line2.LineWeight = 1.0!
        Line2.Name = "Line2"
        Line2.Top = 0.3149606!
        Line2.Width = 9.821267!
        Line2.X1 = 0.07125986!
        Line2.X2 = 9.892527!
        Line2.Y1 = 0.3149606!
        Line2.Y2 = 0.3149606!
        '
        'Line65
        '
        Line65.Height = 0.3149606!
        Line65.Left = 0.07125998!
        Line65.LineWeight = 1.0!
        Line65.Name = "Line65"
        Line65.Top = 0!
        Line65.Width = 0!
        Line65.X1 = 0.07125998!
        Line65.X2 = 0.07125998!
        Line65.Y1 = 0!
        Line65.Y2 = 0.3149606!
        '
        'Line66
        '
        Line66.Height = 0.3149606!
        Line66.Left = 1.22126!
        Line66.LineWeight = 1.0!
        Line66.Name = "Line66"
        Line66.Top = 0!
        Line66.Width = 0!
        Line66.X1 = 1.22126!
        Line66.X2 = 1.22126!
        Line66.Y1 = 0!
        Line66.Y2 = 0.3149606!
        '
        'Line67
        '
        Line67.Height = 0.3149606!
        Line67.Left = 5.134646!
        Line67.LineWeight = 1.0!
        Line67.Name = "Line67"
        Line67.Top = 0!
        Line67.Width = 0!
        Line67.X1 = 5.134646!
        Line67.X2 = 5.134646!
        Line67.Y1 = 0!
        Line67.Y2 = 0.3149606!
        '
        'Line68
        '
        Line68.Height = 0.3149606!
        Line68.Left = 5.414174!
        Line68.LineWeight = 1.0!
        Line68.Name = "Line68"
        Line68.Top = 0!
        Line68.Width = 0!
        Line68.X1 = 5.414174!
        Line68.X2 = 5.414174!
        Line68.Y1 = 0!
        Line68.Y2 = 0.3149606!
        '
        'Line69
        '
        Line69.Height = 0.3149606!
        Line69.Left = 4.016536!
        Line69.LineWeight = 1.0!
        Line69.Name = "Line69"
        Line69.Top = 0.006299257!
        Line69.Width = 0!
        Line69.X1 = 4.016536!
        Line69.X2 = 4.016536!
        Line69.Y1 = 0.006299257!
        Line69.Y2 = 0.3212599!
        '
        'Line70
        '
        Line70.Height = 0.3149606!
        Line70.Left = 1.500787!
        Line70.LineWeight = 1.0!
        Line70.Name = "Line70"
        Line70.Top = 0!
        Line70.Width = 0!
        Line70.X1 = 1.500787!
        Line70.X2 = 1.500787!
        Line70.Y1 = 0!
        Line70.Y2 = 0.3149606!
        '
        'Line71
        '
        Line71.Height = 0.3149606!
        Line71.Left = 1.780315!
        Line71.LineWeight = 1.0!
        Line71.Name = "Line71"
        Line71.Top = 0!
        Line71.Width = 0!
        Line71.X1 = 1.780315!
        Line71.X2 = 1.780315!
        Line71.Y1 = 0!
        Line71.Y2 = 0.3149606!
        '
        'Line72
        '
        Line72.Height = 0.3149606!
        Line72.Left = 2.059843!
        Line72.LineWeight = 1.0!
        Line72.Name = "Line72"
        Line72.Top = 0!
        Line72.Width = 0!
        Line72.X1 = 2.059843!
        Line72.X2 = 2.059843!
        Line72.Y1 = 0!
        Line72.Y2 = 0.3149606!
        '
        'Line73
        '
        Line73.Height = 0.3149606!
        Line73.Left = 2.33937!
        Line73.LineWeight = 1.0!
        Line73.Name = "Line73"
        Line73.Top = 0!
        Line73.Width = 0!
        Line73.X1 = 2.33937!
        Line73.X2 = 2.33937!
        Line73.Y1 = 0!
        Line73.Y2 = 0.3149606!
        '
        'Line74
        '
        Line74.Height = 0.3149606!
        Line74.Left = 2.618898!
        Line74.LineWeight = 1.0!
        Line74.Name = "Line74"
        Line74.Top = 0!
        Line74.Width = 0!
        Line74.X1 = 2.618898!
        Line74.X2 = 2.618898!
        Line74.Y1 = 0!
        Line74.Y2 = 0.3149606!
        '
        'Line75
        '
        Line75.Height = 0.3149606!
        Line75.Left = 2.898425!
        Line75.LineWeight = 1.0!
        Line75.Name = "Line75"
        Line75.Top = 0.006299257!
        Line75.Width = 0!
        Line75.X1 = 2.898425!
        Line75.X2 = 2.898425!
        Line75.Y1 = 0.006299257!
        Line75.Y2 = 0.3212599!
        '
        'Line76
        '
        Line76.Height = 0.3149606!
        Line76.Left = 3.177953!
        Line76.LineWeight = 1.0!
        Line76.Name = "Line76"
        Line76.Top = 0!
        Line76.Width = 0!
        Line76.X1 = 3.177953!
        Line76.X2 = 3.177953!
        Line76.Y1 = 0!
        Line76.Y2 = 0.3149606!
        '
        'Line77
        '
        Line77.Height = 0.3149606!
        Line77.Left = 3.457481!
        Line77.LineWeight = 1.0!
        Line77.Name = "Line77"
        Line77.Top = 0!
        Line77.Width = 0!
        Line77.X1 = 3.457481!
        Line77.X2 = 3.457481!
        Line77.Y1 = 0!
        Line77.Y2 = 0.3149606!
        '
        'Line78
        '
        Line78.Height = 0.3149606!
        Line78.Left = 3.737008!
        Line78.LineWeight = 1.0!
        Line78.Name = "Line78"
        Line78.Top = 0!
        Line78.Width = 0!
        Line78.X1 = 3.737008!
        Line78.X2 = 3.737008!
        Line78.Y1 = 0!
        Line78.Y2 = 0.3149606!
        '
        'Line79
        '
        Line79.Height = 0.3149606!
        Line79.Left = 4.296063!
        Line79.LineWeight = 1.0!
        Line79.Name = "Line79"
        Line79.Top = 0!
        Line79.Width = 0!
        Line79.X1 = 4.296063!
        Line79.X2 = 4.296063!
        Line79.Y1 = 0!
        Line79.Y2 = 0.3149606!
        '
        'Line80
        '
        Line80.Height = 0.3149606!
        Line80.Left = 4.575591!
        Line80.LineWeight = 1.0!
        Line80.Name = "Line80"
        Line80.Top = 0!
        Line80.Width = 0!
        Line80.X1 = 4.575591!
        Line80.X2 = 4.575591!
        Line80.Y1 = 0!
        Line80.Y2 = 0.3149606!
        '
        'Line81
        '
        Line81.Height = 0.3149606!
        Line81.Left = 5.693701!
        Line81.LineWeight = 1.0!
        Line81.Name = "Line81"
        Line81.Top = 0!
        Line81.Width = 0!
        Line81.X1 = 5.693701!
        Line81.X2 = 5.693701!
        Line81.Y1 = 0!
        Line81.Y2 = 0.3149606!
        '
        'Line82
        '
        Line82.Height = 0.3149606!
        Line82.Left = 4.855118!
        Line82.LineWeight = 1.0!
        Line82.Name = "Line82"
        Line82.Top = 0!
        Line82.Width = 0!
        Line82.X1 = 4.855118!
        Line82.X2 = 4.855118!
        Line82.Y1 = 0!
        Line82.Y2 = 0.3149606!
        '
        'Line83
        '
        Line83.Height = 0.3149606!
        Line83.Left = 5.973229!
        Line83.LineWeight = 1.0!
        Line83.Name = "Line83"
        Line83.Top = 0!
        Line83.Width = 0!
        Line83.X1 = 5.973229!
        Line83.X2 = 5.973229!
        Line83.Y1 = 0!
        Line83.Y2 = 0.3149606!
        '
        'Line84
        '
        Line84.Height = 0.3149606!
        Line84.Left = 6.252756!
        Line84.LineWeight = 1.0!
        Line84.Name = "Line84"
        Line84.Top = 0!
        Line84.Width = 0!
        Line84.X1 = 6.252756!
        Line84.X2 = 6.252756!
        Line84.Y1 = 0!
        Line84.Y2 = 0.3149606!
        '
        'Line85
        '
        Line85.Height = 0.3149606!
        Line85.Left = 6.532284!
        Line85.LineWeight = 1.0!
        Line85.Name = "Line85"
        Line85.Top = 0!
        Line85.Width = 0!
        Line85.X1 = 6.532284!
        Line85.X2 = 6.532284!
        Line85.Y1 = 0!
        Line85.Y2 = 0.3149606!
        '
        'Line86
        '
        Line86.Height = 0.3149606!
        Line86.Left = 6.811811!
        Line86.LineWeight = 1.0!
        Line86.Name = "Line86"
        Line86.Top = 0!
        Line86.Width = 0!
        Line86.X1 = 6.811811!
        Line86.X2 = 6.811811!
        Line86.Y1 = 0!
        Line86.Y2 = 0.3149606!
        '
        'Line87
        '
        Line87.Height = 0.3149606!
        Line87.Left = 7.091339!
        Line87.LineWeight = 1.0!
        Line87.Name = "Line87"
        Line87.Top = 0!
        Line87.Width = 0!
        Line87.X1 = 7.091339!
        Line87.X2 = 7.091339!
        Line87.Y1 = 0!
        Line87.Y2 = 0.3149606!
        '
        'Line88
        '
        Line88.Height = 0.3149606!
        Line88.Left = 7.370867!
        Line88.LineWeight = 1.0!
        Line88.Name = "Line88"
        Line88.Top = 0!
        Line88.Width = 0!
        Line88.X1 = 7.370867!
        Line88.X2 = 7.370867!
        Line88.Y1 = 0!
        Line88.Y2 = 0.3149606!
        '
        'Line89
        '
        Line89.Height = 0.3149606!
        Line89.Left = 7.650394!
        Line89.LineWeight = 1.0!
        Line89.Name = "Line89"
        Line89.Top = 0!
        Line89.Width = 0!
        Line89.X1 = 7.650394!
        Line89.X2 = 7.650394!
        Line89.Y1 = 0!
        Line89.Y2 = 0.3149606!
        '
        'Line90
        '
        Line90.Height = 0.3149606!
        Line90.Left = 7.929922!
        Line90.LineWeight = 1.0!
        Line90.Name = "Line90"
        Line90.Top = 0!
        Line90.Width = 0!
        Line90.X1 = 7.929922!
        Line90.X2 = 7.929922!
        Line90.Y1 = 0!
        Line90.Y2 = 0.3149606!
        '
        'Line91
        '
        Line91.Height = 0.3149606!
        Line91.Left = 8.20945!
        Line91.LineWeight = 1.0!
        Line91.Name = "Line91"
        Line91.Top = 0!
        Line91.Width = 0!
        Line91.X1 = 8.20945!
        Line91.X2 = 8.20945!
        Line91.Y1 = 0!
        Line91.Y2 = 0.3149606!
        '
        'Line92
        '
        Line92.Height = 0.3149606!
        Line92.Left = 8.488977!
        Line92.LineWeight = 1.0!
        Line92.Name = "Line92"
        Line92.Top = 0!
        Line92.Width = 0!
        Line92.X1 = 8.488977!
        Line92.X2 = 8.488977!
        Line92.Y1 = 0!
        Line92.Y2 = 0.3149606!
        '
        'Line93
        '
        Line93.Height = 0.3149606!
        Line93.Left = 8.768504!
        Line93.LineWeight = 1.0!
        Line93.Name = "Line93"
        Line93.Top = 0.006299257!
        Line93.Width = 0!
        Line93.X1 = 8.768504!
        Line93.X2 = 8.768504!
        Line93.Y1 = 0.006299257!
        Line93.Y2 = 0.3212599!
        '
        'Line94
        '
        Line94.Height = 0.3149606!
        Line94.Left = 9.048032!
        Line94.LineWeight = 1.0!
        Line94.Name = "Line94"
        Line94.Top = 0!
        Line94.Width = 0!
        Line94.X1 = 9.048032!
        Line94.X2 = 9.048032!
        Line94.Y1 = 0!
        Line94.Y2 = 0.3149606!
        '
        'Line95
        '
        Line95.Height = 0.3149606!
        Line95.Left = 9.327559!
        Line95.LineWeight = 1.0!
        Line95.Name = "Line95"
        Line95.Top = 0!
        Line95.Width = 0!
        Line95.X1 = 9.327559!
        Line95.X2 = 9.327559!
        Line95.Y1 = 0!
        Line95.Y2 = 0.3149606!
        '
        'Line96
        '
        Line96.Height = 0.3149606!
        Line96.Left = 9.607087!
        Line96.LineWeight = 1.0!
        Line96.Name = "Line96"
        Line96.Top = 0!
        Line96.Width = 0!
        Line96.X1 = 9.607087!
        Line96.X2 = 9.607087!
        Line96.Y1 = 0!
        Line96.Y2 = 0.3149606!
        '
        'Line97
        '
        Line97.Height = 0.3149606!
        Line97.Left = 9.886615!
        Line97.LineWeight = 1.0!
        Line97.Name = "Line97"
        Line97.Top = 0!
        Line97.Width = 0!
        Line97.X1 = 9.886615!
        Line97.X2 = 9.886615!
        Line97.Y1 = 0!
        Line97.Y2 = 0.3149606!
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {TextBox92, TextBox93, TextBox87, TextBox91, TextBox89, TextBox88, TextBox90, TextBox86, TextBox80, TextBox84, TextBox79, TextBox85, TextBox83, TextBox78, TextBox82, TextBox77, TextBox81, TextBox76, TextBox64, TextBox69, TextBox74, TextBox65, TextBox70, TextBox75, TextBox68, TextBox73, TextBox67, TextBox66, TextBox72, TextBox71, TextBox63, txt_付与基準日, Label16, Label14, Label4, Label, Label17, Label11, Label9, Label10, txt_年度, Line, txt_印刷日, Label20, Label8, Label28, txt_Page, txt_MaxPage, txt_年度開始, Label1, Label2, txt_年度終了, Label3, TextBox1, TextBox2, TextBox4, TextBox5, TextBox6, Line5, Line3, Line7, Line6, Line4, Label27, Label29, Label30, Label31, lbl_残時間数_後, Line30, Line32, Line33, Line34, Line35, Line36, Line37, Line38, Line39, Line40, Line41, Line42, Line43, Line44, Line45, Line46, Line47, Line48, Line49, Line50, Line51, Line52, Line53, Line54, Line55, Line56, Line57, Line58, Line59, Line60, Line61, Line62, Line63, Line64, Line98, Label6, Label7, Label62, Label66, Line8, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox42, TextBox43, TextBox44, TextBox45, Line22, txt_残時間数_後, TextBox47, Line24, Line23, Line26, Line27, TextBox49, TextBox50, TextBox51, Line99, Line100, Line101, lbl_残時間数_前, Line29, txt_残時間数_前, Line1, Line102, TextBox3, TextBox48, TextBox53, TextBox54, TextBox55, TextBox56, TextBox57, TextBox58, TextBox59, Line9, Line12, Line15, Line16, Line13, Line14, Line11, Line10, Line17, TextBox60, TextBox61, TextBox62, Line18, Line19, Line20, Line21, Line28, Line31})
        PageHeader.Height = 1.672047!
        PageHeader.Name = "PageHeader"
        '
        'TextBox92
        '
        TextBox92.DataField = "日名31"
        TextBox92.Height = 0.2082678!
        TextBox92.Left = 9.607089!
        TextBox92.Name = "TextBox92"
        TextBox92.OutputFormat = resources.GetString("TextBox92.OutputFormat")
        TextBox92.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox92.Text = "99"
        TextBox92.Top = 1.456693!
        TextBox92.Width = 0.2795275!
        '
        'TextBox93
        '
        TextBox93.DataField = "日名30"
        TextBox93.Height = 0.2082678!
        TextBox93.Left = 9.327561!
        TextBox93.Name = "TextBox93"
        TextBox93.OutputFormat = resources.GetString("TextBox93.OutputFormat")
        TextBox93.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox93.Text = "99"
        TextBox93.Top = 1.456693!
        TextBox93.Width = 0.2795275!
        '
        'TextBox87
        '
        TextBox87.DataField = "日名29"
        TextBox87.Height = 0.2082678!
        TextBox87.Left = 9.048034!
        TextBox87.Name = "TextBox87"
        TextBox87.OutputFormat = resources.GetString("TextBox87.OutputFormat")
        TextBox87.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox87.Text = "99"
        TextBox87.Top = 1.456693!
        TextBox87.Width = 0.2795275!
        '
        'TextBox91
        '
        TextBox91.DataField = "日名28"
        TextBox91.Height = 0.2082678!
        TextBox91.Left = 8.768506!
        TextBox91.Name = "TextBox91"
        TextBox91.OutputFormat = resources.GetString("TextBox91.OutputFormat")
        TextBox91.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox91.Text = "99"
        TextBox91.Top = 1.456693!
        TextBox91.Width = 0.2795275!
        '
        'TextBox89
        '
        TextBox89.DataField = "日名27"
        TextBox89.Height = 0.2082678!
        TextBox89.Left = 8.488978!
        TextBox89.Name = "TextBox89"
        TextBox89.OutputFormat = resources.GetString("TextBox89.OutputFormat")
        TextBox89.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox89.Text = "99"
        TextBox89.Top = 1.456693!
        TextBox89.Width = 0.2795275!
        '
        'TextBox88
        '
        TextBox88.DataField = "日名26"
        TextBox88.Height = 0.2082678!
        TextBox88.Left = 8.209451!
        TextBox88.Name = "TextBox88"
        TextBox88.OutputFormat = resources.GetString("TextBox88.OutputFormat")
        TextBox88.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox88.Text = "99"
        TextBox88.Top = 1.456693!
        TextBox88.Width = 0.2795275!
        '
        'TextBox90
        '
        TextBox90.DataField = "日名25"
        TextBox90.Height = 0.2082678!
        TextBox90.Left = 7.929923!
        TextBox90.Name = "TextBox90"
        TextBox90.OutputFormat = resources.GetString("TextBox90.OutputFormat")
        TextBox90.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox90.Text = "99"
        TextBox90.Top = 1.456693!
        TextBox90.Width = 0.2795275!
        '
        'TextBox86
        '
        TextBox86.DataField = "日名24"
        TextBox86.Height = 0.2082678!
        TextBox86.Left = 7.650396!
        TextBox86.Name = "TextBox86"
        TextBox86.OutputFormat = resources.GetString("TextBox86.OutputFormat")
        TextBox86.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox86.Text = "99"
        TextBox86.Top = 1.456693!
        TextBox86.Width = 0.2795275!
        '
        'TextBox80
        '
        TextBox80.DataField = "日名23"
        TextBox80.Height = 0.2082678!
        TextBox80.Left = 7.370868!
        TextBox80.Name = "TextBox80"
        TextBox80.OutputFormat = resources.GetString("TextBox80.OutputFormat")
        TextBox80.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox80.Text = "99"
        TextBox80.Top = 1.456693!
        TextBox80.Width = 0.2795275!
        '
        'TextBox84
        '
        TextBox84.DataField = "日名22"
        TextBox84.Height = 0.2082678!
        TextBox84.Left = 7.091341!
        TextBox84.Name = "TextBox84"
        TextBox84.OutputFormat = resources.GetString("TextBox84.OutputFormat")
        TextBox84.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox84.Text = "99"
        TextBox84.Top = 1.456693!
        TextBox84.Width = 0.2795275!
        '
        'TextBox79
        '
        TextBox79.DataField = "日名21"
        TextBox79.Height = 0.2082678!
        TextBox79.Left = 6.811813!
        TextBox79.Name = "TextBox79"
        TextBox79.OutputFormat = resources.GetString("TextBox79.OutputFormat")
        TextBox79.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox79.Text = "99"
        TextBox79.Top = 1.456693!
        TextBox79.Width = 0.2795275!
        '
        'TextBox85
        '
        TextBox85.DataField = "日名20"
        TextBox85.Height = 0.2082678!
        TextBox85.Left = 6.532286!
        TextBox85.Name = "TextBox85"
        TextBox85.OutputFormat = resources.GetString("TextBox85.OutputFormat")
        TextBox85.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox85.Text = "99"
        TextBox85.Top = 1.456693!
        TextBox85.Width = 0.2795275!
        '
        'TextBox83
        '
        TextBox83.DataField = "日名19"
        TextBox83.Height = 0.2082678!
        TextBox83.Left = 6.252758!
        TextBox83.Name = "TextBox83"
        TextBox83.OutputFormat = resources.GetString("TextBox83.OutputFormat")
        TextBox83.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox83.Text = "99"
        TextBox83.Top = 1.456693!
        TextBox83.Width = 0.2795275!
        '
        'TextBox78
        '
        TextBox78.DataField = "日名18"
        TextBox78.Height = 0.2082678!
        TextBox78.Left = 5.97323!
        TextBox78.Name = "TextBox78"
        TextBox78.OutputFormat = resources.GetString("TextBox78.OutputFormat")
        TextBox78.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox78.Text = "99"
        TextBox78.Top = 1.456693!
        TextBox78.Width = 0.2795275!
        '
        'TextBox82
        '
        TextBox82.DataField = "日名17"
        TextBox82.Height = 0.2082678!
        TextBox82.Left = 5.693702!
        TextBox82.Name = "TextBox82"
        TextBox82.OutputFormat = resources.GetString("TextBox82.OutputFormat")
        TextBox82.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox82.Text = "99"
        TextBox82.Top = 1.456693!
        TextBox82.Width = 0.2795275!
        '
        'TextBox77
        '
        TextBox77.DataField = "日名16"
        TextBox77.Height = 0.2082678!
        TextBox77.Left = 5.414175!
        TextBox77.Name = "TextBox77"
        TextBox77.OutputFormat = resources.GetString("TextBox77.OutputFormat")
        TextBox77.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox77.Text = "99"
        TextBox77.Top = 1.456693!
        TextBox77.Width = 0.2795275!
        '
        'TextBox81
        '
        TextBox81.DataField = "日名15"
        TextBox81.Height = 0.2082678!
        TextBox81.Left = 5.134647!
        TextBox81.Name = "TextBox81"
        TextBox81.OutputFormat = resources.GetString("TextBox81.OutputFormat")
        TextBox81.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox81.Text = "99"
        TextBox81.Top = 1.456693!
        TextBox81.Width = 0.2795275!
        '
        'TextBox76
        '
        TextBox76.DataField = "日名14"
        TextBox76.Height = 0.2082678!
        TextBox76.Left = 4.855119!
        TextBox76.Name = "TextBox76"
        TextBox76.OutputFormat = resources.GetString("TextBox76.OutputFormat")
        TextBox76.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox76.Text = "99"
        TextBox76.Top = 1.456693!
        TextBox76.Width = 0.2795275!
        '
        'TextBox64
        '
        TextBox64.DataField = "日名13"
        TextBox64.Height = 0.2082678!
        TextBox64.Left = 4.575592!
        TextBox64.Name = "TextBox64"
        TextBox64.OutputFormat = resources.GetString("TextBox64.OutputFormat")
        TextBox64.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox64.Text = "99"
        TextBox64.Top = 1.456693!
        TextBox64.Width = 0.2795275!
        '
        'TextBox69
        '
        TextBox69.DataField = "日名12"
        TextBox69.Height = 0.2082678!
        TextBox69.Left = 4.296064!
        TextBox69.Name = "TextBox69"
        TextBox69.OutputFormat = resources.GetString("TextBox69.OutputFormat")
        TextBox69.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox69.Text = "99"
        TextBox69.Top = 1.456693!
        TextBox69.Width = 0.2795275!
        '
        'TextBox74
        '
        TextBox74.DataField = "日名11"
        TextBox74.Height = 0.2082678!
        TextBox74.Left = 4.016537!
        TextBox74.Name = "TextBox74"
        TextBox74.OutputFormat = resources.GetString("TextBox74.OutputFormat")
        TextBox74.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox74.Text = "99"
        TextBox74.Top = 1.456693!
        TextBox74.Width = 0.2795275!
        '
        'TextBox65
        '
        TextBox65.DataField = "日名10"
        TextBox65.Height = 0.2082678!
        TextBox65.Left = 3.737009!
        TextBox65.Name = "TextBox65"
        TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        TextBox65.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox65.Text = "99"
        TextBox65.Top = 1.456693!
        TextBox65.Width = 0.2795275!
        '
        'TextBox70
        '
        TextBox70.DataField = "日名9"
        TextBox70.Height = 0.2082678!
        TextBox70.Left = 3.457482!
        TextBox70.Name = "TextBox70"
        TextBox70.OutputFormat = resources.GetString("TextBox70.OutputFormat")
        TextBox70.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox70.Text = "99"
        TextBox70.Top = 1.456693!
        TextBox70.Width = 0.2795275!
        '
        'TextBox75
        '
        TextBox75.DataField = "日名8"
        TextBox75.Height = 0.2082678!
        TextBox75.Left = 3.177953!
        TextBox75.Name = "TextBox75"
        TextBox75.OutputFormat = resources.GetString("TextBox75.OutputFormat")
        TextBox75.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox75.Text = "99"
        TextBox75.Top = 1.456693!
        TextBox75.Width = 0.2795275!
        '
        'TextBox68
        '
        TextBox68.DataField = "日名7"
        TextBox68.Height = 0.2082678!
        TextBox68.Left = 2.898426!
        TextBox68.Name = "TextBox68"
        TextBox68.OutputFormat = resources.GetString("TextBox68.OutputFormat")
        TextBox68.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox68.Text = "99"
        TextBox68.Top = 1.456693!
        TextBox68.Width = 0.2795275!
        '
        'TextBox73
        '
        TextBox73.DataField = "日名6"
        TextBox73.Height = 0.2082678!
        TextBox73.Left = 2.618899!
        TextBox73.Name = "TextBox73"
        TextBox73.OutputFormat = resources.GetString("TextBox73.OutputFormat")
        TextBox73.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox73.Text = "99"
        TextBox73.Top = 1.456693!
        TextBox73.Width = 0.2795275!
        '
        'TextBox67
        '
        TextBox67.DataField = "日名5"
        TextBox67.Height = 0.2082678!
        TextBox67.Left = 2.33937!
        TextBox67.Name = "TextBox67"
        TextBox67.OutputFormat = resources.GetString("TextBox67.OutputFormat")
        TextBox67.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox67.Text = "99"
        TextBox67.Top = 1.456693!
        TextBox67.Width = 0.2795275!
        '
        'TextBox66
        '
        TextBox66.DataField = "日名4"
        TextBox66.Height = 0.2082678!
        TextBox66.Left = 2.059843!
        TextBox66.Name = "TextBox66"
        TextBox66.OutputFormat = resources.GetString("TextBox66.OutputFormat")
        TextBox66.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox66.Text = "99"
        TextBox66.Top = 1.456693!
        TextBox66.Width = 0.2795275!
        '
        'TextBox72
        '
        TextBox72.DataField = "日名3"
        TextBox72.Height = 0.2082678!
        TextBox72.Left = 1.780316!
        TextBox72.Name = "TextBox72"
        TextBox72.OutputFormat = resources.GetString("TextBox72.OutputFormat")
        TextBox72.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox72.Text = "99"
        TextBox72.Top = 1.456693!
        TextBox72.Width = 0.2795275!
        '
        'TextBox71
        '
        TextBox71.DataField = "日名2"
        TextBox71.Height = 0.2082678!
        TextBox71.Left = 1.500787!
        TextBox71.Name = "TextBox71"
        TextBox71.OutputFormat = resources.GetString("TextBox71.OutputFormat")
        TextBox71.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox71.Text = "99"
        TextBox71.Top = 1.456693!
        TextBox71.Width = 0.2795275!
        '
        'TextBox63
        '
        TextBox63.DataField = "日名1"
        TextBox63.Height = 0.2082678!
        TextBox63.Left = 1.22126!
        TextBox63.Name = "TextBox63"
        TextBox63.OutputFormat = resources.GetString("TextBox63.OutputFormat")
        TextBox63.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox63.Text = "99"
        TextBox63.Top = 1.456693!
        TextBox63.Width = 0.2795275!
        '
        'txt_付与基準日
        '
        txt_付与基準日.DataField = "付与基準日"
        txt_付与基準日.Height = 0.3287402!
        txt_付与基準日.Left = 2.685826!
        txt_付与基準日.Name = "txt_付与基準日"
        txt_付与基準日.OutputFormat = resources.GetString("txt_付与基準日.OutputFormat")
        txt_付与基準日.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        txt_付与基準日.Text = "99"
        txt_付与基準日.Top = 0.9732284!
        txt_付与基準日.Width = 0.6539384!
        '
        'Label16
        '
        Label16.Height = 0.3748032!
        Label16.HyperLink = Nothing
        Label16.Left = 2.685826!
        Label16.Name = "Label16"
        Label16.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label16.Text = "付与基準日"
        Label16.Top = 0.5984252!
        Label16.Width = 0.6539384!
        '
        'Label14
        '
        Label14.Height = 0.3748032!
        Label14.HyperLink = Nothing
        Label14.Left = 0.6007875!
        Label14.Name = "Label14"
        Label14.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label14.Text = "部門"
        Label14.Top = 0.5984252!
        Label14.Width = 0.6204726!
        '
        'Label4
        '
        Label4.Height = 0.3748032!
        Label4.HyperLink = Nothing
        Label4.Left = 0.07125986!
        Label4.Name = "Label4"
        Label4.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Label4.Text = "社員番号"
        Label4.Top = 0.5980315!
        Label4.Width = 0.5295275!
        '
        'Label
        '
        Label.Height = 0.25!
        Label.HyperLink = Nothing
        Label.Left = 3.264962!
        Label.Name = "Label"
        Label.Style = "color: Black; font-size: 15.75pt; font-weight: bold; text-align: center"
        Label.Text = "年次有給休暇管理簿（個人別）"
        Label.Top = 0!
        Label.Width = 4.0!
        '
        'Label17
        '
        Label17.Height = 0.3748032!
        Label17.HyperLink = Nothing
        Label17.Left = 1.22126!
        Label17.Name = "Label17"
        Label17.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Label17.Text = "氏　　　名"
        Label17.Top = 0.5984252!
        Label17.Width = 0.81063!
        '
        'Label11
        '
        Label11.Height = 0.1875!
        Label11.HyperLink = Nothing
        Label11.Left = 4.946064!
        Label11.Name = "Label11"
        Label11.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label11.Text = "今年度　消化状況"
        Label11.Top = 0.5984252!
        Label11.Width = 1.51513!
        '
        'Label9
        '
        Label9.Height = 0.3748032!
        Label9.HyperLink = Nothing
        Label9.Left = 2.031889!
        Label9.Name = "Label9"
        Label9.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label9.Text = "入社年月日"
        Label9.Top = 0.5984252!
        Label9.Width = 0.6539384!
        '
        'Label10
        '
        Label10.Height = 0.1875!
        Label10.HyperLink = Nothing
        Label10.Left = 8.904329!
        Label10.Name = "Label10"
        Label10.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label10.Text = "今年度残日数"
        Label10.Top = 0.5984252!
        Label10.Width = 1.482285!
        '
        'txt_年度
        '
        txt_年度.DataField = "年度"
        txt_年度.Height = 0.1875!
        txt_年度.Left = 0.07125985!
        txt_年度.Name = "txt_年度"
        txt_年度.Style = "color: Black; font-size: 11.25pt; text-align: right; vertical-align: middle"
        txt_年度.Text = "9999"
        txt_年度.Top = 0.330315!
        txt_年度.Width = 0.7141733!
        '
        'Line
        '
        Line.Height = 0.0001121759!
        Line.Left = 0.4610232!
        Line.LineWeight = 1.0!
        Line.Name = "Line"
        Line.Top = 0.5984252!
        Line.Width = 9.714457!
        Line.X1 = 0.4610232!
        Line.X2 = 10.17548!
        Line.Y1 = 0.5985374!
        Line.Y2 = 0.5984252!
        '
        'txt_印刷日
        '
        txt_印刷日.Height = 0.1875!
        txt_印刷日.Left = 8.857089!
        txt_印刷日.Name = "txt_印刷日"
        txt_印刷日.OutputFormat = resources.GetString("txt_印刷日.OutputFormat")
        txt_印刷日.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle"
        txt_印刷日.Text = "平成20年12月31日"
        txt_印刷日.Top = 0!
        txt_印刷日.Width = 1.142857!
        '
        'Label20
        '
        Label20.Height = 0.1875!
        Label20.HyperLink = Nothing
        Label20.Left = 8.214234!
        Label20.Name = "Label20"
        Label20.Style = "color: Black; font-size: 11pt; text-align: center; vertical-align: middle"
        Label20.Text = "印刷日："
        Label20.Top = 0!
        Label20.Width = 0.6428566!
        '
        'Label8
        '
        Label8.Height = 0.2!
        Label8.HyperLink = Nothing
        Label8.Left = 8.857086!
        Label8.Name = "Label8"
        Label8.Style = ""
        Label8.Text = "ページ："
        Label8.Top = 0.3055118!
        Label8.Visible = False
        Label8.Width = 0.5625!
        '
        'Label28
        '
        Label28.Height = 0.2!
        Label28.HyperLink = Nothing
        Label28.Left = 9.669586!
        Label28.Name = "Label28"
        Label28.Style = ""
        Label28.Text = "/"
        Label28.Top = 0.3055118!
        Label28.Visible = False
        Label28.Width = 0.125!
        '
        'txt_Page
        '
        txt_Page.Height = 0.2!
        txt_Page.Left = 9.419586!
        txt_Page.Name = "txt_Page"
        txt_Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        txt_Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        txt_Page.Text = "99"
        txt_Page.Top = 0.3055118!
        txt_Page.Visible = False
        txt_Page.Width = 0.25!
        '
        'txt_MaxPage
        '
        txt_MaxPage.Height = 0.2!
        txt_MaxPage.Left = 9.794586!
        txt_MaxPage.Name = "txt_MaxPage"
        txt_MaxPage.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        txt_MaxPage.Text = "99"
        txt_MaxPage.Top = 0.3055118!
        txt_MaxPage.Visible = False
        txt_MaxPage.Width = 0.25!
        '
        'txt_年度開始
        '
        txt_年度開始.DataField = "年度開始"
        txt_年度開始.Height = 0.1875!
        txt_年度開始.Left = 1.352756!
        txt_年度開始.Name = "txt_年度開始"
        txt_年度開始.Style = "color: Black; font-size: 11.25pt; vertical-align: middle"
        txt_年度開始.Text = "9999年99月99日"
        txt_年度開始.Top = 0.330315!
        txt_年度開始.Width = 1.177166!
        '
        'Label1
        '
        Label1.Height = 0.1875!
        Label1.HyperLink = Nothing
        Label1.Left = 0.82126!
        Label1.Name = "Label1"
        Label1.Style = "color: Black; font-size: 11.25pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Label1.Text = "年度　（"
        Label1.Top = 0.330315!
        Label1.Width = 0.531496!
        '
        'Label2
        '
        Label2.Height = 0.1875!
        Label2.HyperLink = Nothing
        Label2.Left = 2.529922!
        Label2.Name = "Label2"
        Label2.Style = "color: Black; font-size: 11.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label2.Text = "～"
        Label2.Top = 0.330315!
        Label2.Width = 0.531496!
        '
        'txt_年度終了
        '
        txt_年度終了.DataField = "年度終了"
        txt_年度終了.Height = 0.1875!
        txt_年度終了.Left = 3.140551!
        txt_年度終了.Name = "txt_年度終了"
        txt_年度終了.Style = "color: Black; font-size: 11.25pt; vertical-align: middle"
        txt_年度終了.Text = "9999年99月99日"
        txt_年度終了.Top = 0.330315!
        txt_年度終了.Width = 1.177165!
        '
        'Label3
        '
        Label3.Height = 0.1875!
        Label3.HyperLink = Nothing
        Label3.Left = 4.317716!
        Label3.Name = "Label3"
        Label3.Style = "color: Black; font-size: 11.25pt; text-align: justify; vertical-align: middle; ddo-char-set: 128"
        Label3.Text = "）"
        Label3.Top = 0.330315!
        Label3.Width = 0.531496!
        '
        'TextBox1
        '
        TextBox1.DataField = "部門名"
        TextBox1.Height = 0.3287402!
        TextBox1.Left = 0.6007875!
        TextBox1.Name = "TextBox1"
        TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        TextBox1.ShrinkToFit = True
        TextBox1.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        TextBox1.Text = "99"
        TextBox1.Top = 0.9728347!
        TextBox1.Width = 0.6204726!
        '
        'TextBox2
        '
        TextBox2.DataField = "消化状況1"
        TextBox2.Height = 0.3287402!
        TextBox2.Left = 4.946064!
        TextBox2.Name = "TextBox2"
        TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        TextBox2.ShrinkToFit = True
        TextBox2.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox2.Text = "99"
        TextBox2.Top = 0.9732284!
        TextBox2.Width = 0.2964564!
        '
        'TextBox4
        '
        TextBox4.DataField = "入社年月日"
        TextBox4.Height = 0.3287402!
        TextBox4.Left = 2.031889!
        TextBox4.Name = "TextBox4"
        TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        TextBox4.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox4.Text = "9999/99/99"
        TextBox4.Top = 0.9732284!
        TextBox4.Width = 0.6539384!
        '
        'TextBox5
        '
        TextBox5.DataField = "氏名"
        TextBox5.Height = 0.3287402!
        TextBox5.Left = 1.22126!
        TextBox5.Name = "TextBox5"
        TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        TextBox5.ShrinkToFit = True
        TextBox5.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        TextBox5.Text = "あいうえおかきく"
        TextBox5.Top = 0.9732284!
        TextBox5.Width = 0.8106299!
        '
        'TextBox6
        '
        TextBox6.DataField = "社員No"
        TextBox6.Height = 0.3287402!
        TextBox6.Left = 0.07125986!
        TextBox6.Name = "TextBox6"
        TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        TextBox6.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox6.Text = "99"
        TextBox6.Top = 0.9728347!
        TextBox6.Width = 0.5295275!
        '
        'Line5
        '
        Line5.Height = 0.7034306!
        Line5.Left = 2.685826!
        Line5.LineWeight = 1.0!
        Line5.Name = "Line5"
        Line5.Top = 0.5985374!
        Line5.Width = 9.536743E-07!
        Line5.X1 = 2.685826!
        Line5.X2 = 2.685827!
        Line5.Y1 = 0.5985374!
        Line5.Y2 = 1.301968!
        '
        'Line3
        '
        Line3.Height = 0.7034306!
        Line3.Left = 0.0712595!
        Line3.LineWeight = 1.0!
        Line3.Name = "Line3"
        Line3.Top = 0.5985374!
        Line3.Width = 3.501773E-07!
        Line3.X1 = 0.0712595!
        Line3.X2 = 0.07125985!
        Line3.Y1 = 0.5985374!
        Line3.Y2 = 1.301968!
        '
        'Line7
        '
        Line7.Height = 0.7034306!
        Line7.Left = 0.6007869!
        Line7.LineWeight = 1.0!
        Line7.Name = "Line7"
        Line7.Top = 0.5985374!
        Line7.Width = 4.768372E-07!
        Line7.X1 = 0.6007869!
        Line7.X2 = 0.6007874!
        Line7.Y1 = 0.5985374!
        Line7.Y2 = 1.301968!
        '
        'Line6
        '
        Line6.Height = 0.7034306!
        Line6.Left = 1.22126!
        Line6.LineWeight = 1.0!
        Line6.Name = "Line6"
        Line6.Top = 0.5985374!
        Line6.Width = 1.072884E-06!
        Line6.X1 = 1.22126!
        Line6.X2 = 1.221261!
        Line6.Y1 = 0.5985374!
        Line6.Y2 = 1.301968!
        '
        'Line4
        '
        Line4.Height = 0.7034306!
        Line4.Left = 2.031889!
        Line4.LineWeight = 1.0!
        Line4.Name = "Line4"
        Line4.Top = 0.5985374!
        Line4.Width = 9.536743E-07!
        Line4.X1 = 2.031889!
        Line4.X2 = 2.03189!
        Line4.Y1 = 0.5985374!
        Line4.Y2 = 1.301968!
        '
        'Label27
        '
        Label27.Height = 0.1875!
        Label27.HyperLink = Nothing
        Label27.Left = 8.503544!
        Label27.Name = "Label27"
        Label27.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label27.Text = "合計"
        Label27.Top = 0.7858268!
        Label27.Width = 0.4007872!
        '
        'Label29
        '
        Label29.Height = 0.1875!
        Label29.HyperLink = Nothing
        Label29.Left = 8.904327!
        Label29.Name = "Label29"
        Label29.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label29.Text = "前年"
        Label29.Top = 0.7858268!
        Label29.Width = 0.2964562!
        '
        'Label30
        '
        Label30.Height = 0.1875!
        Label30.HyperLink = Nothing
        Label30.Left = 9.200784!
        Label30.Name = "Label30"
        Label30.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label30.Text = "本年"
        Label30.Top = 0.7858268!
        Label30.Width = 0.2964562!
        '
        'Label31
        '
        Label31.Height = 0.1875!
        Label31.HyperLink = Nothing
        Label31.Left = 9.49724!
        Label31.Name = "Label31"
        Label31.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label31.Text = "合計"
        Label31.Top = 0.7858268!
        Label31.Width = 0.2964562!
        '
        'lbl_残時間数_後
        '
        lbl_残時間数_後.Height = 0.1875!
        lbl_残時間数_後.HyperLink = Nothing
        lbl_残時間数_後.Left = 9.793696!
        lbl_残時間数_後.Name = "lbl_残時間数_後"
        lbl_残時間数_後.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        lbl_残時間数_後.Text = "残時間数"
        lbl_残時間数_後.Top = 0.7858268!
        lbl_残時間数_後.Width = 0.5929183!
        '
        'Line30
        '
        Line30.Height = 0!
        Line30.Left = 0.07125998!
        Line30.LineWeight = 1.0!
        Line30.Name = "Line30"
        Line30.Top = 1.456693!
        Line30.Width = 9.82126!
        Line30.X1 = 0.07125998!
        Line30.X2 = 9.892521!
        Line30.Y1 = 1.456693!
        Line30.Y2 = 1.456693!
        '
        'Line32
        '
        Line32.Height = 0.2081549!
        Line32.Left = 0.07125998!
        Line32.LineWeight = 1.0!
        Line32.Name = "Line32"
        Line32.Top = 1.456693!
        Line32.Width = 4.693866E-07!
        Line32.X1 = 0.07125998!
        Line32.X2 = 0.07126045!
        Line32.Y1 = 1.456693!
        Line32.Y2 = 1.664848!
        '
        'Line33
        '
        Line33.Height = 0.208156!
        Line33.Left = 4.016536!
        Line33.LineWeight = 1.0!
        Line33.Name = "Line33"
        Line33.Top = 1.456693!
        Line33.Width = 0!
        Line33.X1 = 4.016536!
        Line33.X2 = 4.016536!
        Line33.Y1 = 1.456693!
        Line33.Y2 = 1.664849!
        '
        'Line34
        '
        Line34.Height = 0.208156!
        Line34.Left = 4.855119!
        Line34.LineWeight = 1.0!
        Line34.Name = "Line34"
        Line34.Top = 1.456693!
        Line34.Width = 0!
        Line34.X1 = 4.855119!
        Line34.X2 = 4.855119!
        Line34.Y1 = 1.456693!
        Line34.Y2 = 1.664849!
        '
        'Line35
        '
        Line35.Height = 0.208156!
        Line35.Left = 5.134646!
        Line35.LineWeight = 1.0!
        Line35.Name = "Line35"
        Line35.Top = 1.456693!
        Line35.Width = 9.536743E-07!
        Line35.X1 = 5.134646!
        Line35.X2 = 5.134647!
        Line35.Y1 = 1.456693!
        Line35.Y2 = 1.664849!
        '
        'Line36
        '
        Line36.Height = 0.208156!
        Line36.Left = 2.618897!
        Line36.LineWeight = 1.0!
        Line36.Name = "Line36"
        Line36.Top = 1.456693!
        Line36.Width = 9.536743E-07!
        Line36.X1 = 2.618897!
        Line36.X2 = 2.618898!
        Line36.Y1 = 1.456693!
        Line36.Y2 = 1.664849!
        '
        'Line37
        '
        Line37.Height = 0.208156!
        Line37.Left = 2.33937!
        Line37.LineWeight = 1.0!
        Line37.Name = "Line37"
        Line37.Top = 1.456693!
        Line37.Width = 0!
        Line37.X1 = 2.33937!
        Line37.X2 = 2.33937!
        Line37.Y1 = 1.456693!
        Line37.Y2 = 1.664849!
        '
        'Line38
        '
        Line38.Height = 0.208156!
        Line38.Left = 3.737008!
        Line38.LineWeight = 1.0!
        Line38.Name = "Line38"
        Line38.Top = 1.456693!
        Line38.Width = 9.536743E-07!
        Line38.X1 = 3.737008!
        Line38.X2 = 3.737009!
        Line38.Y1 = 1.456693!
        Line38.Y2 = 1.664849!
        '
        'Line39
        '
        Line39.Height = 0.208156!
        Line39.Left = 4.296063!
        Line39.LineWeight = 1.0!
        Line39.Name = "Line39"
        Line39.Top = 1.456693!
        Line39.Width = 9.536743E-07!
        Line39.X1 = 4.296063!
        Line39.X2 = 4.296064!
        Line39.Y1 = 1.456693!
        Line39.Y2 = 1.664849!
        '
        'Line40
        '
        Line40.Height = 0.208156!
        Line40.Left = 4.575591!
        Line40.LineWeight = 1.0!
        Line40.Name = "Line40"
        Line40.Top = 1.456693!
        Line40.Width = 9.536743E-07!
        Line40.X1 = 4.575591!
        Line40.X2 = 4.575592!
        Line40.Y1 = 1.456693!
        Line40.Y2 = 1.664849!
        '
        'Line41
        '
        Line41.Height = 0.208156!
        Line41.Left = 2.059842!
        Line41.LineWeight = 1.0!
        Line41.Name = "Line41"
        Line41.Top = 1.456693!
        Line41.Width = 9.536743E-07!
        Line41.X1 = 2.059842!
        Line41.X2 = 2.059843!
        Line41.Y1 = 1.456693!
        Line41.Y2 = 1.664849!
        '
        'Line42
        '
        Line42.Height = 0.208156!
        Line42.Left = 1.780315!
        Line42.LineWeight = 1.0!
        Line42.Name = "Line42"
        Line42.Top = 1.456693!
        Line42.Width = 0!
        Line42.X1 = 1.780315!
        Line42.X2 = 1.780315!
        Line42.Y1 = 1.456693!
        Line42.Y2 = 1.664849!
        '
        'Line43
        '
        Line43.Height = 0.208156!
        Line43.Left = 3.45748!
        Line43.LineWeight = 1.0!
        Line43.Name = "Line43"
        Line43.Top = 1.456693!
        Line43.Width = 9.536743E-07!
        Line43.X1 = 3.45748!
        Line43.X2 = 3.457481!
        Line43.Y1 = 1.456693!
        Line43.Y2 = 1.664849!
        '
        'Line44
        '
        Line44.Height = 0.208156!
        Line44.Left = 2.898425!
        Line44.LineWeight = 1.0!
        Line44.Name = "Line44"
        Line44.Top = 1.456693!
        Line44.Width = 9.536743E-07!
        Line44.X1 = 2.898425!
        Line44.X2 = 2.898426!
        Line44.Y1 = 1.456693!
        Line44.Y2 = 1.664849!
        '
        'Line45
        '
        Line45.Height = 0.208156!
        Line45.Left = 3.177953!
        Line45.LineWeight = 1.0!
        Line45.Name = "Line45"
        Line45.Top = 1.456693!
        Line45.Width = 0!
        Line45.X1 = 3.177953!
        Line45.X2 = 3.177953!
        Line45.Y1 = 1.456693!
        Line45.Y2 = 1.664849!
        '
        'Line46
        '
        Line46.Height = 0.208156!
        Line46.Left = 1.500787!
        Line46.LineWeight = 1.0!
        Line46.Name = "Line46"
        Line46.Top = 1.456693!
        Line46.Width = 0!
        Line46.X1 = 1.500787!
        Line46.X2 = 1.500787!
        Line46.Y1 = 1.456693!
        Line46.Y2 = 1.664849!
        '
        'Line47
        '
        Line47.Height = 0.208156!
        Line47.Left = 1.22126!
        Line47.LineWeight = 1.0!
        Line47.Name = "Line47"
        Line47.Top = 1.456693!
        Line47.Width = 1.072884E-06!
        Line47.X1 = 1.22126!
        Line47.X2 = 1.221261!
        Line47.Y1 = 1.456693!
        Line47.Y2 = 1.664849!
        '
        'Line48
        '
        Line48.Height = 0.208156!
        Line48.Left = 7.929923!
        Line48.LineWeight = 1.0!
        Line48.Name = "Line48"
        Line48.Top = 1.456693!
        Line48.Width = 9.536743E-07!
        Line48.X1 = 7.929923!
        Line48.X2 = 7.929924!
        Line48.Y1 = 1.456693!
        Line48.Y2 = 1.664849!
        '
        'Line49
        '
        Line49.Height = 0.208156!
        Line49.Left = 8.488977!
        Line49.LineWeight = 1.0!
        Line49.Name = "Line49"
        Line49.Top = 1.456693!
        Line49.Width = 9.536743E-07!
        Line49.X1 = 8.488977!
        Line49.X2 = 8.488978!
        Line49.Y1 = 1.456693!
        Line49.Y2 = 1.664849!
        '
        'Line50
        '
        Line50.Height = 0.208156!
        Line50.Left = 9.048033!
        Line50.LineWeight = 1.0!
        Line50.Name = "Line50"
        Line50.Top = 1.456693!
        Line50.Width = 9.536743E-07!
        Line50.X1 = 9.048033!
        Line50.X2 = 9.048034!
        Line50.Y1 = 1.456693!
        Line50.Y2 = 1.664849!
        '
        'Line51
        '
        Line51.Height = 0.208156!
        Line51.Left = 9.886616!
        Line51.LineWeight = 1.0!
        Line51.Name = "Line51"
        Line51.Top = 1.456693!
        Line51.Width = 9.536743E-07!
        Line51.X1 = 9.886616!
        Line51.X2 = 9.886617!
        Line51.Y1 = 1.456693!
        Line51.Y2 = 1.664849!
        '
        'Line52
        '
        Line52.Height = 0.208156!
        Line52.Left = 9.607088!
        Line52.LineWeight = 1.0!
        Line52.Name = "Line52"
        Line52.Top = 1.456693!
        Line52.Width = 9.536743E-07!
        Line52.X1 = 9.607088!
        Line52.X2 = 9.607089!
        Line52.Y1 = 1.456693!
        Line52.Y2 = 1.664849!
        '
        'Line53
        '
        Line53.Height = 0.208156!
        Line53.Left = 7.650395!
        Line53.LineWeight = 1.0!
        Line53.Name = "Line53"
        Line53.Top = 1.456693!
        Line53.Width = 9.536743E-07!
        Line53.X1 = 7.650395!
        Line53.X2 = 7.650396!
        Line53.Y1 = 1.456693!
        Line53.Y2 = 1.664849!
        '
        'Line54
        '
        Line54.Height = 0.208156!
        Line54.Left = 8.20945!
        Line54.LineWeight = 1.0!
        Line54.Name = "Line54"
        Line54.Top = 1.456693!
        Line54.Width = 9.536743E-07!
        Line54.X1 = 8.20945!
        Line54.X2 = 8.209451!
        Line54.Y1 = 1.456693!
        Line54.Y2 = 1.664849!
        '
        'Line55
        '
        Line55.Height = 0.208156!
        Line55.Left = 8.768505!
        Line55.LineWeight = 1.0!
        Line55.Name = "Line55"
        Line55.Top = 1.456693!
        Line55.Width = 9.536743E-07!
        Line55.X1 = 8.768505!
        Line55.X2 = 8.768506!
        Line55.Y1 = 1.456693!
        Line55.Y2 = 1.664849!
        '
        'Line56
        '
        Line56.Height = 0.208156!
        Line56.Left = 5.414174!
        Line56.LineWeight = 1.0!
        Line56.Name = "Line56"
        Line56.Top = 1.456693!
        Line56.Width = 9.536743E-07!
        Line56.X1 = 5.414174!
        Line56.X2 = 5.414175!
        Line56.Y1 = 1.456693!
        Line56.Y2 = 1.664849!
        '
        'Line57
        '
        Line57.Height = 0.208156!
        Line57.Left = 9.32756!
        Line57.LineWeight = 1.0!
        Line57.Name = "Line57"
        Line57.Top = 1.456693!
        Line57.Width = 9.536743E-07!
        Line57.X1 = 9.32756!
        Line57.X2 = 9.327561!
        Line57.Y1 = 1.456693!
        Line57.Y2 = 1.664849!
        '
        'Line58
        '
        Line58.Height = 0.208156!
        Line58.Left = 5.693701!
        Line58.LineWeight = 1.0!
        Line58.Name = "Line58"
        Line58.Top = 1.456693!
        Line58.Width = 1.430511E-06!
        Line58.X1 = 5.693701!
        Line58.X2 = 5.693702!
        Line58.Y1 = 1.456693!
        Line58.Y2 = 1.664849!
        '
        'Line59
        '
        Line59.Height = 0.208156!
        Line59.Left = 5.973229!
        Line59.LineWeight = 1.0!
        Line59.Name = "Line59"
        Line59.Top = 1.456693!
        Line59.Width = 9.536743E-07!
        Line59.X1 = 5.973229!
        Line59.X2 = 5.97323!
        Line59.Y1 = 1.456693!
        Line59.Y2 = 1.664849!
        '
        'Line60
        '
        Line60.Height = 0.208156!
        Line60.Left = 6.252757!
        Line60.LineWeight = 1.0!
        Line60.Name = "Line60"
        Line60.Top = 1.456693!
        Line60.Width = 9.536743E-07!
        Line60.X1 = 6.252757!
        Line60.X2 = 6.252758!
        Line60.Y1 = 1.456693!
        Line60.Y2 = 1.664849!
        '
        'Line61
        '
        Line61.Height = 0.208156!
        Line61.Left = 7.09134!
        Line61.LineWeight = 1.0!
        Line61.Name = "Line61"
        Line61.Top = 1.456693!
        Line61.Width = 9.536743E-07!
        Line61.X1 = 7.09134!
        Line61.X2 = 7.091341!
        Line61.Y1 = 1.456693!
        Line61.Y2 = 1.664849!
        '
        'Line62
        '
        Line62.Height = 0.208156!
        Line62.Left = 6.811812!
        Line62.LineWeight = 1.0!
        Line62.Name = "Line62"
        Line62.Top = 1.456693!
        Line62.Width = 9.536743E-07!
        Line62.X1 = 6.811812!
        Line62.X2 = 6.811813!
        Line62.Y1 = 1.456693!
        Line62.Y2 = 1.664849!
        '
        'Line63
        '
        Line63.Height = 0.208156!
        Line63.Left = 6.532284!
        Line63.LineWeight = 1.0!
        Line63.Name = "Line63"
        Line63.Top = 1.456693!
        Line63.Width = 1.430511E-06!
        Line63.X1 = 6.532284!
        Line63.X2 = 6.532285!
        Line63.Y1 = 1.456693!
        Line63.Y2 = 1.664849!
        '
        'Line64
        '
        Line64.Height = 0.208156!
        Line64.Left = 7.370867!
        Line64.LineWeight = 1.0!
        Line64.Name = "Line64"
        Line64.Top = 1.456693!
        Line64.Width = 1.430511E-06!
        Line64.X1 = 7.370867!
        Line64.X2 = 7.370868!
        Line64.Y1 = 1.456693!
        Line64.Y2 = 1.664849!
        '
        'Line98
        '
        Line98.Height = 0!
        Line98.Left = 0.07125986!
        Line98.LineWeight = 1.0!
        Line98.Name = "Line98"
        Line98.Top = 1.664961!
        Line98.Width = 9.821261!
        Line98.X1 = 0.07125986!
        Line98.X2 = 9.892521!
        Line98.Y1 = 1.664961!
        Line98.Y2 = 1.664961!
        '
        'Label6
        '
        Label6.Height = 0.1875!
        Label6.HyperLink = Nothing
        Label6.Left = 3.339764!
        Label6.Name = "Label6"
        Label6.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label6.Text = "今年度"
        Label6.Top = 0.5984252!
        Label6.Width = 1.606299!
        '
        'Label7
        '
        Label7.Height = 0.1875!
        Label7.HyperLink = Nothing
        Label7.Left = 3.339764!
        Label7.Name = "Label7"
        Label7.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label7.Text = "前年"
        Label7.Top = 0.7858268!
        Label7.Width = 0.2964562!
        '
        'Label62
        '
        Label62.Height = 0.1875!
        Label62.HyperLink = Nothing
        Label62.Left = 3.63622!
        Label62.Name = "Label62"
        Label62.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label62.Text = "本年"
        Label62.Top = 0.7858268!
        Label62.Width = 0.2964562!
        '
        'Label66
        '
        Label66.Height = 0.1875!
        Label66.HyperLink = Nothing
        Label66.Left = 3.932675!
        Label66.Name = "Label66"
        Label66.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Label66.Text = "合計"
        Label66.Top = 0.7858268!
        Label66.Width = 0.4212597!
        '
        'Line8
        '
        Line8.Height = 0!
        Line8.Left = 0.07125984!
        Line8.LineWeight = 1.0!
        Line8.Name = "Line8"
        Line8.Top = 0.5985374!
        Line8.Width = 10.31535!
        Line8.X1 = 0.07125984!
        Line8.X2 = 10.38661!
        Line8.Y1 = 0.5985374!
        Line8.Y2 = 0.5985374!
        '
        'TextBox32
        '
        TextBox32.DataField = "消化状況3"
        TextBox32.Height = 0.3287402!
        TextBox32.Left = 5.538977!
        TextBox32.Name = "TextBox32"
        TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        TextBox32.ShrinkToFit = True
        TextBox32.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox32.Text = "99"
        TextBox32.Top = 0.9728347!
        TextBox32.Width = 0.2964564!
        '
        'TextBox33
        '
        TextBox33.DataField = "消化状況4"
        TextBox33.Height = 0.3287402!
        TextBox33.Left = 5.831496!
        TextBox33.Name = "TextBox33"
        TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        TextBox33.ShrinkToFit = True
        TextBox33.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox33.Text = "99"
        TextBox33.Top = 0.9728347!
        TextBox33.Width = 0.2964564!
        '
        'TextBox34
        '
        TextBox34.DataField = "消化状況6"
        TextBox34.Height = 0.3287402!
        TextBox34.Left = 6.428347!
        TextBox34.Name = "TextBox34"
        TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        TextBox34.ShrinkToFit = True
        TextBox34.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox34.Text = "99"
        TextBox34.Top = 0.9732284!
        TextBox34.Width = 0.2964564!
        '
        'TextBox35
        '
        TextBox35.DataField = "消化状況5"
        TextBox35.Height = 0.3287402!
        TextBox35.Left = 6.127953!
        TextBox35.Name = "TextBox35"
        TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        TextBox35.ShrinkToFit = True
        TextBox35.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox35.Text = "99"
        TextBox35.Top = 0.9732284!
        TextBox35.Width = 0.2964564!
        '
        'TextBox36
        '
        TextBox36.DataField = "消化状況2"
        TextBox36.Height = 0.3287402!
        TextBox36.Left = 5.24252!
        TextBox36.Name = "TextBox36"
        TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        TextBox36.ShrinkToFit = True
        TextBox36.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox36.Text = "99"
        TextBox36.Top = 0.9728347!
        TextBox36.Width = 0.2964564!
        '
        'TextBox37
        '
        TextBox37.DataField = "消化状況7"
        TextBox37.Height = 0.3287402!
        TextBox37.Left = 6.724803!
        TextBox37.Name = "TextBox37"
        TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        TextBox37.ShrinkToFit = True
        TextBox37.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox37.Text = "99"
        TextBox37.Top = 0.9728347!
        TextBox37.Width = 0.2964564!
        '
        'TextBox38
        '
        TextBox38.DataField = "消化状況8"
        TextBox38.Height = 0.3287402!
        TextBox38.Left = 7.02126!
        TextBox38.Name = "TextBox38"
        TextBox38.OutputFormat = resources.GetString("TextBox38.OutputFormat")
        TextBox38.ShrinkToFit = True
        TextBox38.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox38.Text = "99"
        TextBox38.Top = 0.9732284!
        TextBox38.Width = 0.2964564!
        '
        'TextBox39
        '
        TextBox39.DataField = "消化状況9"
        TextBox39.Height = 0.3287402!
        TextBox39.Left = 7.317717!
        TextBox39.Name = "TextBox39"
        TextBox39.OutputFormat = resources.GetString("TextBox39.OutputFormat")
        TextBox39.ShrinkToFit = True
        TextBox39.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox39.Text = "99"
        TextBox39.Top = 0.9732284!
        TextBox39.Width = 0.2964564!
        '
        'TextBox40
        '
        TextBox40.DataField = "消化状況10"
        TextBox40.Height = 0.3287402!
        TextBox40.Left = 7.614174!
        TextBox40.Name = "TextBox40"
        TextBox40.OutputFormat = resources.GetString("TextBox40.OutputFormat")
        TextBox40.ShrinkToFit = True
        TextBox40.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox40.Text = "99"
        TextBox40.Top = 0.9732284!
        TextBox40.Width = 0.2964564!
        '
        'TextBox41
        '
        TextBox41.DataField = "消化状況11"
        TextBox41.Height = 0.3287402!
        TextBox41.Left = 7.910631!
        TextBox41.Name = "TextBox41"
        TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        TextBox41.ShrinkToFit = True
        TextBox41.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox41.Text = "99"
        TextBox41.Top = 0.9728347!
        TextBox41.Width = 0.2964564!
        '
        'TextBox42
        '
        TextBox42.DataField = "消化状況12"
        TextBox42.Height = 0.3287402!
        TextBox42.Left = 8.20945!
        TextBox42.Name = "TextBox42"
        TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        TextBox42.ShrinkToFit = True
        TextBox42.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-shrink-to-fit: true"
        TextBox42.Text = "99"
        TextBox42.Top = 0.9728347!
        TextBox42.Width = 0.2964564!
        '
        'TextBox43
        '
        TextBox43.DataField = "消化状況合計"
        TextBox43.Height = 0.3287402!
        TextBox43.Left = 8.503544!
        TextBox43.Name = "TextBox43"
        TextBox43.OutputFormat = resources.GetString("TextBox43.OutputFormat")
        TextBox43.Style = "color: Black; font-size: 8.25pt; text-align: center; vertical-align: middle"
        TextBox43.Text = "99"
        TextBox43.Top = 0.9732284!
        TextBox43.Width = 0.4007872!
        '
        'TextBox44
        '
        TextBox44.DataField = "今年度残日数_前年"
        TextBox44.Height = 0.3287402!
        TextBox44.Left = 8.904327!
        TextBox44.Name = "TextBox44"
        TextBox44.OutputFormat = resources.GetString("TextBox44.OutputFormat")
        TextBox44.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox44.Text = "99"
        TextBox44.Top = 0.9732284!
        TextBox44.Width = 0.2964564!
        '
        'TextBox45
        '
        TextBox45.DataField = "今年度残日数_本年"
        TextBox45.Height = 0.3287402!
        TextBox45.Left = 9.200784!
        TextBox45.Name = "TextBox45"
        TextBox45.OutputFormat = resources.GetString("TextBox45.OutputFormat")
        TextBox45.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox45.Text = "99"
        TextBox45.Top = 0.9732284!
        TextBox45.Width = 0.2964564!
        '
        'Line22
        '
        Line22.Height = 0.7034306!
        Line22.Left = 8.904327!
        Line22.LineWeight = 1.0!
        Line22.Name = "Line22"
        Line22.Top = 0.5985374!
        Line22.Width = 1.907349E-06!
        Line22.X1 = 8.904327!
        Line22.X2 = 8.904329!
        Line22.Y1 = 0.5985374!
        Line22.Y2 = 1.301968!
        '
        'txt_残時間数_後
        '
        txt_残時間数_後.DataField = "今年度残日数_残時間数"
        txt_残時間数_後.Height = 0.3287402!
        txt_残時間数_後.Left = 9.793702!
        txt_残時間数_後.Name = "txt_残時間数_後"
        txt_残時間数_後.OutputFormat = resources.GetString("txt_残時間数_後.OutputFormat")
        txt_残時間数_後.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_残時間数_後.Text = "99"
        txt_残時間数_後.Top = 0.9728347!
        txt_残時間数_後.Width = 0.5929127!
        '
        'TextBox47
        '
        TextBox47.DataField = "今年度残日数_合計"
        TextBox47.Height = 0.3287402!
        TextBox47.Left = 9.49724!
        TextBox47.Name = "TextBox47"
        TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        TextBox47.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox47.Text = "99"
        TextBox47.Top = 0.9732284!
        TextBox47.Width = 0.2964564!
        '
        'Line24
        '
        Line24.Height = 0.5161412!
        Line24.Left = 9.49724!
        Line24.LineWeight = 1.0!
        Line24.Name = "Line24"
        Line24.Top = 0.7858268!
        Line24.Width = 0!
        Line24.X1 = 9.49724!
        Line24.X2 = 9.49724!
        Line24.Y1 = 0.7858268!
        Line24.Y2 = 1.301968!
        '
        'Line23
        '
        Line23.Height = 0.5161412!
        Line23.Left = 9.200784!
        Line23.LineWeight = 1.0!
        Line23.Name = "Line23"
        Line23.Top = 0.7858268!
        Line23.Width = 0!
        Line23.X1 = 9.200784!
        Line23.X2 = 9.200784!
        Line23.Y1 = 0.7858268!
        Line23.Y2 = 1.301968!
        '
        'Line26
        '
        Line26.Height = 0.5161412!
        Line26.Left = 9.793696!
        Line26.LineWeight = 1.0!
        Line26.Name = "Line26"
        Line26.Top = 0.7858268!
        Line26.Width = 0!
        Line26.X1 = 9.793696!
        Line26.X2 = 9.793696!
        Line26.Y1 = 0.7858268!
        Line26.Y2 = 1.301968!
        '
        'Line27
        '
        Line27.Height = 0.7034308!
        Line27.Left = 10.38661!
        Line27.LineWeight = 1.0!
        Line27.Name = "Line27"
        Line27.Top = 0.5984252!
        Line27.Width = 0!
        Line27.X1 = 10.38661!
        Line27.X2 = 10.38661!
        Line27.Y1 = 0.5984252!
        Line27.Y2 = 1.301856!
        '
        'TextBox49
        '
        TextBox49.DataField = "今年度前年数"
        TextBox49.Height = 0.3287402!
        TextBox49.Left = 3.339764!
        TextBox49.Name = "TextBox49"
        TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        TextBox49.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox49.Text = "99"
        TextBox49.Top = 0.9732284!
        TextBox49.Width = 0.2964564!
        '
        'TextBox50
        '
        TextBox50.DataField = "今年度本年数"
        TextBox50.Height = 0.3287402!
        TextBox50.Left = 3.63622!
        TextBox50.Name = "TextBox50"
        TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        TextBox50.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox50.Text = "99"
        TextBox50.Top = 0.9732284!
        TextBox50.Width = 0.2964564!
        '
        'TextBox51
        '
        TextBox51.DataField = "今年度合計"
        TextBox51.Height = 0.3287402!
        TextBox51.Left = 3.932675!
        TextBox51.Name = "TextBox51"
        TextBox51.OutputFormat = resources.GetString("TextBox51.OutputFormat")
        TextBox51.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        TextBox51.Text = "99"
        TextBox51.Top = 0.9732284!
        TextBox51.Width = 0.4212599!
        '
        'Line99
        '
        Line99.Height = 0.7034308!
        Line99.Left = 3.339764!
        Line99.LineWeight = 1.0!
        Line99.Name = "Line99"
        Line99.Top = 0.5984252!
        Line99.Width = 0!
        Line99.X1 = 3.339764!
        Line99.X2 = 3.339764!
        Line99.Y1 = 0.5984252!
        Line99.Y2 = 1.301856!
        '
        'Line100
        '
        Line100.Height = 0.5161412!
        Line100.Left = 3.63622!
        Line100.LineWeight = 1.0!
        Line100.Name = "Line100"
        Line100.Top = 0.7858268!
        Line100.Width = 0!
        Line100.X1 = 3.63622!
        Line100.X2 = 3.63622!
        Line100.Y1 = 0.7858268!
        Line100.Y2 = 1.301968!
        '
        'Line101
        '
        Line101.Height = 0.5161412!
        Line101.Left = 3.932675!
        Line101.LineWeight = 1.0!
        Line101.Name = "Line101"
        Line101.Top = 0.7858268!
        Line101.Width = 1.192093E-06!
        Line101.X1 = 3.932675!
        Line101.X2 = 3.932676!
        Line101.Y1 = 0.7858268!
        Line101.Y2 = 1.301968!
        '
        'lbl_残時間数_前
        '
        lbl_残時間数_前.Height = 0.1875!
        lbl_残時間数_前.HyperLink = Nothing
        lbl_残時間数_前.Left = 4.353934!
        lbl_残時間数_前.Name = "lbl_残時間数_前"
        lbl_残時間数_前.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        lbl_残時間数_前.Text = "残時間数"
        lbl_残時間数_前.Top = 0.7854331!
        lbl_残時間数_前.Width = 0.5921296!
        '
        'Line29
        '
        Line29.Height = 0!
        Line29.Left = 3.339764!
        Line29.LineWeight = 1.0!
        Line29.Name = "Line29"
        Line29.Top = 0.7858268!
        Line29.Width = 7.046846!
        Line29.X1 = 3.339764!
        Line29.X2 = 10.38661!
        Line29.Y1 = 0.7858268!
        Line29.Y2 = 0.7858268!
        '
        'txt_残時間数_前
        '
        txt_残時間数_前.DataField = "今年度残時間数"
        txt_残時間数_前.Height = 0.3287402!
        txt_残時間数_前.Left = 4.353937!
        txt_残時間数_前.Name = "txt_残時間数_前"
        txt_残時間数_前.OutputFormat = resources.GetString("txt_残時間数_前.OutputFormat")
        txt_残時間数_前.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        txt_残時間数_前.Text = "99"
        txt_残時間数_前.Top = 0.9732284!
        txt_残時間数_前.Width = 0.5921264!
        '
        'Line1
        '
        Line1.Height = 0!
        Line1.Left = 0.07125985!
        Line1.LineWeight = 1.0!
        Line1.Name = "Line1"
        Line1.Top = 1.301969!
        Line1.Width = 10.31535!
        Line1.X1 = 0.07125985!
        Line1.X2 = 10.38661!
        Line1.Y1 = 1.301969!
        Line1.Y2 = 1.301969!
        '
        'Line102
        '
        Line102.Height = 0.5161412!
        Line102.Left = 4.353934!
        Line102.LineWeight = 1.0!
        Line102.Name = "Line102"
        Line102.Top = 0.7858268!
        Line102.Width = 9.536743E-07!
        Line102.X1 = 4.353934!
        Line102.X2 = 4.353935!
        Line102.Y1 = 0.7858268!
        Line102.Y2 = 1.301968!
        '
        'TextBox3
        '
        TextBox3.DataField = "月名1"
        TextBox3.Height = 0.1875!
        TextBox3.Left = 4.946064!
        TextBox3.Name = "TextBox3"
        TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        TextBox3.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox3.Text = "99"
        TextBox3.Top = 0.7858268!
        TextBox3.Width = 0.2964564!
        '
        'TextBox48
        '
        TextBox48.DataField = "月名2"
        TextBox48.Height = 0.1875!
        TextBox48.Left = 5.24252!
        TextBox48.Name = "TextBox48"
        TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        TextBox48.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox48.Text = "99"
        TextBox48.Top = 0.7858268!
        TextBox48.Width = 0.2964564!
        '
        'TextBox53
        '
        TextBox53.DataField = "月名8"
        TextBox53.Height = 0.1875!
        TextBox53.Left = 7.02126!
        TextBox53.Name = "TextBox53"
        TextBox53.OutputFormat = resources.GetString("TextBox53.OutputFormat")
        TextBox53.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox53.Text = "99"
        TextBox53.Top = 0.7858268!
        TextBox53.Width = 0.2964564!
        '
        'TextBox54
        '
        TextBox54.DataField = "月名3"
        TextBox54.Height = 0.1875!
        TextBox54.Left = 5.538977!
        TextBox54.Name = "TextBox54"
        TextBox54.OutputFormat = resources.GetString("TextBox54.OutputFormat")
        TextBox54.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox54.Text = "99"
        TextBox54.Top = 0.7858268!
        TextBox54.Width = 0.2964564!
        '
        'TextBox55
        '
        TextBox55.DataField = "月名5"
        TextBox55.Height = 0.1875!
        TextBox55.Left = 6.127953!
        TextBox55.Name = "TextBox55"
        TextBox55.OutputFormat = resources.GetString("TextBox55.OutputFormat")
        TextBox55.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox55.Text = "99"
        TextBox55.Top = 0.7858268!
        TextBox55.Width = 0.2964564!
        '
        'TextBox56
        '
        TextBox56.DataField = "月名9"
        TextBox56.Height = 0.1875!
        TextBox56.Left = 7.317717!
        TextBox56.Name = "TextBox56"
        TextBox56.OutputFormat = resources.GetString("TextBox56.OutputFormat")
        TextBox56.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox56.Text = "99"
        TextBox56.Top = 0.7858268!
        TextBox56.Width = 0.2964564!
        '
        'TextBox57
        '
        TextBox57.DataField = "月名4"
        TextBox57.Height = 0.1875!
        TextBox57.Left = 5.831496!
        TextBox57.Name = "TextBox57"
        TextBox57.OutputFormat = resources.GetString("TextBox57.OutputFormat")
        TextBox57.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox57.Text = "99"
        TextBox57.Top = 0.7858268!
        TextBox57.Width = 0.2964564!
        '
        'TextBox58
        '
        TextBox58.DataField = "月名7"
        TextBox58.Height = 0.1875!
        TextBox58.Left = 6.724803!
        TextBox58.Name = "TextBox58"
        TextBox58.OutputFormat = resources.GetString("TextBox58.OutputFormat")
        TextBox58.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox58.Text = "99"
        TextBox58.Top = 0.7858268!
        TextBox58.Width = 0.2964564!
        '
        'TextBox59
        '
        TextBox59.DataField = "月名6"
        TextBox59.Height = 0.1875!
        TextBox59.Left = 6.428347!
        TextBox59.Name = "TextBox59"
        TextBox59.OutputFormat = resources.GetString("TextBox59.OutputFormat")
        TextBox59.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox59.Text = "99"
        TextBox59.Top = 0.7858268!
        TextBox59.Width = 0.2964564!
        '
        'Line9
        '
        Line9.Height = 0.7034308!
        Line9.Left = 4.946064!
        Line9.LineWeight = 1.0!
        Line9.Name = "Line9"
        Line9.Top = 0.5984252!
        Line9.Width = 0!
        Line9.X1 = 4.946064!
        Line9.X2 = 4.946064!
        Line9.Y1 = 0.5984252!
        Line9.Y2 = 1.301856!
        '
        'Line12
        '
        Line12.Height = 0.5161412!
        Line12.Left = 5.242519!
        Line12.LineWeight = 1.0!
        Line12.Name = "Line12"
        Line12.Top = 0.7858268!
        Line12.Width = 9.536743E-07!
        Line12.X1 = 5.242519!
        Line12.X2 = 5.24252!
        Line12.Y1 = 0.7858268!
        Line12.Y2 = 1.301968!
        '
        'Line15
        '
        Line15.Height = 0.5161412!
        Line15.Left = 5.538976!
        Line15.LineWeight = 1.0!
        Line15.Name = "Line15"
        Line15.Top = 0.7858268!
        Line15.Width = 9.536743E-07!
        Line15.X1 = 5.538976!
        Line15.X2 = 5.538977!
        Line15.Y1 = 0.7858268!
        Line15.Y2 = 1.301968!
        '
        'Line16
        '
        Line16.Height = 0.5161412!
        Line16.Left = 5.835433!
        Line16.LineWeight = 1.0!
        Line16.Name = "Line16"
        Line16.Top = 0.7858268!
        Line16.Width = 9.536743E-07!
        Line16.X1 = 5.835433!
        Line16.X2 = 5.835434!
        Line16.Y1 = 0.7858268!
        Line16.Y2 = 1.301968!
        '
        'Line13
        '
        Line13.Height = 0.5161412!
        Line13.Left = 6.127953!
        Line13.LineWeight = 1.0!
        Line13.Name = "Line13"
        Line13.Top = 0.7858268!
        Line13.Width = 9.536743E-07!
        Line13.X1 = 6.127953!
        Line13.X2 = 6.127954!
        Line13.Y1 = 0.7858268!
        Line13.Y2 = 1.301968!
        '
        'Line14
        '
        Line14.Height = 0.5161412!
        Line14.Left = 6.428346!
        Line14.LineWeight = 1.0!
        Line14.Name = "Line14"
        Line14.Top = 0.7858268!
        Line14.Width = 1.907349E-06!
        Line14.X1 = 6.428346!
        Line14.X2 = 6.428348!
        Line14.Y1 = 0.7858268!
        Line14.Y2 = 1.301968!
        '
        'Line11
        '
        Line11.Height = 0.5161412!
        Line11.Left = 6.724803!
        Line11.LineWeight = 1.0!
        Line11.Name = "Line11"
        Line11.Top = 0.7858268!
        Line11.Width = 0!
        Line11.X1 = 6.724803!
        Line11.X2 = 6.724803!
        Line11.Y1 = 0.7858268!
        Line11.Y2 = 1.301968!
        '
        'Line10
        '
        Line10.Height = 0.5161412!
        Line10.Left = 7.021259!
        Line10.LineWeight = 1.0!
        Line10.Name = "Line10"
        Line10.Top = 0.7858268!
        Line10.Width = 9.536743E-07!
        Line10.X1 = 7.021259!
        Line10.X2 = 7.02126!
        Line10.Y1 = 0.7858268!
        Line10.Y2 = 1.301968!
        '
        'Line17
        '
        Line17.Height = 0.5161412!
        Line17.Left = 7.317718!
        Line17.LineWeight = 1.0!
        Line17.Name = "Line17"
        Line17.Top = 0.7858268!
        Line17.Width = 9.536743E-07!
        Line17.X1 = 7.317718!
        Line17.X2 = 7.317719!
        Line17.Y1 = 0.7858268!
        Line17.Y2 = 1.301968!
        '
        'TextBox60
        '
        TextBox60.DataField = "月名11"
        TextBox60.Height = 0.1875!
        TextBox60.Left = 7.910631!
        TextBox60.Name = "TextBox60"
        TextBox60.OutputFormat = resources.GetString("TextBox60.OutputFormat")
        TextBox60.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox60.Text = "99"
        TextBox60.Top = 0.7858268!
        TextBox60.Width = 0.2964564!
        '
        'TextBox61
        '
        TextBox61.DataField = "月名10"
        TextBox61.Height = 0.1875!
        TextBox61.Left = 7.614174!
        TextBox61.Name = "TextBox61"
        TextBox61.OutputFormat = resources.GetString("TextBox61.OutputFormat")
        TextBox61.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox61.Text = "99"
        TextBox61.Top = 0.7858268!
        TextBox61.Width = 0.2964564!
        '
        'TextBox62
        '
        TextBox62.DataField = "月名12"
        TextBox62.Height = 0.1875!
        TextBox62.Left = 8.20945!
        TextBox62.Name = "TextBox62"
        TextBox62.OutputFormat = resources.GetString("TextBox62.OutputFormat")
        TextBox62.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle"
        TextBox62.Text = "99"
        TextBox62.Top = 0.7858268!
        TextBox62.Width = 0.2964564!
        '
        'Line18
        '
        Line18.Height = 0.5161412!
        Line18.Left = 7.614173!
        Line18.LineWeight = 1.0!
        Line18.Name = "Line18"
        Line18.Top = 0.7858268!
        Line18.Width = 9.536743E-07!
        Line18.X1 = 7.614173!
        Line18.X2 = 7.614174!
        Line18.Y1 = 0.7858268!
        Line18.Y2 = 1.301968!
        '
        'Line19
        '
        Line19.Height = 0.5161412!
        Line19.Left = 7.910629!
        Line19.LineWeight = 1.0!
        Line19.Name = "Line19"
        Line19.Top = 0.7858268!
        Line19.Width = 2.384186E-06!
        Line19.X1 = 7.910629!
        Line19.X2 = 7.910631!
        Line19.Y1 = 0.7858268!
        Line19.Y2 = 1.301968!
        '
        'Line20
        '
        Line20.Height = 0.5161412!
        Line20.Left = 8.207088!
        Line20.LineWeight = 1.0!
        Line20.Name = "Line20"
        Line20.Top = 0.7858268!
        Line20.Width = 0!
        Line20.X1 = 8.207088!
        Line20.X2 = 8.207088!
        Line20.Y1 = 0.7858268!
        Line20.Y2 = 1.301968!
        '
        'Line21
        '
        Line21.Height = 0.5161412!
        Line21.Left = 8.503544!
        Line21.LineWeight = 1.0!
        Line21.Name = "Line21"
        Line21.Top = 0.7858268!
        Line21.Width = 0!
        Line21.X1 = 8.503544!
        Line21.X2 = 8.503544!
        Line21.Y1 = 0.7858268!
        Line21.Y2 = 1.301968!
        '
        'Line28
        '
        Line28.Height = 0!
        Line28.Left = 0.07125984!
        Line28.LineWeight = 1.0!
        Line28.Name = "Line28"
        Line28.Top = 0.9732284!
        Line28.Width = 10.31535!
        Line28.X1 = 0.07125984!
        Line28.X2 = 10.38661!
        Line28.Y1 = 0.9732284!
        Line28.Y2 = 0.9732284!
        '
        'Line31
        '
        Line31.Height = 0!
        Line31.Left = 0.07125998!
        Line31.LineWeight = 1.0!
        Line31.Name = "Line31"
        Line31.Top = 1.456693!
        Line31.Width = 9.821264!
        Line31.X1 = 0.07125998!
        Line31.X2 = 9.892525!
        Line31.Y1 = 1.456693!
        Line31.Y2 = 1.456693!
        '
        'PageFooter
        '
        PageFooter.Height = 0!
        PageFooter.Name = "PageFooter"
        '
        'rptYKU0811_有給管理簿_個人
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.42322!
        Me.Sections.Add(PageHeader)
        Me.Sections.Add(Detail)
        Me.Sections.Add(PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(txt_月名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_出勤時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_口座番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_口座種別名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_支店名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_銀行名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_1日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_付与基準日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_年度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_印刷日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_MaxPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_年度開始, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_年度終了, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lbl_残時間数_後, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_残時間数_後, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lbl_残時間数_前, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txt_残時間数_前, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
