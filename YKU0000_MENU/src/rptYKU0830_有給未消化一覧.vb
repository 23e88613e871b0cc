' Builds a list of employees who have used fewer than five paid-leave days since their latest
' grant, for a report whose properties must all be set before it runs. When the report starts, it
' turns the designated yyyyMMdd date into a month and steps back 5, 8 or 10 months according to
' the extraction period. It then selects employees in the chosen print range whose latest grant
' date is on or before that cutoff. For each of them, days and hours used between the grant date
' and the system date are summed from the paid-leave table, and the hours are converted to days
' through a leave-management class. Rows with less than five days used are kept together with the
' shortfall, and the resulting table becomes the report's data source; if it is empty, the no-data
' event sets a flag the caller can read back.
Option Explicit On

''' <summary>
''' 年次有給休暇5日未消化社員一覧表
''' </summary>
''' <remarks></remarks>
Public Class rptYKU0830_有給未消化一覧

#Region " 列挙体定義 "
    ''' <summary>
    ''' 印刷範囲区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum EN_印刷範囲TYPE
        e在職者全員 = 0                     'セット後、変更することなし。
        e在職者範囲 = 1                     'セット後、変更することなし。
        e部署 = 2                           'セット後、変更することなし。
        e退職者範囲 = 3                     'セット後、変更することなし。
    End Enum

    ''' <summary>
    ''' ReportStart turns these values into a cutoff 5, 8 or 10 months before the designated month,
    ''' respectively.
    ''' </summary>
    Public Enum EN_抽出期間
        e6ヶ月 = 0
        e9ヶ月 = 1
        e11ヶ月 = 2
    End Enum
#End Region

#Region " 構造体定義 "
    ''
    Private Structure STRUCT_LOCAL
        ''' <summary>
        ''' Settings collected through the write-only properties and read when the report starts;
        ''' none are validated, so they must be assigned before the report runs.
        ''' </summary>
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int印刷範囲 As EN_印刷範囲TYPE
        Dim dteシステム日付 As DateTime
        ''' <summary>
        ''' A date packed as a yyyyMMdd integer, such as 20240315, turned into a date by formatting
        ''' it as 0000/00/00 (2024/03/15).
        ''' </summary>
        Dim int指定日 As Integer
        Dim int部署CD As Integer
        Dim int指定月数 As Integer
        Dim strFONT名 As String
        Dim intFONTSIZE As Integer
        Dim int抽出期間 As EN_抽出期間
        ''' <summary>
        ''' Comma-separated employee numbers, optionally quoted, used by the two range print modes.
        ''' </summary>
        Dim str選択社員 As String
    End Structure
#End Region


#Region " メンバー "
    '
    Private m_Local As STRUCT_LOCAL       'ローカル構造体

    ''' <summary>
    ''' Set only by the NoData event and exposed through NoPrintData.
    ''' </summary>
    Private m_NoPrintData As Boolean = False       'ブレークでコントロール
    Private m_isLastPage As Boolean = False        'ブレークでコントロール
    Private m_isAllVisibleFalse As Boolean = False 'ブレークでコントロール
    Private m_intLastPage As Integer       '最終頁

#End Region

    ''' <summary>
    ''' Query helper used for every database read here; the ConnectionString property must be
    ''' assigned before ReportStart runs its queries.
    ''' </summary>
    Friend m_clsICF As New cls_PelnotraCommonFunction

#Region " プロパティ "
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            ' Kept locally as well because the leave-management and company classes created later
            ' take their connection string from here.
            m_Local.strConnectionString = Value

            m_clsICF.ConectionString = Value

        End Set
    End Property
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)

            m_Local.int会社CD = Value

        End Set
    End Property
    '
    ''' <summary>
    ''' 指定日
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property 指定日() As Integer
        Set(ByVal value As Integer)
            m_Local.int指定日 = value
        End Set
    End Property
    ''' <summary>
    ''' 指定月数
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property 指定月数() As Integer
        Set(ByVal value As Integer)
            m_Local.int指定月数 = value
        End Set
    End Property
    ''' <summary>
    ''' 印刷範囲
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property 印刷範囲() As EN_印刷範囲TYPE
        Set(ByVal value As EN_印刷範囲TYPE)
            m_Local.int印刷範囲 = value
        End Set
    End Property
    ''
    Public WriteOnly Property 選択社員() As String
        Set(ByVal Value As String)
            m_Local.str選択社員 = Value
        End Set
    End Property
    ''' <summary>
    ''' 部署CD
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property 部署CD() As Integer
        Set(ByVal value As Integer)
            m_Local.int部署CD = value
        End Set
    End Property
    ''
    ''' <summary>
    ''' 抽出期間
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property 抽出期間() As EN_抽出期間
        Set(ByVal value As EN_抽出期間)
            m_Local.int抽出期間 = value
        End Set
    End Property
    ''
    ''' <summary>
    ''' システム日付
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property システム日付() As DateTime
        Get
            システム日付 = m_Local.dteシステム日付
        End Get
        Set(ByVal value As DateTime)
            ' Its yyyyMMdd form is the end date of the usage sum; left at the default 0001/01/01
            ' it becomes 10101, which no record date is below, so every employee would show zero
            ' days used.
            m_Local.dteシステム日付 = value
        End Set
    End Property

    ''
    ''' <summary>
    ''' データの有無を取得する
    ''' [ReadOnly]
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            NoPrintData = m_NoPrintData
        End Get
    End Property
    ''
    ''' <summary>
    ''' FONT名
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property フォント名() As String
        Set(ByVal value As String)
            m_Local.strFONT名 = value
        End Set
    End Property
    ''
    ''' <summary>
    ''' FONTSIZE
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property フォントサイズ() As Integer
        Set(ByVal value As Integer)
            m_Local.intFONTSIZE = value
        End Set
    End Property
#End Region
    ''
    Private Sub rptYKU0830_有給未消化一覧_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' Raised when the data source bound in ReportStart has no rows.
        m_NoPrintData = True
    End Sub

    Private Sub rptYKU0830_有給未消化一覧_PageStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' Skips page work when there is nothing to print; nothing else is done here.
        If m_NoPrintData = True Then Return
    End Sub
    ''
    ''' <summary>
    ''' 報告書の開始時処理・ワーク書き込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub rptYKU0830_有給未消化一覧_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim strSQL As String = ""

        '--- 印刷日付
        '------------------------------------------------------------
        txt_印刷日.Text = Now.ToString("yyyy年MM月dd日(ddd)")
        '
        '指定月
        Dim dt指定月 = CDate(Format((m_Local.int指定日), "0000/00/00"))
        ' Only year and month are shown, e.g. 2024年3月, while the full date is kept for the cutoff
        ' and month-difference calculations.
        lbl_指定月.Text = dt指定月.ToString("yyyy年M月")
        '
        Dim dt付与月 As Date
        ' Cutoff for the latest grant date; e.g. designated date 2024/03/15 with the 6-month
        ' period gives 2023/10/15.
        Select Case m_Local.int抽出期間
            Case EN_抽出期間.e6ヶ月
                dt付与月 = dt指定月.AddMonths(-5)
                lbl_条件.Text = "付与日から６ヵ月以上"
            Case EN_抽出期間.e9ヶ月
                dt付与月 = dt指定月.AddMonths(-8)
                lbl_条件.Text = "付与日から６ヵ月以上"
            Case EN_抽出期間.e11ヶ月
                dt付与月 = dt指定月.AddMonths(-10)
                lbl_条件.Text = "付与日から６ヵ月以上"
        End Select
        '
        'ワークテーブル

        '作成用dataset
        Dim dtSet As New DataSet()
        ' Work table that becomes the data source; dates are held as formatted strings, amounts as
        ' decimals.
        dtSet.Tables.Add("work")
        With dtSet.Tables.Item("work")
            'カラム名,データタイプ,桁数
            .Columns.Add("部門名", System.Type.GetType("System.String"))
            .Columns.Add("社員No", System.Type.GetType("System.Int32"))
            .Columns.Add("氏名", System.Type.GetType("System.String"))
            .Columns.Add("入社年月日", System.Type.GetType("System.String"))
            .Columns.Add("付与基準日", System.Type.GetType("System.String"))
            .Columns.Add("付与年月日", System.Type.GetType("System.String"))
            .Columns.Add("累計使用日数", System.Type.GetType("System.Decimal"))
            .Columns.Add("未消化日数", System.Type.GetType("System.Decimal"))
            .Columns.Add("経過月", System.Type.GetType("System.Int32"))
        End With

        '
        strSQL = "SELECT 部署名,社員No,氏名,入社日付,最新付与日 "
        strSQL &= " FROM M_09_社員 "
        strSQL &= " LEFT JOIN M_03_部署 ON M_09_社員.会社CD=M_03_部署.会社CD AND M_09_社員.部署CD=M_03_部署.部署CD  "
        strSQL &= " WHERE "
        ' Values are written straight into the SQL text; employee lists pass through Get_社員NoIN句,
        ' which lets only integers through.
        strSQL &= " M_09_社員.会社CD=" & CStr(m_Local.int会社CD)
        '
        '印刷範囲
        '
        Select Case m_Local.int印刷範囲
            ' Active employees have 退職日付 = 0 and retired ones a positive value; the department
            ' mode applies no retirement filter.
            Case EN_印刷範囲TYPE.e在職者全員
                strSQL &= " AND 退職日付=0"
            Case EN_印刷範囲TYPE.e在職者範囲
                strSQL &= " AND 退職日付=0"
                strSQL &= " AND 社員No IN(" & Get_社員NoIN句(m_Local.str選択社員) & ")"
            Case EN_印刷範囲TYPE.e部署
                strSQL &= " AND M_09_社員.部署CD=" & CStr(m_Local.int部署CD)
            Case EN_印刷範囲TYPE.e退職者範囲
                strSQL &= " AND 退職日付>0"
                strSQL &= " AND 社員No IN(" & Get_社員NoIN句(m_Local.str選択社員) & ")"
        End Select
        ' Keeps only employees whose latest grant is at least the chosen period old; ordering by
        ' grant date lists the oldest grants first.
        strSQL &= " AND 最新付与日<=" & dt付与月.ToString("yyyyMMdd")
        strSQL &= " ORDER BY 最新付与日 "
        Dim ds名称 As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For Each dRow As DataRow In ds名称.Tables(0).Rows
            Dim dr As DataRow = dtSet.Tables(0).NewRow
            dr("部門名") = dRow("部署名").ToString
            dr("社員No") = dRow("社員No")
            dr("氏名") = dRow("氏名")
            ' Val then Format turns 20150401 into 2015/04/01; a value that is not a valid date
            ' leaves the column empty rather than failing.
            If IsDate(Format(Val(dRow("入社日付").ToString), "0000/00/00")) = True Then
                dr("入社年月日") = Format(Val(dRow("入社日付").ToString), "0000/00/00")
            End If
            If IsDate(Format(Val(dRow("最新付与日").ToString), "0000/00/00")) = True Then
                dr("付与年月日") = Format(Val(dRow("最新付与日").ToString), "0000/00/00")
            End If
            Dim dt付与年月日 = CDate(Format((dRow("最新付与日")), "0000/00/00"))
            ' DateDiff by month counts calendar-month boundaries, so a grant on 2023/10/01 against
            ' 2024/03/15 gives 5 whatever the days are.
            dr("経過月") = DateDiff(DateInterval.Month, dt付与年月日, dt指定月)
            ' Usage is counted from the latest grant date up to the system date, not up to the
            ' designated date.
            dr("累計使用日数") = Get_累計使用日数(CInt(dRow("社員No")), CInt(Val(dRow("最新付与日").ToString)), CInt(m_Local.dteシステム日付.ToString("yyyyMMdd")))
            ' Rows are added only when fewer than five days are used; e.g. 2.5 days used gives 2.5
            ' unconsumed, while 5 or more drops the employee.
            If dr("累計使用日数") - 5 < 0 Then
                dr("未消化日数") = Math.Abs(dr("累計使用日数") - 5)
                dtSet.Tables(0).Rows.Add(dr)
            End If
        Next

        ' Binding inside ReportStart is what feeds the detail section; an empty table leads to the
        ' NoData event.
        Me.DataSource = dtSet.Tables(0)
    End Sub
    ''
    ''' <summary>
    ''' 選択社員から数値の社員Noのみを取り出し、IN句用のリストを作成する
    ''' </summary>
    ''' <param name="strList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get_社員NoIN句(ByVal strList As String) As String
        Dim lst As New List(Of String)
        If strList Is Nothing Then Return ""
        ' Each item is trimmed of spaces and single quotes and kept only if it parses as an
        ' integer, so "'12', 34,abc" becomes "12,34"; Nothing gives an empty string.
        For Each strItem As String In strList.Split(","c)
            Dim intNo As Integer
            If Integer.TryParse(strItem.Trim(" "c, "'"c), intNo) Then
                lst.Add(CStr(intNo))
            End If
        Next
        Return String.Join(",", lst)
    End Function
    ''
    Private Function Get_累計使用日数(int社員No As Integer, int開始日付 As Integer, int終了日付 As Integer) As Decimal
        ' Both ends of the date range are inclusive yyyyMMdd integers, and deleted records are
        ' excluded.
        Get_累計使用日数 = 0
        '付与基準日から本日までのデータを読んで使用日数・使用時間数を取得
        Dim strSQL As String = "SELECT * FROM D_10_有給情報 "
        strSQL &= " WHERE"
        strSQL &= " 会社CD=" & CStr(m_Local.int会社CD)
        strSQL &= " AND 日付>=" & CStr(int開始日付)
        strSQL &= " AND 日付<=" & CStr(int終了日付)
        strSQL &= " AND DATA区分 IN(" & CStr(cls_YKU.EN_有給DATA区分CD.e初期DATA) & "," & CStr(cls_YKU.EN_有給DATA区分CD.e有給利用DATA) & "," & CStr(cls_YKU.EN_有給DATA区分CD.e有給利用DATA) & ")"
        strSQL &= " AND 社員No=" & CStr(int社員No)
        strSQL &= " AND 削除済FLG=0"
        '合計に使用
        Dim decWork1 As Decimal = 0
        Dim decWork2 As Decimal = 0
        '
        Dim ds名称 As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For Each dRow As DataRow In ds名称.Tables(0).Rows
            ' Initial rows keep their totals in the 本年使用 columns, usage rows in 使用日数 and 使用時間数;
            ' Val reads a blank value as 0.
            If dRow("DATA区分") = cls_YKU.EN_有給DATA区分CD.e初期DATA Then
                decWork1 += Val(dRow("本年使用日数").ToString)
                decWork2 += Val(dRow("本年使用時間").ToString)
            Else
                decWork1 += Val(dRow("使用日数").ToString)
                decWork2 += Val(dRow("使用時間数").ToString)
            End If
        Next
        ds名称.Dispose()
        ds名称 = Nothing

        Get_累計使用日数 = decWork1
        ' Hours are summed first and converted once, passing the employee number; CInt rounds
        ' fractional hours to the nearest integer, halves to even, before conversion.
        If decWork2 > 0 Then
            Dim decWork As Decimal = 0
            Dim clsYKKC As New cls_有給管理
            With clsYKKC
                .ConnectionString = m_Local.strConnectionString
                .会社CD = m_Local.int会社CD
                decWork = .Get_時間日数換算(int社員No, CInt(decWork2))
            End With
            Get_累計使用日数 += decWork
        End If
    End Function
    ''            
    ''' <summary>
    ''' 有給日数の設定
    ''' </summary>
    ''' <param name="dRow"></param>
    ''' <remarks></remarks>
    Private Sub Set_有給日数(ByRef dRow As DataRow)
        '指定月
        Dim dteBASE As Date = CDate(Format(m_Local.int指定日, "0000/00/00"))
        ' Window start six months before the base date; a grant found between it and the base date
        ' marks the row passed in, which must have 社員No and 付与 columns.
        Dim dteFUYOU As Date = dteBASE.AddMonths(-6)
        '前年度付与日
        Dim dteZENDO As Date = dteFUYOU.AddYears(-1)
        '前年度繰越日数
        Dim decZKDATE As Decimal = 0
        '前年度繰越時間
        Dim decZKTIME As Decimal = 0
        '前年度残日数
        Dim decZNDATE As Decimal = 0
        '前年度残時間
        Dim decZNTIME As Decimal = 0
        '本年度繰越日数
        Dim decHKDATE As Decimal = 0
        '本年度繰越時間
        Dim decHKTIME As Decimal = 0
        '本年度残日数
        Dim decHNDATE As Decimal = 0
        '本年度残時間
        Dim decHNTIME As Decimal = 0
        '
        '時間日数換算情報(会社共通情報から所定労働時間と時間単位を取得 初期値登録済の場合、初期値登録時の所定労働時間、時間単位を取得)
        Dim clsKyoutuu As New cls_YKU会社
        With clsKyoutuu
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .Read(0)
        End With
        '
        '有給データの会社CD,指定月以前、データ区分初期のデータを読み込み代入
        Dim strSQL As String = "SELECT TOP 1 * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & CStr(m_Local.int会社CD)
        strSQL &= " AND 日付<=" & dteBASE.ToString("yyyyMMdd")
        strSQL &= " AND DATA区分=" & CStr(cls_YKU.EN_有給DATA区分CD.e付与DATA)
        strSQL &= " AND 社員No=" & dRow("社員No")
        strSQL &= " "
        strSQL &= " ORDER BY "
        strSQL &= " 日付 DESC"
        '
        Dim dsKD As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If dsKD.Tables(0).Rows.Count > 0 Then
            Dim dRowWork As DataRow = dsKD.Tables(0).Rows(0)
            '前年度繰越日数
            decZKDATE = Val(dRowWork("繰越残日数").ToString)
            '前年度繰越時間
            decZKTIME = Val(dRowWork("繰越残時間").ToString)
            '本年度繰越日数
            decZNDATE = Val(dRowWork("本年残日数").ToString)
            '本年度繰越時間
            decZNTIME = Val(dRowWork("本年残時間").ToString)
            dteZENDO = CDate(Format(dRowWork("日付"), "0000/00/00"))
            '当年度付与チェック
            If dteFUYOU.ToString("yyyyMMdd") <= Val(dRowWork("日付").ToString) AndAlso Val(dRowWork("日付").ToString) <= dteBASE.ToString("yyyyMMdd") Then
                dRow("付与") = "〇"
                '付与日セット
                dteFUYOU = CDate(Format(Val(dRowWork("日付").ToString), "0000/00/00"))
            End If
        End If
        ' The query result is released once its values have been copied into locals.
        dsKD.Dispose()
        dsKD = Nothing

    End Sub
    ''
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' No per-row formatting is done; the check only exits early when there is no data.
        If m_NoPrintData = True Then Return

    End Sub

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    End Sub

End Class
