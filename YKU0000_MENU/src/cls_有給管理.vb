' Keeps one employee's paid-leave records in table D_10_有給情報 and works out balances from them,
' with rows told apart by DATA区分 as initial-balance, grant or usage data. The caller fills m_Local
' through the write-only properties, and every method reads that shared state; Write_使用DATA,
' Get_使用日数 and Get_前回付与DATA also overwrite its grant dates, so later calls see the changed values.
' A grant is built by reading the previous grant's balances (Get_前回付与DATA), summing usage since
' then (Get_本年消化DATA), reducing the carry-over per the company's 有給取得方法 and then writing the row.
' A balance on a date comes from the newest initial or grant row within two years, less the usage
' after it (Get_期間集計, Calc_時間計算マイナス). Save_有給利用DATA replaces a month of usage and puts the old
' rows back when the resulting balance falls below zero.
Option Explicit On

Public Class cls_有給管理

#Region "定数"
    Private Const CN_初年度翌年月 = 12
#End Region

#Region "Structure"
    ''' <summary>
    ''' One instance per class object holds every value set through the properties plus the dates
    ''' that methods write back, so all methods share it.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        '初期値
        Public int会社CD As Integer                 '会社CD

        Public strConnectionString As String

        '画面制御用
        Public blnChangeFlg As Boolean
        Public blnDataLoad As Boolean
        Public intMode As Integer                    'MENU参照可能MODEに利用
        '本体
        Public int社員No As Integer
        Public str氏名 As String
        ''' <summary>
        ''' Integer date in yyyyMMdd form such as 20240401; it is the grant date written by the
        ''' grant methods and the exclusive upper bound when usage is summed; 0 makes Create_初期DATA
        ''' and Get_前回付与DATA stop at once.
        ''' </summary>
        Public int最終付与日 As Integer
        ''' <summary>
        ''' Inclusive lower bound for Get_本年消化DATA; filled by Get_前回付与DATA or Get_使用日数, otherwise it
        ''' keeps its last value.
        ''' </summary>
        Public int前回付与日 As Integer
        ''' <summary>
        ''' Reference day for Set_付与日, which steps grant dates forward until they pass this date.
        ''' </summary>
        Public dteシステム日付 As Date
        Public dec繰越残日数 As Decimal
        Public dec繰越残時間 As Decimal
        Public dec本年使用日数 As Decimal
        Public dec本年使用時間 As Decimal
        Public dec本年残日数 As Decimal
        Public dec本年残時間 As Decimal
        ''' <summary>
        ''' Sequence key of initial and usage rows; the grant and usage writes turn 0 into 1 and
        ''' leave that 1 stored here.
        ''' </summary>
        Public int連番 As Integer

        Public bln更新 As Boolean                   'データが変化あり時にTRUE
    End Structure
#End Region

#Region "変数"
    '----------------------------------------------------------------------------
    Private m_Local As STRUCT_LOCAL             '構造体
    '----------------------------------------------------------------------------
    Private m_clsICF As cls_PelnotraCommonFunction
    ''' <summary>
    ''' Company settings (有給取得方法, 有給付与タイミング, 有給一斉付与年月); Get_指定日残 and Set_付与日 call Read(0) on it
    ''' before use, so ConnectionString and 会社CD must be set first.
    ''' </summary>
    Private m_cls会社 As cls_YKU会社
#End Region

#Region "Constructor"
    Public Sub New()
        m_clsICF = New cls_PelnotraCommonFunction
        m_cls会社 = New cls_YKU会社
    End Sub
#End Region

#Region "Property"
    ''' <summary>
    ''' Must be set before any method runs: it reaches m_clsICF and m_cls会社 here, and every cls_従業員
    ''' or cls_YKU会社 made inside the methods copies it from m_Local.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
            m_cls会社.ConnectionString = value
        End Set
    End Property

    ''' <summary>
    ''' Also forwarded to m_cls会社, so its Read(0) picks up this company.
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
            m_cls会社.会社CD = value
        End Set
    End Property

    Public WriteOnly Property 社員No() As Integer
        Set(ByVal value As Integer)
            m_Local.int社員No = value
        End Set
    End Property
    Public WriteOnly Property 連番() As Integer
        Set(ByVal value As Integer)
            m_Local.int連番 = value
        End Set
    End Property
    Public WriteOnly Property 氏名() As String
        Set(ByVal value As String)
            m_Local.str氏名 = value
        End Set
    End Property
    ''' <summary>
    ''' Dates throughout are yyyyMMdd integers, compared numerically in the SQL, so 20240331 &lt;
    ''' 20240401 orders correctly.
    ''' </summary>
    Public WriteOnly Property 最終付与日() As Integer
        Set(ByVal value As Integer)
            m_Local.int最終付与日 = value
        End Set
    End Property
    Public WriteOnly Property 前回付与日() As Integer
        Set(ByVal value As Integer)
            m_Local.int前回付与日 = value
        End Set
    End Property
    Public WriteOnly Property システム日付() As Date
        Set(ByVal value As Date)
            m_Local.dteシステム日付 = value
        End Set
    End Property

    Public WriteOnly Property 繰越残日数() As Decimal
        Set(ByVal value As Decimal)
            m_Local.dec繰越残日数 = value
        End Set
    End Property
    Public WriteOnly Property 繰越残時間() As Decimal
        Set(ByVal value As Decimal)
            m_Local.dec繰越残時間 = value
        End Set
    End Property
    Public WriteOnly Property 本年使用日数() As Decimal
        Set(ByVal value As Decimal)
            m_Local.dec本年使用日数 = value
        End Set
    End Property
    Public WriteOnly Property 本年使用時間() As Decimal
        Set(ByVal value As Decimal)
            m_Local.dec本年使用時間 = value
        End Set
    End Property
    Public WriteOnly Property 本年残日数() As Decimal
        Set(ByVal value As Decimal)
            m_Local.dec本年残日数 = value
        End Set
    End Property
    Public WriteOnly Property 本年残時間() As Decimal
        Set(ByVal value As Decimal)
            m_Local.dec本年残時間 = value
        End Set
    End Property
#End Region

#Region "Method"
    ''' <summary>
    ''' Inserts or updates the initial-balance row of 社員No and 連番 from the balances held in m_Local,
    ''' with usage columns fixed at 0.
    ''' </summary>
    Public Sub Create_初期DATA()
        If m_Local.int最終付与日 = 0 Then Exit Sub
        ' With 日付 passed as 0, isData does not filter on date, so any initial row with this 連番
        ' sends control to the update branch, which then moves its 日付 to 最終付与日.
        If isData(cls_YKU.EN_有給DATA区分CD.e初期DATA, m_Local.int連番, 0) = False Then
            Dim strSQL As String
            strSQL = "INSERT INTO D_10_有給情報("
            strSQL &= " 会社CD,日付,DATA区分,社員No,連番,"
            strSQL &= " 氏名,有給種別CD,使用日数,使用時間数,"
            strSQL &= " 繰越残日数,繰越残時間,"
            strSQL &= " 本年使用日数,本年使用時間,本年残日数,本年残時間,"
            strSQL &= " 削除済FLG,登録日,更新日,更新時間"
            strSQL &= " ) VALUES("
            strSQL &= m_Local.int会社CD & ","           '会社CD,
            strSQL &= m_Local.int最終付与日 & ","       '日付,
            strSQL &= cls_YKU.EN_有給DATA区分CD.e初期DATA & ","    'DATA区分,
            strSQL &= m_Local.int社員No & ","           '社員No,
            strSQL &= m_Local.int連番 & ","
            ' Single quotes in the name are doubled so that it stays inside the SQL string
            ' literal.
            strSQL &= "'" & Replace(m_Local.str氏名, "'", "''") & "',"      '氏名,
            strSQL &= "0,"                              '有給種別CD,
            strSQL &= "0,"                              '使用日数,
            strSQL &= "0,"                              '使用時間数,
            strSQL &= m_Local.dec繰越残日数 & ","       '繰越残日数,
            strSQL &= m_Local.dec繰越残時間 & ","       '繰越残時間,
            strSQL &= m_Local.dec本年使用日数 & ","     '本年使用日数,
            strSQL &= m_Local.dec本年使用時間 & ","     '本年使用時間,
            strSQL &= m_Local.dec本年残日数 & ","       '本年残日数,
            strSQL &= m_Local.dec本年残時間 & ","       '本年残時間,
            strSQL &= " "
            strSQL &= "0,"
            ' 登録日 is written only on insert; the update branch leaves the original registration
            ' date.
            strSQL &= Now.ToString("yyyyMMdd") & "," '登録日 ,
            strSQL &= Now.ToString("yyyyMMdd") & "," '更新日 ,
            strSQL &= Now.ToString("HHmmss") & "  "  '更新時間 
            strSQL &= " );"
            Try
                m_clsICF.ExecQuery(strSQL)
            Catch ex As Exception
                ' The error is shown with the failing SQL and then rethrown, so the caller still
                ' receives the exception.
                MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Create_初期DATA(1)]")
                Throw ex
            Finally
            End Try

        Else
            Dim strSQL As String
            ' Only the date, name, balances and update stamps change; 登録日, 削除済FLG and 有給種別CD keep
            ' their stored values.
            strSQL = "UPDATE D_10_有給情報 SET "
            strSQL &= "日付=" & m_Local.int最終付与日 & ","       '最終付与日
            strSQL &= "氏名='" & Replace(m_Local.str氏名, "'", "''") & "',"       '氏名
            strSQL &= "繰越残日数=" & m_Local.dec繰越残日数 & ","       '繰越残日数
            strSQL &= "繰越残時間=" & m_Local.dec繰越残時間 & ","       '繰越残時間
            strSQL &= "本年使用日数=" & m_Local.dec本年使用日数 & ","       '本年使用日数
            strSQL &= "本年使用時間=" & m_Local.dec本年使用時間 & ","       '本年使用時間
            strSQL &= "本年残日数=" & m_Local.dec本年残日数 & ","       '本年残日数
            strSQL &= "本年残時間=" & m_Local.dec本年残時間 & ","       '本年残時間
            strSQL &= "更新日=" & Now.ToString("yyyyMMdd") & ","      '更新日 ,
            strSQL &= "更新時間=" & Now.ToString("HHmmss")              '更新時間 
            strSQL &= " WHERE "
            strSQL &= " 会社CD=" & m_Local.int会社CD     '会社CD
            strSQL &= " AND DATA区分=" & cls_YKU.EN_有給DATA区分CD.e初期DATA    'DATA区分
            strSQL &= " AND 社員No=" & m_Local.int社員No     '社員No
            strSQL &= " AND 連番=" & m_Local.int連番     '連番
            Try
                m_clsICF.ExecQuery(strSQL)
            Catch ex As Exception
                MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Create_初期DATA(2)]")
                Throw ex
            Finally
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes one usage row (有給利用DATA) of 社員No on int日付 with 連番 (1 when not set): 1日 and 半日 go
    ''' to 使用日数, 1H to 7H to 使用時間数.
    ''' </summary>
    Public Sub Create_有給利用DATA(ByVal int日付 As Integer, ByVal int有給種別CD As cls_YKU.EN_有給種別CD)
        ' Both amounts start at 0, so a code matched by none of the cases writes a row with no
        ' days and no hours.
        Dim dec使用日数 As Decimal = 0
        Dim dec使用時間数 As Decimal = 0
        Select Case int有給種別CD
            Case cls_YKU.EN_有給種別CD.e1日
                dec使用日数 = 1
            Case cls_YKU.EN_有給種別CD.e半日
                dec使用日数 = 0.5D
            ' The numeric value of the code itself becomes 使用時間数, and the range test covers every
            ' value between e1H and e7H.
            Case cls_YKU.EN_有給種別CD.e1H To cls_YKU.EN_有給種別CD.e7H
                dec使用時間数 = int有給種別CD
        End Select
        ' Setting 連番 to 1 here changes m_Local, so later calls on this object also use 1.
        If m_Local.int連番 = 0 Then m_Local.int連番 = 1
        ' Parameters follow the column order; 削除済FLG is the literal 0, appending "" turns a
        ' Nothing name into an empty string, and the three stamps are today's date twice and the
        ' time as HHmmss integers.
        m_clsICF.ExecQuery("INSERT INTO D_10_有給情報 (会社CD,日付,DATA区分,社員No,連番,氏名,有給種別CD,使用日数,使用時間数," &
                           "削除済FLG,登録日,更新日,更新時間) VALUES (?,?,?,?,?,?,?,?,?,0,?,?,?)",
                           m_Local.int会社CD, int日付, CInt(cls_YKU.EN_有給DATA区分CD.e有給利用DATA), m_Local.int社員No, m_Local.int連番,
                           m_Local.str氏名 & "", CInt(int有給種別CD), dec使用日数, dec使用時間数,
                           CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("HHmmss")))
    End Sub

    ''' <summary>Usage rows (日付, 有給種別CD) of 社員No in the month starting dte年月.</summary>
    Public Function Get_有給利用DATA(ByVal dte年月 As Date) As DataTable
        ' Expects dte年月 to be a month's first day: 2024-02-01 gives 日付 from 20240201 to 20240229,
        ' one day before the same day next month.
        Dim strSQL As String = "SELECT 日付,有給種別CD FROM D_10_有給情報 WHERE 会社CD=? AND 社員No=? AND DATA区分=? AND 日付>=? AND 日付<=? AND 削除済FLG=0 ORDER BY 日付"
        ' Only undeleted usage rows are returned, ordered by date, as the first table of the
        ' result set.
        Return m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", m_Local.int会社CD, m_Local.int社員No, CInt(cls_YKU.EN_有給DATA区分CD.e有給利用DATA),
                                        CInt(dte年月.ToString("yyyyMMdd")), CInt(dte年月.AddMonths(1).AddDays(-1).ToString("yyyyMMdd"))).Tables(0)
    End Function

    ''' <summary>
    ''' Writes tbl新 (日付, 有給種別CD) as the usage rows of 社員No in the month starting dte年月 in place of
    ''' the month's earlier ones (有給個別入力, 有給一括入力). The balance at the month end is then taken by
    ''' Get_指定日残; if it is below 0, or leave is marked with no grant to take it from, the earlier
    ''' rows are put back. Hours need the employee's daily working time, which turns them into days.
    ''' Returns "" once written, else why it was refused.
    ''' </summary>
    Public Function Save_有給利用DATA(ByVal dte年月 As Date, ByVal tbl新 As DataTable) As String
        ' The month's current rows are captured before anything is written so they can be restored
        ' if the new set is refused.
        Dim tbl旧 As DataTable = Get_有給利用DATA(dte年月)
        Dim cls従業員 As New cls_従業員
        cls従業員.ConnectionString = m_Local.strConnectionString
        cls従業員.会社CD = m_Local.int会社CD
        cls従業員.Read(m_Local.int社員No)
        ' Every row whose code is at most e7H's value counts as an hourly entry here, and such
        ' entries are refused when the employee has no daily working hours, before anything is
        ' written.
        If tbl新.Select("有給種別CD<=" & CInt(cls_YKU.EN_有給種別CD.e7H)).Length > 0 AndAlso cls従業員.日所定労働時間 = 0 Then
            Return "日所定労働時間が設定されていないため、時間単位の有給は登録できません"
        End If

        ' The new rows are written first so that the balance check below sees them together with
        ' the later grants that Write_使用DATA recomputes.
        Call Write_使用DATA(dte年月, tbl新)
        Dim dte末日 As Date = dte年月.AddMonths(1).AddDays(-1)
        Dim dec前年 As Decimal = 0
        Dim dec本年 As Decimal = 0
        Dim dec時間 As Decimal = 0
        ' Usage on the month-end date itself is included (last argument True); dec時間 is returned
        ' but not used in the check.
        Get_指定日残(CInt(dte末日.ToString("yyyyMMdd")), dec前年, dec本年, dec時間, True)
        ' Example: 前年 2 and 本年 -0.5 sum to 1.5 and pass; the second test refuses any non-empty
        ' month when Is付与 finds no initial or grant row within two years before month end.
        If dec前年 + dec本年 < 0 OrElse (tbl新.Rows.Count > 0 AndAlso Is付与(dte末日) = False) Then
            ' Writing the old rows back also reruns the later-grant recomputation, returning those
            ' grants to their earlier figures.
            Call Write_使用DATA(dte年月, tbl旧)
            Return "有給の残りを超えるため登録できません"
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Replaces the usage rows of 社員No in the month starting dte年月 with tbl (日付, 有給種別CD), then
    ''' recomputes the carried balance of the later grants (Update_付与DATA), which count the usage before them.
    ''' </summary>
    Private Sub Write_使用DATA(ByVal dte年月 As Date, ByVal tbl As DataTable)
        ' First and last day of the month as yyyyMMdd integers; the last day is one day before the
        ' same day next month.
        Dim int開始 As Integer = CInt(dte年月.ToString("yyyyMMdd"))
        Dim int終了 As Integer = CInt(dte年月.AddMonths(1).AddDays(-1).ToString("yyyyMMdd"))
        ' The delete does not test 削除済FLG, so deleted usage rows in the month are removed too.
        m_clsICF.ExecQuery("DELETE FROM D_10_有給情報 WHERE 会社CD=? AND 社員No=? AND DATA区分=? AND 日付>=? AND 日付<=?",
                           m_Local.int会社CD, m_Local.int社員No, CInt(cls_YKU.EN_有給DATA区分CD.e有給利用DATA), int開始, int終了)
        ' Each row is inserted through Create_有給利用DATA under the current 連番 (1 when it was 0).
        For Each dRow As DataRow In tbl.Rows
            Create_有給利用DATA(CInt(dRow("日付")), CInt(dRow("有給種別CD")))
        Next

        ' Grants dated after the month start are recomputed in ascending date order, because each
        ' Update_付与DATA reads the grant before it, which may just have been rewritten.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT 日付 FROM D_10_有給情報 WHERE 会社CD=? AND 社員No=? AND DATA区分=? AND 日付>? AND 削除済FLG=0 ORDER BY 日付",
                                                     "t_Tmp", m_Local.int会社CD, m_Local.int社員No, CInt(cls_YKU.EN_有給DATA区分CD.e付与DATA), int開始)
        For Each dRow As DataRow In ds.Tables(0).Rows
            ' Update_付与DATA works on m_Local.int最終付与日, so it is pointed at each grant in turn and
            ' keeps the last grant's date afterwards.
            m_Local.int最終付与日 = CInt(dRow("日付"))
            Update_付与DATA()
        Next
        ds.Dispose()
    End Sub

    ''' <summary>True when there is a row Get_指定日残 counts from: 初期 or 付与 data up to two years before dte日付.</summary>
    Private Function Is付与(ByVal dte日付 As Date) As Boolean
        ' Uses the same window as Get_指定日残: for 2024-03-31 it looks for undeleted initial or grant
        ' rows with 日付 above 20220301 and up to 20240331.
        Dim strSQL As String = "SELECT 日付 FROM D_10_有給情報 WHERE 会社CD=? AND 社員No=? AND DATA区分 IN(?,?) AND 日付<=? AND 日付>? AND 削除済FLG=0"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", m_Local.int会社CD, m_Local.int社員No, CInt(cls_YKU.EN_有給DATA区分CD.e初期DATA),
                                                     CInt(cls_YKU.EN_有給DATA区分CD.e付与DATA), CInt(dte日付.ToString("yyyyMMdd")), CInt(dte日付.AddYears(-2).ToString("yyyyMM01")))
        Is付与 = ds.Tables(0).Rows.Count > 0
        ds.Dispose()
    End Function

    ''' <summary>
    ''' Existence test on company, DATA区分, 社員No and 連番; 削除済FLG is not tested, so deleted rows also
    ''' count as present.
    ''' </summary>
    Private Function isData(ByVal int有給DATA区分CD As cls_YKU.EN_有給DATA区分CD, ByVal int連番 As Integer, ByVal int日付 As Integer) As Boolean
        '********************************************************************
        ' 機能          : 指定データの存在判断
        '
        ' 返り値        : True:データあり/False:データなし
        '
        ' 機能説明      : 
        '
        ' 備考          : 
        '********************************************************************
        Const THIS_M As String = "isData"

        isData = False
        Dim strSQL As String
        strSQL = "SELECT 日付 FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD
        ' int日付 0 means any date matches.
        If int日付 <> 0 Then
            strSQL &= " AND 日付=" & int日付
        End If
        strSQL &= " AND DATA区分=" & int有給DATA区分CD
        strSQL &= " AND 社員No=" & m_Local.int社員No
        strSQL &= " AND 連番=" & int連番
        Dim tbl年休NO As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If tbl年休NO.Tables(0).Rows.Count > 0 Then isData = True
        tbl年休NO.Dispose()
        tbl年休NO = Nothing
    End Function

    ''' <summary>
    ''' 現時点時点で最後の付与日以降の日付
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Create_付与DATA() As Boolean
        ' The previous grant's 繰越残 and 本年残 arrive in these four variables; the previous grant's
        ' own 本年残 (dec前年残*) becomes this grant's carry-over once this year's usage is taken off.
        Dim dec前年繰越日数 As Decimal = 0
        Dim dec前年繰越時間 As Decimal = 0
        Dim dec前年残日数 As Decimal = 0
        Dim dec前年残時間 As Decimal = 0

        '前回の情報(Stff & SetTime)を取得
        If Get_前回付与DATA(dec前年繰越日数, dec前年繰越時間, dec前年残日数, dec前年残時間) = False Then
            MsgBox("前回情報の取得時にエラーが発生しましたので処理を中止します" & vbCrLf & "社員No=" & m_Local.int社員No & _
                   vbCrLf & "氏名=" & m_Local.str氏名, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "確認")
            Return False
        End If


        ' Usage is counted from int前回付与日, which Get_前回付与DATA has just set, up to but not including
        ' this grant date, with whole days taken out of the hours.
        Dim dec本年消化日数 As Decimal = 0
        Dim dec本年消化時間 As Decimal = 0

        '本年度の消化日数を取得
        If Get_本年消化DATA(dec本年消化日数, dec本年消化時間, True) = False Then
            MsgBox("有給消化情報の取得時にエラーが発生しましたので処理を中止します" & vbCrLf & "社員No=" & m_Local.int社員No & _
                   vbCrLf & "氏名=" & m_Local.str氏名, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "確認")
            Return False
        End If

        '前年からの持越しがある場合は本年の消化日数から繰越日数を差し引く
        '繰越マイナスがある場合は前年日数から差し引く
        Dim obj会社 As New cls_YKU会社
        With obj会社
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' The company's working time is 所定労働時間 plus 所定労働分/60, so 7 h 30 min gives 7.5 h per
            ' day for the hour borrowing below.
            .Read(0)
            '所定労働時間を求める
            Dim s所定時間 As Decimal = .所定労働時間
            If .所定労働分 > 0 Then
                s所定時間 += .所定労働分 / 60
            End If


            ' e本年から: usage is subtracted from the previous grant's remainder; otherwise
            ' Calc_繰越マイナス takes days from the older carry-over first.
            If .有給取得方法 = cls_YKU会社.EN_有給取得方法.e本年から Then
                dec前年残日数 -= dec本年消化日数
                dec前年残時間 -= dec本年消化時間
                ' Negative hours borrow whole days: remainder 3 d 2 h minus 5 h at 8 h a day gives
                ' -3 h, then 5 h and 2 d; with no working time the hours stay negative.
                Do While (dec前年残時間 < 0) AndAlso s所定時間 > 0
                    dec前年残時間 += s所定時間
                    dec前年残日数 -= 1
                Loop


                ' A day shortfall is taken from dec前年繰越日数 and the carried days are set to 0.
                If dec前年残日数 < 0 Then
                    dec前年繰越日数 -= Math.Abs(dec前年残日数)
                    dec前年残日数 = 0
                End If

            Else
                '*** 計算修正 ***//
                Calc_繰越マイナス(m_Local.int社員No, dec前年繰越日数, dec前年繰越時間, dec前年残日数, dec前年残時間, dec本年消化日数, dec本年消化時間)
            End If

        End With

        ' Hours granted stay 0, so a new grant row never starts with granted hours.
        Dim intYear残日数 As Integer = 0
        Dim intYear残時間 As Integer = 0
        Dim dte入社日 As Date
        '出勤率が満たない時の残日数設定
        Dim cls As cls_従業員 = New cls_従業員()
        With cls
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .社員番号 = m_Local.int社員No
            ' When the employee cannot be read the granted days stay 0 and dte入社日 keeps Date's
            ' default value.
            If .Read(0) Then
                dte入社日 = .入社日
                ' Get_付与日数 counts grants through Get_付与回数, which compares against
                ' m_Local.int最終付与日, so that date must already be this grant's date.
                intYear残日数 = Get_付与日数(.入社日, .週所定労働日数, .週所定労働時間_合計)
            End If
        End With

        ' 連番 is normalised for m_Local, but the grant row itself is always keyed with 連番 1.
        If m_Local.int連番 = 0 Then m_Local.int連番 = 1
        Dim strSQL As String = ""
        ' Checks for a grant row with 連番 1 on this exact date; deleted rows also count, sending
        ' control to the update branch.
        If isData(cls_YKU.EN_有給DATA区分CD.e付与DATA, 1, m_Local.int最終付与日) = False Then
            strSQL = "INSERT INTO D_10_有給情報 ("
            strSQL &= " 会社CD,日付,DATA区分,社員No,連番,"
            strSQL &= " 氏名,有給種別CD,使用日数,使用時間数,"
            strSQL &= " 繰越使用日数,繰越使用時間,繰越残日数,繰越残時間,"
            strSQL &= " 本年使用日数,本年使用時間,本年残日数,本年残時間,"
            strSQL &= " 削除済FLG,登録日,更新日,更新時間"
            strSQL &= " ) VALUES("
            strSQL &= m_Local.int会社CD & ","                '会社CD,
            strSQL &= m_Local.int最終付与日 & ","            '日付,
            strSQL &= cls_YKU.EN_有給DATA区分CD.e付与DATA & ","         'DATA区分,
            strSQL &= m_Local.int社員No & ","                '社員No,
            strSQL &= "1,"
            strSQL &= "'" & Replace(m_Local.str氏名, "'", "''") & "',"           '氏名,
            strSQL &= "0,"                                   '有給種別CD,
            strSQL &= "0,"                                   '使用日数,
            strSQL &= "0,"                                   '使用時間数,
            ' This year's usage goes into the 繰越使用 columns and the reduced remainder into 繰越残;
            ' 本年使用 starts at 0 and 本年残 holds the fresh grant.
            strSQL &= dec本年消化日数 & ","   '繰越使用日数,
            strSQL &= dec本年消化時間 & ","   '繰越使用時間,
            strSQL &= dec前年残日数 & ","                    '繰越残日数,
            strSQL &= dec前年残時間 & ","                    '繰越残時間,
            strSQL &= "0,"                                   '本年使用日数,
            strSQL &= "0,"                                   '本年使用時間,
            strSQL &= intYear残日数 & ","                    '本年残日数,
            strSQL &= intYear残時間 & ","                    '本年残時間,
            strSQL &= "0,"
            strSQL &= Now.ToString("yyyyMMdd") & ","        '登録日 ,
            strSQL &= Now.ToString("yyyyMMdd") & ","        '更新日 ,
            strSQL &= Now.ToString("HHmmss") & "  "         '更新時間 
            strSQL &= " );"
            Try
                m_clsICF.ExecQuery(strSQL)
            Catch ex As Exception
                MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Create_付与DATA(1)]")
                Throw ex
            Finally
            End Try
        Else
            ' The update rewrites the same figures on the existing grant row and leaves 登録日
            ' untouched.
            strSQL = "UPDATE D_10_有給情報 SET "
            strSQL &= " 繰越使用日数=" & dec本年消化日数 & ","       '本年消化日数(繰越使用日数)
            strSQL &= " 繰越使用時間=" & dec本年消化時間 & ","       '本年消化時間（繰越使用時間)
            strSQL &= " 繰越残日数=" & dec前年残日数 & ","       '繰越残日数
            strSQL &= " 繰越残時間=" & dec前年残時間 & ","       '繰越残時間
            strSQL &= " 本年残日数=" & intYear残日数 & ","       '本年残日数
            strSQL &= " 本年残時間=" & intYear残時間 & ","       '本年残時間
            strSQL &= " 更新日=" & Now.ToString("yyyyMMdd") & ","       '更新日 ,
            strSQL &= " 更新時間=" & Now.ToString("HHmmss")      '更新時間 
            strSQL &= " WHERE "
            strSQL &= " 会社CD=" & m_Local.int会社CD  '会社CD
            strSQL &= " AND 日付=" & m_Local.int最終付与日                '日付,
            strSQL &= " AND DATA区分=" & cls_YKU.EN_有給DATA区分CD.e付与DATA  'DATA区分
            strSQL &= " AND 社員No=" & m_Local.int社員No '社員No
            strSQL &= " AND 連番=1"

            Try
                m_clsICF.ExecQuery(strSQL)
            Catch ex As Exception
                MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Create_付与DATA(2)]")
                Throw ex
            Finally
            End Try
        End If

        '次回付与日の計算
        Dim int次回付与日 As Integer = m_Local.int最終付与日
        ' Next grant date depends on the company's timing; a timing matched by no case leaves it
        ' equal to this grant date.
        Select Case obj会社.有給付与タイミング
            Case cls_YKU会社.EN_付与タイミング.e入社日基準
                ' 20240401 formatted with 0000/00/00 becomes 2024/04/01, is parsed as a Date,
                ' moved one year and its yyyyMMdd string is converted to 20250401.
                int次回付与日 = CType(Format(m_Local.int最終付与日, "0000/00/00"), Date).AddYears(1).ToString("yyyyMMdd")
            ' Both collective timings derive the next date from the hire date and
            ' m_Local.dteシステム日付 through Set_付与日; the first and previous dates it returns are
            ' discarded.
            Case cls_YKU会社.EN_付与タイミング.e初年度基準
                Dim int初回 As Integer = 0
                Dim int前回 As Integer = 0
                '初年度算出基準日
                Call Set_付与日(CStr(dte入社日), int初回, int前回, int次回付与日)
            Case cls_YKU会社.EN_付与タイミング.e翌年度基準
                Dim int初回 As Integer = 0
                Dim int前回 As Integer = 0
                Call Set_付与日(CStr(dte入社日), int初回, int前回, int次回付与日)
        End Select

        '最終付与日と次回付与日を社員マスタ更新
        strSQL = "UPDATE M_09_社員 SET"
        ' The employee master records this grant as the latest and the computed date as the next.
        strSQL &= " 最新付与日=" & m_Local.int最終付与日 & ","
        strSQL &= " 次回付与日=" & int次回付与日 & ","
        strSQL &= " 更新日=" & Now.ToString("yyyyMMdd") & ","
        strSQL &= " 更新時間=" & Now.ToString("HHmmss")
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD  '会社CD
        strSQL &= " AND 社員No=" & m_Local.int社員No '社員No
        Try
            m_clsICF.ExecQuery(strSQL)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Create_付与DATA(3)]")
            Throw ex
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 社員単体の来年度DATA作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Update_付与DATA() As Boolean
        ' Rewrites only the carry-over columns of the existing grant row (連番 1) on 最終付与日 after
        ' usage has changed; 本年残 and the employee master stay as they are, and with no matching
        ' row the UPDATE changes nothing.
        Dim dec前年繰越日数 As Decimal = 0
        Dim dec前年繰越時間 As Decimal = 0
        Dim dec前年残日数 As Decimal = 0
        Dim dec前年残時間 As Decimal = 0

        '前回の情報(Stff & SetTime)を取得
        If Get_前回付与DATA(dec前年繰越日数, dec前年繰越時間, dec前年残日数, dec前年残時間) = False Then
            MsgBox("前回情報の取得時にエラーが発生しましたので処理を中止します" & vbCrLf & "社員No=" & m_Local.int社員No & _
                   vbCrLf & "氏名=" & m_Local.str氏名, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "確認")
            Return False
        End If


        Dim dec本年消化日数 As Decimal = 0
        Dim dec本年消化時間 As Decimal = 0

        '本年度の消化日数を取得
        If Get_本年消化DATA(dec本年消化日数, dec本年消化時間, True) = False Then
            MsgBox("有給消化情報の取得時にエラーが発生しましたので処理を中止します" & vbCrLf & "社員No=" & m_Local.int社員No & _
                   vbCrLf & "氏名=" & m_Local.str氏名, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "確認")
            Return False
        End If

        ' Read(0) loads the company settings; only 有給取得方法 is used here.
        Dim obj会社 As New cls_YKU会社
        With obj会社
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .Read(0)
        End With

        Dim cls従業員 As New cls_従業員
        With cls従業員
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .Read(m_Local.int社員No)
        End With

        '前年からの持越しがある場合は本年の消化日数から繰越日数を差し引く
        '繰越マイナスがある場合は前年日数から差し引く
        If obj会社.有給取得方法 = cls_YKU会社.EN_有給取得方法.e本年から Then
            '*** 計算修正 ***//
            dec前年残日数 -= dec本年消化日数
            dec前年残時間 -= dec本年消化時間
            ' Hour borrowing here uses the employee's 日所定労働時間 in whole hours, without 所定分, unlike
            ' Create_付与DATA which uses the company time including minutes.
            Do While (dec前年残時間 < 0) AndAlso cls従業員.日所定労働時間 > 0
                dec前年残時間 += cls従業員.日所定労働時間
                dec前年残日数 -= 1
            Loop


            If dec前年残日数 < 0 Then
                dec前年繰越日数 -= Math.Abs(dec前年残日数)
                dec前年残日数 = 0
            End If

        Else
            '*** 計算修正 ***//
            Calc_繰越マイナス(m_Local.int社員No, dec前年繰越日数, dec前年繰越時間, dec前年残日数, dec前年残時間, dec本年消化日数, dec本年消化時間)
        End If

        ' 連番 is normalised in m_Local, yet the WHERE clause below matches 連番 1 directly.
        If m_Local.int連番 = 0 Then m_Local.int連番 = 1
        Dim strSQL As String = ""


        ' Writes the usage total and the reduced previous remainder in the same column pairing as
        ' Create_付与DATA.
        strSQL = "UPDATE D_10_有給情報 SET "
        strSQL &= " 繰越使用日数=" & dec本年消化日数 & ","       '本年消化日数(繰越使用日数)
        strSQL &= " 繰越使用時間=" & dec本年消化時間 & ","       '本年消化時間（繰越使用時間)
        strSQL &= " 繰越残日数=" & dec前年残日数 & ","       '繰越残日数
        strSQL &= " 繰越残時間=" & dec前年残時間 & ","       '繰越残時間
        strSQL &= " 更新日=" & Now.ToString("yyyyMMdd") & ","       '更新日 ,
        strSQL &= " 更新時間=" & Now.ToString("HHmmss")      '更新時間 
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD  '会社CD
        strSQL &= " AND 日付=" & m_Local.int最終付与日                '日付,
        strSQL &= " AND DATA区分=" & cls_YKU.EN_有給DATA区分CD.e付与DATA  'DATA区分
        strSQL &= " AND 社員No=" & m_Local.int社員No '社員No
        strSQL &= " AND 連番=1"

        Try
            m_clsICF.ExecQuery(strSQL)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Create_付与DATA(2)]")
            Throw ex
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Reads the newest undeleted initial or grant row dated before 最終付与日 into the four outputs and
    ''' records its date in int前回付与日.
    ''' </summary>
    Private Function Get_前回付与DATA(ByRef dec前年日数 As Decimal, ByRef dec前年時間 As Decimal, ByRef dec本年日数 As Decimal, ByRef dec本年時間 As Decimal) As Boolean
        ' Returns False with the outputs untouched when no grant date is set.
        If m_Local.int最終付与日 = 0 Then Return False

        Get_前回付与DATA = True
        Dim strSQL As String
        strSQL = "SELECT * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD
        strSQL &= " AND DATA区分 IN(" & cls_YKU.EN_有給DATA区分CD.e初期DATA & "," & cls_YKU.EN_有給DATA区分CD.e付与DATA & ")"       'DATA区分
        ' Strictly before, so the grant row being created or updated is never read as its own
        ' predecessor.
        strSQL &= " AND 日付<" & m_Local.int最終付与日
        strSQL &= " AND 社員No=" & m_Local.int社員No   '社員No
        strSQL &= " AND 削除済FLG=0"

        '日付DESCの順
        strSQL &= " ORDER BY 日付 DESC;"

        Try
            Dim tbl残取得DATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            If tbl残取得DATA.Tables(0).Rows.Count > 0 Then
                Dim rowReadDATA As DataRow = tbl残取得DATA.Tables(0).Rows(0)
                ' Val of the text turns DBNull or empty into 0; with no row at all the outputs and
                ' int前回付与日 keep their previous values.
                dec前年日数 = CDec(Val(rowReadDATA("繰越残日数").ToString))
                dec前年時間 = CDec(Val(rowReadDATA("繰越残時間").ToString))
                dec本年日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                dec本年時間 = CDec(Val(rowReadDATA("本年残時間").ToString))
                m_Local.int前回付与日 = CInt(Val(rowReadDATA("日付").ToString))
            End If
            tbl残取得DATA.Dispose()
            tbl残取得DATA = Nothing
            Get_前回付与DATA = True
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Get_前回付与DATA(1)]")
            Get_前回付与DATA = False
        End Try
    End Function

    ''' <summary>
    ''' 計算した結果を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Sub Get_使用日数(ByVal int前回付与日 As Integer, ByVal in次回付与日 As Integer, ByRef dec日数 As Decimal, ByRef dec時間 As Decimal, ByVal bln時間換算FLG As Boolean)

        ' These shared dates stay set after the call and affect later methods; the outputs are
        ' added to, so the caller must pass zeros.
        m_Local.int前回付与日 = int前回付与日
        m_Local.int最終付与日 = in次回付与日
        Get_本年消化DATA(dec日数, dec時間, bln時間換算FLG)

    End Sub

    ''' <summary>
    ''' Adds usage between int前回付与日 (inclusive) and int最終付与日 (exclusive) onto the ByRef totals
    ''' rather than resetting them.
    ''' </summary>
    Private Function Get_本年消化DATA(ByRef dec消化日数 As Decimal, ByRef dec消化時間 As Decimal, ByVal bln時間換算FLG As Boolean) As Boolean
        Get_本年消化DATA = True
        Dim strSQL As String
        strSQL = "SELECT * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD
        strSQL &= " AND DATA区分 IN(" & cls_YKU.EN_有給DATA区分CD.e初期DATA & "," & cls_YKU.EN_有給DATA区分CD.e有給利用DATA & ")"       'DATA区分
        ' Both bounds come from m_Local, so callers set them first (Get_前回付与DATA or Get_使用日数).
        strSQL &= " AND 日付>=" & m_Local.int前回付与日
        strSQL &= " AND 日付<" & m_Local.int最終付与日
        strSQL &= " AND 社員No=" & m_Local.int社員No   '社員No
        strSQL &= " AND 削除済FLG=0"
        Try
            Dim tbl残取得DATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            For Each rowReadDATA As DataRow In tbl残取得DATA.Tables(0).Rows
                Select Case rowReadDATA("DATA区分")
                    Case cls_YKU.EN_有給DATA区分CD.e初期DATA
                        ' An initial row inside the range adds the usage it was created with in
                        ' its 本年使用 columns.
                        dec消化日数 += Val(rowReadDATA("本年使用日数").ToString)
                        dec消化時間 += Val(rowReadDATA("本年使用時間").ToString)
                    Case cls_YKU.EN_有給DATA区分CD.e有給利用DATA
                        Select Case rowReadDATA("有給種別CD")
                            Case cls_YKU.EN_有給種別CD.e1日
                                dec消化日数 += 1
                            Case cls_YKU.EN_有給種別CD.e半日
                                dec消化日数 += 0.5
                            Case cls_YKU.EN_有給種別CD.e1H
                                dec消化時間 += 1
                            Case cls_YKU.EN_有給種別CD.e2H
                                dec消化時間 += 2
                            Case cls_YKU.EN_有給種別CD.e3H
                                dec消化時間 += 3
                            Case cls_YKU.EN_有給種別CD.e4H
                                dec消化時間 += 4
                            Case cls_YKU.EN_有給種別CD.e5H
                                dec消化時間 += 5
                            Case cls_YKU.EN_有給種別CD.e6H
                                dec消化時間 += 6
                            Case cls_YKU.EN_有給種別CD.e7H
                                dec消化時間 += 7
                        End Select
                End Select
            Next
            tbl残取得DATA.Dispose()
            tbl残取得DATA = Nothing

            '消化時間が１日に換算できる場合は日数へ
            If dec消化時間 > 0 AndAlso bln時間換算FLG Then
                Dim s所定時間 As Decimal = 0
                Dim s所定分 As Decimal = 0

                Dim obj従業員 As New cls_従業員
                With obj従業員
                    .ConnectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD
                    If .Read(m_Local.int社員No) Then
                        s所定時間 = .日所定労働時間
                        s所定分 = .日所定労働分
                    End If
                End With

                ' Only 日所定労働時間 is compared; with 0 hours per day nothing is converted.
                Do While dec消化時間 > 0 AndAlso s所定時間 > 0
                    If dec消化時間 - s所定時間 >= 0 Then
                        dec消化日数 += 1
                        dec消化時間 = dec消化時間 - s所定時間
                    Else
                        Exit Do
                    End If
                Loop
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & strSQL, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました[Get_本年消化DATA(1)]")
            Get_本年消化DATA = False
        End Try
    End Function

    ''' <summary>
    ''' 指定日付の日数を計算
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_付与日数(ByVal dte入社日 As Date, ByVal int週所定労働日数 As Integer, ByVal dec週所定労働時間_合計 As Decimal) As Integer

        ' Grant size comes from the grant count for the hire date and from the weekly days and
        ' hours.
        Get_付与日数 = 0

        '指定日付時点で何回目の付与かを算出
        Dim int回数 As Integer = Get_付与回数(dte入社日)
        ' A count of 0 (hire date not before 最終付与日) is treated as the first grant.
        If int回数 = 0 Then int回数 = 1

        Dim int日数種別 As Integer = 0
        ' 30 or more weekly hours puts a worker in the top column whatever the days; otherwise the
        ' days decide, and 0 days yields no column and a grant of 0.
        If int週所定労働日数 >= 5 OrElse dec週所定労働時間_合計 >= 30 Then
            int日数種別 = 5
        ElseIf int週所定労働日数 = 4 Then
            int日数種別 = 4
        ElseIf int週所定労働日数 = 3 Then
            int日数種別 = 3
        ElseIf int週所定労働日数 = 2 Then
            int日数種別 = 2
        ElseIf int週所定労働日数 = 1 Then
            int日数種別 = 1
        End If

        ' Example: 4 days and 25 h a week on the third grant gives 9 days; from the seventh grant
        ' on, Case Else holds each column at its last value.
        Select Case int日数種別
            Case 5 '週の所定労働日数が5日以上か、週所定労働時間が30時間以上の従業員
                Select Case int回数
                    Case 1
                        Get_付与日数 = 10
                    Case 2
                        Get_付与日数 = 11
                    Case 3
                        Get_付与日数 = 12
                    Case 4
                        Get_付与日数 = 14
                    Case 5
                        Get_付与日数 = 16
                    Case 6
                        Get_付与日数 = 18
                    Case Else
                        Get_付与日数 = 20
                End Select
            Case 4 '週の所定労働日数が4日かつ週所定労働時間が30時間未満の従業員
                Select Case int回数
                    Case 1
                        Get_付与日数 = 7
                    Case 2
                        Get_付与日数 = 8
                    Case 3
                        Get_付与日数 = 9
                    Case 4
                        Get_付与日数 = 10
                    Case 5
                        Get_付与日数 = 12
                    Case 6
                        Get_付与日数 = 13
                    Case Else
                        Get_付与日数 = 15
                End Select
            Case 3 '週の所定労働日数が3日かつ週所定労働時間が30時間未満の従業員
                Select Case int回数
                    Case 1
                        Get_付与日数 = 5
                    Case 2
                        Get_付与日数 = 6
                    Case 3
                        Get_付与日数 = 6
                    Case 4
                        Get_付与日数 = 8
                    Case 5
                        Get_付与日数 = 9
                    Case 6
                        Get_付与日数 = 10
                    Case Else
                        Get_付与日数 = 11
                End Select
            Case 2 '週の所定労働日数が2日かつ週所定労働時間が30時間未満の従業員
                Select Case int回数
                    Case 1
                        Get_付与日数 = 3
                    Case 2
                        Get_付与日数 = 4
                    Case 3
                        Get_付与日数 = 4
                    Case 4
                        Get_付与日数 = 5
                    Case 5
                        Get_付与日数 = 6
                    Case 6
                        Get_付与日数 = 6
                    Case Else
                        Get_付与日数 = 7
                End Select
            Case 1 '週の所定労働日数が1日かつ週所定労働時間が30時間未満の従業員
                Select Case int回数
                    Case 1
                        Get_付与日数 = 1
                    Case 2
                        Get_付与日数 = 2
                    Case 3
                        Get_付与日数 = 2
                    Case 4
                        Get_付与日数 = 2
                    Case 5
                        Get_付与日数 = 3
                    Case 6
                        Get_付与日数 = 3
                    Case Else
                        Get_付与日数 = 3
                End Select
        End Select
    End Function

    Public Function Get_付与回数(ByVal dte入社日 As Date) As Integer

        ' Counts grant dates before m_Local.int最終付与日: the hire date, then six months on, then
        ' yearly.
        Get_付与回数 = 0

        Dim dte付与日 As Date = dte入社日 '指定日付数

        'First
        If (CDbl(dte付与日.ToString("yyyyMMdd"))) < m_Local.int最終付与日 Then
            Get_付与回数 += 1
            dte付与日 = dte付与日.AddMonths(6)
        Else
            Exit Function
        End If

        ' Continuing the example, 20201001 counts (2) and moves to 2021-10-01, which is not before
        ' 20210401, so the result is 2.
        Do While (CDbl(dte付与日.ToString("yyyyMMdd"))) < m_Local.int最終付与日
            Get_付与回数 += 1
            dte付与日 = dte付与日.AddYears(1)
        Loop

    End Function

    ''' <summary>
    ''' Balance on a date with carry-over and current hours returned as one combined 時間数 figure; the
    ''' date must be a valid yyyyMMdd integer or the conversion below throws.
    ''' </summary>
    Public Function Get_指定日残(ByVal int指定年月日 As Integer, ByRef dec前年日数 As Decimal, ByRef dec本年日数 As Decimal, ByRef dec時間数 As Decimal, ByVal bln指定日の使用を含める As Boolean) As Boolean
        ' Company settings are reread on each call so the 有給取得方法 used is current.
        m_cls会社.Read(0)
        dec前年日数 = 0
        dec本年日数 = 0
        dec時間数 = 0
        Get_指定日残 = True
        ' 20240315 formatted with 0000/00/00 gives 2024/03/15, which is parsed as a Date.
        Dim dte指定日 As Date = CType(Format(int指定年月日, "0000/00/00"), Date)

        Dim strSQL As String
        ' TOP 1 with 日付 DESC, DATA区分 DESC picks the newest row; on equal dates the higher DATA区分
        ' value wins.
        strSQL = "SELECT TOP 1 * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD
        strSQL &= " AND DATA区分 IN(" & cls_YKU.EN_有給DATA区分CD.e初期DATA & "," & cls_YKU.EN_有給DATA区分CD.e付与DATA & ")"       'DATA区分
        strSQL &= " AND 日付<=" & int指定年月日
        ' Only rows after the first of the month two years earlier count: for 20240315 that is 日付
        ' above 20220301.
        strSQL &= " AND 日付>" & dte指定日.AddYears(-2).ToString("yyyyMM01")
        strSQL &= ""
        strSQL &= " AND 社員No=" & m_Local.int社員No   '社員No
        strSQL &= " AND 削除済FLG=0"

        '日付DESC、DATA区分DESCの順
        strSQL &= " ORDER BY 日付 DESC,DATA区分 DESC;"

        Dim int付与日 As Integer = 0
        Try
            Dim tbl残取得DATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            If tbl残取得DATA.Tables(0).Rows.Count > 0 Then
                '最後の付与日と残を取得
                Dim rowReadDATA As DataRow = tbl残取得DATA.Tables(0).Rows(0)
                ' An initial row stores balances before its own recorded usage, so that usage is
                ' subtracted here; a grant row is taken as stored.
                Select Case CType(rowReadDATA("DATA区分"), cls_YKU.EN_有給DATA区分CD)
                    Case cls_YKU.EN_有給DATA区分CD.e初期DATA
                        int付与日 = CInt(Val(rowReadDATA("日付").ToString))
                        dec前年日数 = CDec(Val(rowReadDATA("繰越残日数").ToString))
                        dec本年日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                        ' Carry-over and current hours are added into one figure.
                        dec時間数 = CDec(Val(rowReadDATA("繰越残時間").ToString) + Val(rowReadDATA("本年残時間").ToString))
                        Dim s本年消化日数 As Decimal = CDec(Val(rowReadDATA("本年使用日数").ToString))
                        Dim s本年消化時間 As Decimal = CDec(Val(rowReadDATA("本年使用時間").ToString))

                        '前年からの持越しがある場合は本年の消化日数から繰越日数を差し引く
                        '繰越マイナスがある場合は前年日数から差し引く
                        Select Case m_cls会社.有給取得方法
                            Case cls_YKU会社.EN_有給取得方法.e本年から
                                dec本年日数 -= s本年消化日数
                                ' Hours are rounded by CInt and taken from the combined hours,
                                ' borrowing days from the current year.
                                Calc_時間計算マイナス(m_Local.int社員No, dec本年日数, dec時間数, CInt(s本年消化時間))
                                ' A day shortfall in one bucket is moved to the other so the first
                                ' one ends at 0.
                                If dec本年日数 < 0 Then
                                    dec前年日数 -= Math.Abs(dec本年日数)
                                    dec本年日数 = 0
                                End If
                            Case cls_YKU会社.EN_有給取得方法.e繰越から
                                dec前年日数 -= s本年消化日数
                                Calc_時間計算マイナス(m_Local.int社員No, dec前年日数, dec時間数, CInt(s本年消化時間))
                                If dec前年日数 < 0 Then
                                    dec本年日数 -= Math.Abs(dec前年日数)
                                    dec前年日数 = 0
                                End If
                        End Select
                        '※20080909
                        '理由:有給範囲内の計算が誤っていた為
                    Case cls_YKU.EN_有給DATA区分CD.e付与DATA
                        ' Grant rows already hold post-usage carry-over figures, so no further
                        ' adjustment is made here.
                        int付与日 = CInt(Val(rowReadDATA("日付").ToString))
                        dec前年日数 = CDec(Val(rowReadDATA("繰越残日数").ToString))
                        dec本年日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                        dec時間数 = CDec(Val(rowReadDATA("繰越残時間").ToString) + Val(rowReadDATA("本年残時間").ToString))
                End Select
            End If

            tbl残取得DATA.Dispose()
            tbl残取得DATA = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました(Get_指定日残(1)")
            Get_指定日残 = False
        End Try


        If int付与日 > 0 Then
            ' When the base row is on the requested date no usage is subtracted, even usage on
            ' that date.
            If int付与日 = int指定年月日 Then
                Exit Function
            End If

            Dim dec使用日数 As Decimal = 0
            Dim dec使用時間数 As Decimal = 0
            ' Usage from the base date (inclusive) to the requested date, which is included only
            ' when bln指定日の使用を含める is True.
            Call Get_期間集計(int付与日, int指定年月日, dec使用日数, dec使用時間数, bln指定日の使用を含める)

            ' The day usage is taken off through the company object's Cacl_日数計算マイナス before the
            ' hours are handled.
            m_cls会社.Cacl_日数計算マイナス(dec前年日数, dec本年日数, dec使用日数)

            Select Case m_cls会社.有給取得方法
                Case cls_YKU会社.EN_有給取得方法.e本年から
                    Call Calc_時間計算マイナス(m_Local.int社員No, dec本年日数, dec時間数, CInt(dec使用時間数))
                    If dec本年日数 < 0 Then
                        dec前年日数 -= Math.Abs(dec本年日数)
                        dec本年日数 = 0
                    End If
                Case cls_YKU会社.EN_有給取得方法.e繰越から
                    Call Calc_時間計算マイナス(m_Local.int社員No, dec前年日数, dec時間数, CInt(dec使用時間数))
                    If dec前年日数 < 0 Then
                        dec本年日数 -= Math.Abs(dec前年日数)
                        dec前年日数 = 0
                    End If

            End Select

        Else
            Exit Function
        End If

    End Function
    ''' <summary>
    ''' Same as the overload above but keeps carry-over and current hours apart, so hours usage
    ''' lands in the bucket that 有給取得方法 takes from.
    ''' </summary>
    Public Function Get_指定日残(ByVal int指定年月日 As Integer, ByRef dec前年日数 As Decimal, ByRef dec本年日数 As Decimal, ByRef dec前年時間数 As Decimal, ByRef dec本年時間数 As Decimal, ByVal bln指定日の使用を含める As Boolean) As Boolean
        m_cls会社.Read(0)
        dec前年日数 = 0
        dec本年日数 = 0
        dec前年時間数 = 0
        dec本年時間数 = 0
        Get_指定日残 = True
        Dim dte指定日 As Date = CType(Format(int指定年月日, "0000/00/00"), Date)

        Dim strSQL As String
        ' Orders by 日付 DESC only, so which row wins between an initial and a grant row on the same
        ' date is left to the database.
        strSQL = "SELECT TOP 1 * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD
        strSQL &= " AND DATA区分 IN(" & cls_YKU.EN_有給DATA区分CD.e初期DATA & "," & cls_YKU.EN_有給DATA区分CD.e付与DATA & ")"       'DATA区分
        strSQL &= " AND 日付<=" & int指定年月日
        strSQL &= " AND 日付>" & dte指定日.AddYears(-2).ToString("yyyyMM01")
        strSQL &= ""
        strSQL &= " AND 社員No=" & m_Local.int社員No   '社員No
        strSQL &= " AND 削除済FLG=0"

        '日付DESCの順
        strSQL &= " ORDER BY 日付 DESC;"

        Dim int付与日 As Integer = 0
        Try
            Dim tbl残取得DATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            If tbl残取得DATA.Tables(0).Rows.Count > 0 Then
                '最後の付与日と残を取得
                Dim rowReadDATA As DataRow = tbl残取得DATA.Tables(0).Rows(0)
                Select Case CType(rowReadDATA("DATA区分"), cls_YKU.EN_有給DATA区分CD)
                    Case cls_YKU.EN_有給DATA区分CD.e初期DATA
                        int付与日 = CInt(Val(rowReadDATA("日付").ToString))
                        dec前年日数 = CDec(Val(rowReadDATA("繰越残日数").ToString))
                        dec本年日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                        dec前年時間数 = CDec(Val(rowReadDATA("繰越残時間").ToString))
                        dec本年時間数 = CDec(Val(rowReadDATA("本年残時間").ToString))

                        Dim s本年消化日数 As Decimal = CDec(Val(rowReadDATA("本年使用日数").ToString))
                        Dim s本年消化時間 As Decimal = CDec(Val(rowReadDATA("本年使用時間").ToString))

                        '前年からの持越しがある場合は本年の消化日数から繰越日数を差し引く
                        '繰越マイナスがある場合は前年日数から差し引く
                        Select Case m_cls会社.有給取得方法
                            Case cls_YKU会社.EN_有給取得方法.e本年から
                                dec本年日数 -= s本年消化日数
                                Calc_時間計算マイナス(m_Local.int社員No, dec本年日数, dec本年時間数, CInt(s本年消化時間))
                                If dec本年日数 < 0 Then
                                    dec前年日数 -= Math.Abs(dec本年日数)
                                    dec本年日数 = 0
                                End If
                            Case cls_YKU会社.EN_有給取得方法.e繰越から
                                dec前年日数 -= s本年消化日数
                                Calc_時間計算マイナス(m_Local.int社員No, dec前年日数, dec前年時間数, CInt(s本年消化時間))
                                If dec前年日数 < 0 Then
                                    dec本年日数 -= Math.Abs(dec前年日数)
                                    dec前年日数 = 0
                                End If
                        End Select
                        '※20080909
                        '理由:有給範囲内の計算が誤っていた為
                    Case cls_YKU.EN_有給DATA区分CD.e付与DATA
                        int付与日 = CInt(Val(rowReadDATA("日付").ToString))
                        dec前年日数 = CDec(Val(rowReadDATA("繰越残日数").ToString))
                        dec本年日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                        dec前年時間数 = CDec(Val(rowReadDATA("繰越残時間").ToString))
                        dec本年時間数 = CDec(Val(rowReadDATA("本年残時間").ToString))
                End Select
            End If
            tbl残取得DATA.Dispose()
            tbl残取得DATA = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました(Get_指定日残(1)")
            Get_指定日残 = False
        End Try


        If int付与日 > 0 Then
            If int付与日 = int指定年月日 Then
                Exit Function
            End If

            Dim dec使用日数 As Decimal = 0
            Dim dec時間数 As Decimal = 0
            ' Passes False, so usage on int指定年月日 itself is not subtracted in this overload.
            Call Get_期間集計(int付与日, int指定年月日, dec使用日数, dec時間数, False)

            m_cls会社.Cacl_日数計算マイナス(dec前年日数, dec本年日数, dec使用日数)

            Select Case m_cls会社.有給取得方法
                Case cls_YKU会社.EN_有給取得方法.e本年から
                    Call Calc_時間計算マイナス(m_Local.int社員No, dec本年日数, dec本年時間数, CInt(dec時間数))
                    If dec本年日数 < 0 Then
                        dec前年日数 -= Math.Abs(dec本年日数)
                        dec本年日数 = 0
                    End If
                Case cls_YKU会社.EN_有給取得方法.e繰越から
                    Call Calc_時間計算マイナス(m_Local.int社員No, dec前年日数, dec前年時間数, CInt(dec時間数))
                    If dec前年日数 < 0 Then
                        dec本年日数 -= Math.Abs(dec前年日数)
                        dec前年日数 = 0
                    End If

            End Select

        Else
            Exit Function
        End If

    End Function

    ''' <summary>
    ''' Sums usage-row days and hours of 社員No from int開始日付 to int終了日付 into the outputs, which it
    ''' resets to 0.
    ''' </summary>
    Public Function Get_期間集計(ByVal int開始日付 As Integer, ByVal int終了日付 As Integer, ByRef dec日数 As Decimal, ByRef dec時間数 As Decimal, ByVal bln終了日を含む As Boolean) As Boolean
        '********************************************************************
        ' 機能          : 期間内の日数時間を求める
        '
        ' 返り値        : True/False
        '
        ' 機能説明      : 
        '
        ' 備考          : 
        '********************************************************************
        Const THIS_M As String = "Get_期間集計"

        ' Returns False only when the query throws; the outputs are reset after the query, so on
        ' failure they keep what they held.
        Get_期間集計 = True

        Dim strSQL As String
        strSQL = "SELECT * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD 
        strSQL &= " AND 日付>=" & int開始日付
        ' bln終了日を含む picks whether the end date is inside the range.
        If bln終了日を含む Then
            strSQL &= " AND 日付<=" & int終了日付
        Else
            strSQL &= " AND 日付<" & int終了日付
        End If
        strSQL &= " AND DATA区分=" & cls_YKU.EN_有給DATA区分CD.e有給利用DATA       'DATA区分
        strSQL &= " AND 削除済FLG=0"
        strSQL &= " AND 社員No=" & m_Local.int社員No
        strSQL &= " "
        strSQL &= " ORDER BY "
        strSQL &= " 日付"
        Try

            Dim tbl期間集計 As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

            ' Reset here, so unlike Get_本年消化DATA the caller's values are replaced, not added to.
            dec日数 = 0
            dec時間数 = 0

            For Each row期間 As DataRow In tbl期間集計.Tables(0).Rows
                ' Half days add 0.5 and each hourly code adds its hours; any other code adds
                ' nothing.
                Select Case row期間("有給種別CD")
                    Case cls_YKU.EN_有給種別CD.e1日
                        dec日数 += 1
                    Case cls_YKU.EN_有給種別CD.e半日
                        dec日数 += 0.5
                    Case cls_YKU.EN_有給種別CD.e1H
                        dec時間数 += 1
                    Case cls_YKU.EN_有給種別CD.e2H
                        dec時間数 += 2
                    Case cls_YKU.EN_有給種別CD.e3H
                        dec時間数 += 3
                    Case cls_YKU.EN_有給種別CD.e4H
                        dec時間数 += 4
                    Case cls_YKU.EN_有給種別CD.e5H
                        dec時間数 += 5
                    Case cls_YKU.EN_有給種別CD.e6H
                        dec時間数 += 6
                    Case cls_YKU.EN_有給種別CD.e7H
                        dec時間数 += 7
                End Select
            Next
            tbl期間集計.Dispose()
            tbl期間集計 = Nothing
        Catch ex As Exception
            Get_期間集計 = False
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました")
        End Try

    End Function

    ''' <summary>
    ''' Converts hours into days rounding up; returns 0 when the employee is not found or has no
    ''' working time.
    ''' </summary>
    Public Function Get_時間日数換算(ByVal intSTAFFCD As Integer, ByVal int時間 As Integer) As Integer

        Get_時間日数換算 = 0
        Dim objSTAFF As New cls_従業員
        With objSTAFF
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            If .Read(intSTAFFCD) Then
                '所定労働時間を求める
                Dim s所定時間 As Decimal = .日所定労働時間
                ' Minutes are folded in as a fraction: 7 h 45 min gives 7.75 h.
                If .日所定労働分 > 0 Then
                    s所定時間 += .日所定労働分 / 60
                End If

                Dim s集計時間 As Decimal = int時間
                ' Counts a day while any hours remain: 17 h at 8 h a day gives 1 (9 left), 2 (1
                ' left), 3 (-7 left), so 3.
                Do While s集計時間 > 0 AndAlso s所定時間 > 0
                    Get_時間日数換算 += 1
                    s集計時間 -= s所定時間
                Loop
            End If
        End With
    End Function

    ''' <summary>
    ''' Works in minutes. Example at 8 h a day (480): remaining 2 h and 5 h used give -120 + 300 =
    ''' 180, one day is taken and 180 - 480 = -300 leaves 5 h.
    ''' </summary>
    Public Sub Calc_時間計算マイナス(ByVal intSTAFFCD As Integer, ByRef dec日数 As Decimal, ByRef dec時間 As Decimal, ByVal intマイナス時間 As Integer)
        '２００８／１２月より有給の取得条件が時間単位追加に伴い　
        '減数時間の計算を加味する
        '計算はＳＶ内部から時間換算する
        'ex:日所定労働時間＝8時間　集計時間=17時間の場合
        '日数計算＝17÷8＝2.125日
        '2日分は加算済みで端数の0.125日はマイナスしない
        '時間計算は0.125日分を時間に変換し計算する
        'この時点でｰがあるとき　0)以上次月加算　0)以下は繰越処理する

        If intマイナス時間 < 0 Then Exit Sub
        ' A staff code of 0 leaves the values unchanged.
        If intSTAFFCD = 0 Then Exit Sub

        Dim dec時間換算 As Decimal = 0
        Dim dec分換算 As Decimal = 0

        Dim obj従業員 As New cls_従業員
        With obj従業員
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            If .Read(intSTAFFCD) Then
                dec時間換算 = .日所定労働時間
                dec分換算 = .日所定労働分
            End If
        End With

        ' With no daily working time the days and hours stay as they were.
        If dec時間換算 = 0 AndAlso dec分換算 = 0 Then Exit Sub

        ' Daily minutes, e.g. 7 h 30 min gives 450; the Decimal result is converted implicitly to
        ' Integer.
        Dim int時間換算 As Integer = (dec時間換算 * 60) + dec分換算
        ' Starts from the remaining hours as negative minutes and adds the hours used.
        Dim int結果時間 As Integer = dec時間 * 60 * -1
        int結果時間 += (intマイナス時間 * 60)

        ' Each positive remainder costs one day, until the minutes reach zero or below.
        Do While int結果時間 > 0
            dec日数 -= 1
            int結果時間 -= int時間換算
        Loop
        ' Example without borrowing: remaining 5 h and 2 h used give -300 + 120 = -180, so 3 h
        ' remain; the value passes through Calc_端数処理 with 端数処理.切捨.
        If int結果時間 < 0 Then
            dec時間 = m_clsICF.Calc_端数処理(int結果時間 * -1 / 60, cls_PelnotraCommonFunction.端数処理.切捨)
        Else
            ' An exact zero after some hours were used clears the hours; with nothing used they
            ' keep their value.
            If intマイナス時間 > 0 AndAlso int結果時間 = 0 Then dec時間 = 0
        End If

    End Sub

    ''' <summary>
    ''' 期間内の付与残数を返す
    ''' </summary>
    ''' <param name="int開始日付"></param>
    ''' <param name="int終了日付"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_本年残日数(ByVal int開始日付 As Integer, ByVal int終了日付 As Integer) As Integer

        ' Returns the integer 本年残日数 of the newest undeleted initial or grant row in the inclusive
        ' date range; 0 when there is none or on error.
        Dim strSQL As String
        strSQL = "SELECT TOP 1 * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD
        strSQL &= " AND DATA区分 IN(" & cls_YKU.EN_有給DATA区分CD.e初期DATA & "," & cls_YKU.EN_有給DATA区分CD.e付与DATA & ")"       'DATA区分
        ' Both bounds are inclusive.
        strSQL &= " AND 日付>=" & int開始日付
        strSQL &= " AND 日付<=" & int終了日付
        strSQL &= " AND 社員No=" & m_Local.int社員No   '社員No
        strSQL &= " AND 削除済FLG=0"
        '日付DESC、DATA区分DESCの順
        strSQL &= " ORDER BY 日付 DESC,DATA区分 DESC;"
        Try
            Dim tbl残取得DATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            If tbl残取得DATA.Tables(0).Rows.Count > 0 Then
                '最後の付与日と残を取得
                Dim rowReadDATA As DataRow = tbl残取得DATA.Tables(0).Rows(0)
                Select Case rowReadDATA("DATA区分")
                    Case cls_YKU.EN_有給DATA区分CD.e初期DATA
                        Get_本年残日数 = CInt(Val(rowReadDATA("本年残日数").ToString))
                    Case cls_YKU.EN_有給DATA区分CD.e付与DATA
                        Get_本年残日数 = CInt(Val(rowReadDATA("本年残日数").ToString))
                End Select
            End If
            tbl残取得DATA.Dispose()
            tbl残取得DATA = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました(Get_指定日残(1)")
            Get_本年残日数 = 0
        End Try
    End Function

    ''' <summary>
    ''' 日付を入力すると本年の残日数と本年残時間の時間を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>年度の本年残置を返す</remarks>
    Public Sub Get_本年残日数(ByVal int開始日付 As Integer, ByVal int終了日付 As Integer, ByRef dec日数 As Decimal, ByRef dec時間 As Decimal)

        ' Same lookup as the function overload but returns days and hours through ByRef outputs,
        ' which stay untouched when no row is found.
        Dim strSQL As String
        strSQL = "SELECT TOP 1 * FROM D_10_有給情報 "
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD       '会社CD
        strSQL &= " AND DATA区分 IN(" & cls_YKU.EN_有給DATA区分CD.e初期DATA & "," & cls_YKU.EN_有給DATA区分CD.e付与DATA & ")"       'DATA区分
        strSQL &= " AND 日付>=" & int開始日付
        strSQL &= " AND 日付<=" & int終了日付
        strSQL &= " AND 社員No=" & m_Local.int社員No   '社員No
        strSQL &= " AND 削除済FLG=0"
        '日付DESC、DATA区分の順
        strSQL &= " ORDER BY 日付 DESC,DATA区分;"
        Try
            Dim tbl残取得DATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            If tbl残取得DATA.Tables(0).Rows.Count > 0 Then
                '最後の付与日と残を取得
                Dim rowReadDATA As DataRow = tbl残取得DATA.Tables(0).Rows(0)
                Select Case rowReadDATA("DATA区分")
                    Case cls_YKU.EN_有給DATA区分CD.e初期DATA
                        dec日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                        dec時間 = CDec(Val(rowReadDATA("本年残時間").ToString))
                    Case cls_YKU.EN_有給DATA区分CD.e付与DATA
                        dec日数 = CDec(Val(rowReadDATA("本年残日数").ToString))
                        dec時間 = CDec(Val(rowReadDATA("本年残時間").ToString))
                End Select
            End If
            tbl残取得DATA.Dispose()
            tbl残取得DATA = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "エラーが発生しました(Get_指定日残(1)")
        End Try
    End Sub

    ''' <summary>
    ''' Returns first, previous and next grant dates as yyyyMMdd integers, measured against
    ''' m_Local.dteシステム日付 and the company's grant timing.
    ''' </summary>
    Public Sub Set_付与日(ByVal str入社日 As String, ByRef int初回 As Integer, ByRef int前回 As Integer, ByRef int次回 As Integer)

        ' A string that is not a date leaves all three outputs unchanged.
        If IsDate(str入社日) = False Then Exit Sub

        Dim dte入社日 As Date = CType(str入社日, Date)

        m_cls会社.Read(0)

        Select Case m_cls会社.有給付与タイミング
            Case cls_YKU会社.EN_付与タイミング.e入社日基準
                ' Anniversary timing: first grant six months after hire, then yearly; hire
                ' 2022-04-01 gives 2022-10-01.
                Dim dteWork As Date = dte入社日.AddMonths(6)
                int初回 = CInt(dteWork.ToString("yyyyMMdd"))

                Dim dteTmp As Date = dteWork

                ' The yyyyMMdd strings compare as text; with system date 2024-05-10 the example
                ' steps to 2023-10-01 and stops before 2024-10-01.
                Do While dteTmp.AddYears(1).ToString("yyyyMMdd") <= m_Local.dteシステム日付.ToString("yyyyMMdd")
                    dteTmp = dteTmp.AddYears(1)
                Loop

                int前回 = CInt(dteTmp.ToString("yyyyMMdd"))

                ' The previous date is later than the system date only when no grant has happened
                ' yet; then next equals previous, otherwise the next is one year on (20241001 in
                ' the example).
                If dteTmp.ToString("yyyyMMdd") > m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    int次回 = CInt(dteTmp.ToString("yyyyMMdd"))
                Else
                    int次回 = CInt(dteTmp.AddYears(1).ToString("yyyyMMdd"))
                End If

            Case cls_YKU会社.EN_付与タイミング.e初年度基準
                ' Collective timing: 有給一斉付与年月 formatted with 00/00 is appended to the hire year to
                ' form the yearly grant date.
                Dim dte付与日 As Date = CType(dte入社日.Year & "/" & Format(m_cls会社.有給一斉付与年月, "00/00"), Date)

                int初回 = CInt(dte入社日.ToString("yyyyMMdd"))

                Dim dteTmp As Date = dte付与日
                Do While dteTmp.AddYears(1).ToString("yyyyMMdd") <= m_Local.dteシステム日付.ToString("yyyyMMdd")
                    dteTmp = dteTmp.AddYears(1)
                Loop

                ' DateDiff counts month boundaries crossed; under 12 of them the hire date stands
                ' as the previous grant.
                If DateDiff(DateInterval.Month, dte入社日, dteTmp) >= 12 Then
                    int前回 = CInt(dteTmp.ToString("yyyyMMdd"))
                Else
                    int前回 = CInt(dte入社日.ToString("yyyyMMdd"))
                End If

                ' An integer compared with a yyyyMMdd string is converted implicitly; a hire date
                ' on or after the system date becomes the previous grant.
                If int初回 >= m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    int前回 = int初回
                End If

                If dteTmp.ToString("yyyyMMdd") > m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    int次回 = CInt(dteTmp.ToString("yyyyMMdd"))
                Else
                    int次回 = CInt(dteTmp.AddYears(1).ToString("yyyyMMdd"))
                End If

            Case cls_YKU会社.EN_付与タイミング.e翌年度基準
                ' Next-year timing: first grant six months after hire, then on the yearly date.
                Dim dte付与日 As Date = CType(dte入社日.Year & "/" & Format(m_cls会社.有給一斉付与年月, "00/00"), Date)

                Dim dte初回 As Date = dte入社日.AddMonths(6) '初回付与日

                ' Example: hire 2023-07-01 gives a first grant of 2024-01-01; the yearly date
                ' 2023-04-01 is not after it, so it moves to 2024-04-01.
                If dte付与日.ToString("yyyyMMdd") <= dte初回.ToString("yyyyMMdd") Then
                    dte付与日 = dte付与日.AddYears(1)
                End If

                Dim dte前回 As Date = Nothing  '１年以内前回付与期
                ' First grant still ahead (or today): the first grant is also the previous one.
                If dte初回.ToString("yyyyMMdd") >= m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    '初回付与のとき
                    int初回 = CInt(dte初回.ToString("yyyyMMdd"))
                    dte前回 = dte初回
                    int前回 = CInt(dte前回.ToString("yyyyMMdd"))
                Else
                    '初回付与時はないとき
                    int初回 = CInt(dte初回.ToString("yyyyMMdd"))

                    ' Example with system date 2024-05-10: 2024-04-01 has passed, so it becomes
                    ' the previous grant, and the loop below finds no later anniversary on or
                    ' before 2024-05-10.
                    If dte付与日.ToString("yyyyMMdd") >= m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                        dte前回 = dte初回
                    Else
                        dte前回 = dte付与日
                    End If


                    'while内部変更
                    Do While dte前回.AddYears(1).ToString("yyyyMMdd") <= m_Local.dteシステム日付.ToString("yyyyMMdd")
                        dte前回 = dte前回.AddYears(1)
                    Loop
                    int前回 = CInt(dte前回.ToString("yyyyMMdd"))
                End If

                ' The next date starts at the yearly date and, once that has passed, steps a year
                ' at a time until it is after the previous grant: 2024-04-01 becomes 2025-04-01.
                Dim dte次回 As Date = dte付与日
                If dte次回.ToString("yyyyMMdd") <= m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    Do While dte前回.ToString("yyyyMMdd") >= dte次回.ToString("yyyyMMdd")
                        dte次回 = dte次回.AddYears(1)
                    Loop

                End If

                ' The previous date is after the system date only when the first grant is still
                ' ahead, in which case it is also the next.
                If dte前回.ToString("yyyyMMdd") > m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    int次回 = CInt(dte前回.ToString("yyyyMMdd"))
                Else
                    int次回 = CInt(dte次回.ToString("yyyyMMdd"))
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Takes days from the carry-over first and spills any shortfall into the current year; hours
    ''' come from carry-over hours while carry-over days remain, otherwise from the current year,
    ''' borrowing whole days.
    ''' </summary>
    Public Sub Calc_繰越マイナス(ByVal int社員No As Integer, ByRef dec繰越日数 As Decimal, ByRef dec繰越時間 As Decimal, _
                                 ByRef dec本年日数 As Decimal, ByRef dec本年時間 As Decimal, ByVal dec使用日数 As Decimal, ByVal dec使用時間 As Decimal)

        ' Only 日所定労働時間 is used for borrowing; when it is 0 the hour loops stop and hours may stay
        ' negative.
        Dim obj社員 As New cls_従業員
        With obj社員
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .Read(int社員No)
        End With
        ' Example at 8 h a day: carry-over 2 d 3 h, current 10 d 0 h, usage 3 d 5 h leaves
        ' carry-over days at -1.
        dec繰越日数 -= dec使用日数

        ' In the example the 3 carry-over hours join the current hours and current days drop to 9,
        ' with carry-over now 0 d 0 h.
        If dec繰越日数 < 0 Then
            dec本年時間 += dec繰越時間
            dec繰越時間 = 0
            dec本年日数 -= Math.Abs(dec繰越日数)
            dec繰越日数 = 0
        End If
        ' Hours are handled after days, so they see the carry-over days left by the day step.
        If dec使用時間 > 0 Then

            ' Carry-over days remain: hours come from carry-over hours, borrowing carry-over days,
            ' and any day shortfall spills to the current year as above.
            If dec繰越日数 > 0 Then
                dec繰越時間 -= dec使用時間
                Do While dec繰越時間 < 0 AndAlso obj社員.日所定労働時間 > 0
                    dec繰越時間 += obj社員.日所定労働時間
                    dec繰越日数 -= 1
                Loop
                If dec繰越日数 < 0 Then
                    dec本年時間 += dec繰越時間
                    dec繰越時間 = 0
                    dec本年日数 -= Math.Abs(dec繰越日数)
                    dec繰越日数 = 0
                End If
            Else
                ' In the example 0 carry-over hours cannot cover 5, so 5 comes from the current 3
                ' h, giving -2, then 6 h after borrowing: 8 d 6 h remain.
                If dec繰越時間 >= dec使用時間 Then
                    dec繰越時間 -= dec使用時間
                Else
                    dec使用時間 -= dec繰越時間
                    dec繰越時間 = 0
                    If dec使用時間 > 0 Then
                        dec本年時間 -= dec使用時間
                        Do While dec本年時間 < 0 AndAlso obj社員.日所定労働時間 > 0
                            dec本年時間 += obj社員.日所定労働時間
                            dec本年日数 -= 1
                        Loop
                    End If
                End If
            End If
        End If

    End Sub


#End Region

End Class
