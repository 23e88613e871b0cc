Imports GrapeCity.Win.Editors
Partial Public Class frmYKU0015_個別有給入力
    Inherits System.Windows.Forms.Form

    Private Structure STRUCT_LOCAL
        Dim int会社CD As Integer
        Dim dteシステム日付 As Date
        Dim int起動MODE As cls_YKU会社.EN_起動MODE
        ''' <summary>
        ''' Binding the department combo raises SelectedIndexChanged; this flag stops each of those
        ''' events from running a query.
        ''' </summary>
        Dim blnDataLoad As Boolean              ' 部署の読込中は一覧を作らない
        ''' <summary>
        ''' 0 disables every day combo and stops 登録.
        ''' </summary>
        Dim int社員No As Integer                ' 表示中の社員(0 = なし)
        Dim str氏名 As String
        ''' <summary>
        ''' Set_カレンダー always stores the first of the month, so slot and day arithmetic can start
        ''' from day 1.
        ''' </summary>
        Dim dte表示年月 As Date                 ' カレンダーに表示中の月の 1 日
    End Structure

#Region "Property"
    ''' <summary>
    ''' All setters must run before Show, because Load reads the company and builds the lists from
    ''' these helpers.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_clsICF.ConectionString = value
            m_cls有給.ConnectionString = value
            m_cls会社.ConnectionString = value
        End Set
    End Property

    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
            m_cls有給.会社CD = value
            m_cls会社.会社CD = value
        End Set
    End Property

    ''' <summary>
    ''' Decides which month is shown first at Load.
    ''' </summary>
    Public WriteOnly Property システム日付() As Date
        Set(ByVal value As Date)
            m_Local.dteシステム日付 = value
            m_cls有給.システム日付 = value
        End Set
    End Property

    Public WriteOnly Property 起動MODE As cls_YKU会社.EN_起動MODE
        Set(ByVal value As cls_YKU会社.EN_起動MODE)
            m_Local.int起動MODE = value
        End Set
    End Property
#End Region

#Region "コントロールイベント"
    ''' <summary>
    ''' Order matters: the company flags decide the hour labels and the combo items, so the company
    ''' is read first. The combo items must exist before Set_カレンダー selects index 0. Set_部署 binds
    ''' quietly and then one list is built.
    ''' </summary>
    Private Sub frmYKU0015_個別有給入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = Text & " - " & CN_APPNAME
        ' The Boolean result is ignored; if the read fails, the flags keep whatever cls_YKU会社
        ' holds.
        m_cls会社.Read(0)
        ' 時間単位を使わない会社では時間の欄を出さない
        lbl_前月残時間.Visible = m_cls会社.有給付与_時間
        lbl_有給残時間.Visible = m_cls会社.有給付与_時間
        lbl_有給残時間Title.Visible = m_cls会社.有給付与_時間
        Call Set_種別リスト()
        Call Set_部署()
        Call Set_従業員一覧()
        dte_入力年月.Value = New Date(m_Local.dteシステム日付.Year, m_Local.dteシステム日付.Month, 1)
        ' No employee is selected yet, so every day combo starts disabled.
        Call Set_カレンダー(dte_入力年月.Value)
        If m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版 Then '期限切れの場合は、登録ボタンを押せない
            btn_登録.Enabled = False
        End If
    End Sub

    Private Sub cmb_部署_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_部署.SelectedIndexChanged
        Call Set_従業員一覧()
    End Sub

    Private Sub txt_KEY_TextChanged(sender As Object, e As EventArgs) Handles txt_KEY.TextChanged
        ' Each keystroke rebuilds the list with a new query.
        Call Set_従業員一覧()
    End Sub

    ''' <summary>一覧で選んだ社員を表示する</summary>
    Private Sub dgv_従業員_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_従業員.CellClick
        ' RowIndex -1 is the header row.
        If e.RowIndex < 0 Then Exit Sub
        txt_社員番号.Value = CDec(dgv_従業員.Rows(e.RowIndex).Cells(No.Index).Value)
        Call Set_社員(CInt(txt_社員番号.Value))
    End Sub

    ''' <summary>社員番号が変わったときだけ読み直す(入力中の印を消さないため)</summary>
    Private Sub txt_社員番号_Leave(sender As Object, e As EventArgs) Handles txt_社員番号.Leave
        ' An empty box (Nothing) counts as 0, so clearing it hides the shown employee.
        Dim int社員No As Integer = CInt(If(txt_社員番号.Value, 0D))
        ' The same number keeps unregistered marks. A different one reloads the employee and drops
        ' those marks.
        If int社員No = m_Local.int社員No Then Exit Sub
        Call Set_社員(int社員No)
    End Sub

    ''' <summary>社員番号の社員で入力年月の月を表示する</summary>
    Private Sub btn_更新_Click(sender As Object, e As EventArgs) Handles btn_更新.Click
        ' Always reloads and drops unregistered marks. It uses the month in dte_入力年月, whereas 登録
        ' and 入力取消 use the month already shown.
        Call Set_社員(CInt(If(txt_社員番号.Value, 0D)))
    End Sub

    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        If m_Local.int社員No = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "確認")
            Exit Sub
        End If
        ' Refused marks stay on screen to be corrected.
        If Save_有給() Then
            ' Reloads from the database after success, so the combos and balances match what was
            ' stored.
            Call Set_カレンダー(m_Local.dte表示年月)
        End If
    End Sub

    ''' <summary>登録していない印を捨て、表示中の月を読み直す</summary>
    Private Sub btn_入力取消_Click(sender As Object, e As EventArgs) Handles btn_入力取消.Click
        Call Set_カレンダー(m_Local.dte表示年月)
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub
#End Region

#Region "表示"
    Private Sub Set_部署()
        ' Only departments with 有効FLG=0 that are not deleted are listed.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT 部署名,部署CD FROM M_03_部署 WHERE 会社CD=? AND 有効FLG=0 AND 削除済FLG=0 ORDER BY 部署CD", "t_Tmp", m_Local.int会社CD)
        ' 先頭の (全て) は部署で絞り込まない
        Dim dRow As DataRow = ds.Tables(0).NewRow()
        dRow("部署名") = "(全て)"
        dRow("部署CD") = 0
        ' The (全て) row goes at index 0; Get_従業員DATA skips the department filter by checking the
        ' index, not this 0 code.
        ds.Tables(0).Rows.InsertAt(dRow, 0)
        ' Setting DataSource and SelectedIndex both raise SelectedIndexChanged; the flag makes
        ' those calls return without querying.
        m_Local.blnDataLoad = True
        cmb_部署.DataSource = ds.Tables(0)
        cmb_部署.DisplayMember = "部署名"
        cmb_部署.ValueMember = "部署CD"
        cmb_部署.SelectedIndex = 0
        m_Local.blnDataLoad = False
    End Sub

    Private Sub Set_従業員一覧()
        If m_Local.blnDataLoad Then Exit Sub
        Dim ds As DataSet = Get_従業員DATA(0)
        ' The grid is cleared and refilled on every call.
        dgv_従業員.Rows.Clear()
        For Each dRow As DataRow In ds.Tables(0).Rows
            dgv_従業員.Rows.Add(dRow("社員No"), dRow("氏名"), dRow("部署名"), Fmt_日付(dRow("初回時前回付与日")), Fmt_日付(dRow("最新付与日")),
                             Fmt_日付(dRow("初回付与日")), Fmt_日付(dRow("次回付与日")), dRow("日所定労働時間"), dRow("日所定労働分"))
        Next
        ds.Dispose()
    End Sub

    ''' <summary>
    ''' int社員No の社員(0 は一覧用: 有効な社員を部署と氏名・カナで絞り込む)。
    ''' </summary>
    Private Function Get_従業員DATA(int社員No As Integer) As DataSet
        ' The ? parameters are positional, so values are added in the same order as the ? marks:
        ' 会社CD, then 社員No or 部署CD, then the two LIKE patterns.
        Dim lstValue As New List(Of Object) From {m_Local.int会社CD}
        Dim strSQL As String = "SELECT 社員No,氏名,M_03_部署.部署名,初回時前回付与日,最新付与日,初回付与日,次回付与日,日所定労働時間,日所定労働分"
        strSQL &= " FROM M_09_社員 LEFT JOIN M_03_部署 ON M_09_社員.会社CD=M_03_部署.会社CD AND M_09_社員.部署CD=M_03_部署.部署CD"
        strSQL &= " WHERE M_09_社員.会社CD=? AND M_09_社員.削除済FLG=0"
        ' By number, 有効FLG is not checked, so an employee who is not deleted opens even if
        ' excluded from the list.
        If int社員No <> 0 Then
            strSQL &= " AND 社員No=?"
            lstValue.Add(int社員No)
        Else
            strSQL &= " AND M_09_社員.有効FLG=0"
            If cmb_部署.SelectedIndex > 0 Then
                strSQL &= " AND M_09_社員.部署CD=?"
                lstValue.Add(cmb_部署.SelectedValue)
            End If
            ' The test uses the untrimmed length but the pattern uses the trimmed text. Example: a
            ' box holding only spaces gives "%%", which filters nothing.
            If txt_KEY.TextLength > 0 Then
                strSQL &= " AND (氏名 LIKE ? OR カナ氏名 LIKE ?)"
                ' The same pattern is bound twice, once for each ?.
                lstValue.Add("%" & txt_KEY.Text.Trim & "%")
                lstValue.Add("%" & txt_KEY.Text.Trim & "%")
            End If
        End If
        strSQL &= " ORDER BY 社員No"
        Return m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", lstValue.ToArray())
    End Function

    ''' <summary>
    ''' Shows employee int社員No (0 = none) and the month of dte_入力年月. An unknown number is refused:
    ''' a message, and no employee is shown.
    ''' </summary>
    Private Sub Set_社員(int社員No As Integer)
        ' Everything is cleared first, so an unknown number or 0 leaves no employee shown.
        m_Local.int社員No = 0
        m_Local.str氏名 = ""
        lbl_氏名.Text = ""
        lbl_部署.Text = ""
        lbl_付与日.Text = ""
        If int社員No <> 0 Then
            Dim ds As DataSet = Get_従業員DATA(int社員No)
            If ds.Tables(0).Rows.Count = 0 Then
                txt_社員番号.Value = Nothing
                MsgBox("社員番号 " & int社員No & " の社員は登録されていません", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "確認")
            Else
                Dim dRow As DataRow = ds.Tables(0).Rows(0)
                m_Local.int社員No = int社員No
                m_Local.str氏名 = dRow("氏名").ToString
                lbl_氏名.Text = m_Local.str氏名
                lbl_部署.Text = dRow("部署名").ToString
                lbl_付与日.Text = "最新付与日 " & Fmt_日付(dRow("最新付与日"))
            End If
            ds.Dispose()
        End If
        ' m_cls有給 gets the employee (or 0) before Set_カレンダー reads that employee's data.
        m_cls有給.社員No = m_Local.int社員No
        m_cls有給.氏名 = m_Local.str氏名
        Call Set_カレンダー(dte_入力年月.Value)
    End Sub

    ''' <summary>
    ''' Shows the month of dte年月 for the employee shown: the day slots (slot 1 is the Sunday of the
    ''' first week), what is recorded for each day, and the balances.
    ''' </summary>
    Private Sub Set_カレンダー(dte年月 As Date)
        m_Local.dte表示年月 = New Date(dte年月.Year, dte年月.Month, 1)
        lbl_給与年月.Text = m_Local.dte表示年月.ToString("yyyy年MM月") & "分"
        ' DayOfWeek runs from Sunday 0 to Saturday 6, which equals the number of slots before day
        ' 1. Example: a month starting on Wednesday (3) puts day 1 in slot 4.
        Dim int空き As Integer = m_Local.dte表示年月.DayOfWeek
        ' 42 slots are six weeks, enough for the largest case: 6 leading slots plus 31 days is 37.
        For intSlot As Integer = 1 To 42
            Dim dte As Date = m_Local.dte表示年月.AddDays(intSlot - 1 - int空き)
            Dim bln当月 As Boolean = (dte.Month = m_Local.dte表示年月.Month)
            Get_lbl(intSlot).Text = If(bln当月, CStr(dte.Day), "")
            Get_lbl(intSlot).ForeColor = If(dte.DayOfWeek = DayOfWeek.Sunday, Color.Red, If(dte.DayOfWeek = DayOfWeek.Saturday, Color.Blue, Color.Black))
            ' The gray picture covers slots outside the month; those slots have no number and a
            ' disabled combo.
            Get_pic(intSlot).Visible = Not bln当月
            ' Index 0 is the empty entry, so leftover marks are cleared before the stored ones are
            ' applied.
            Get_cmb(intSlot).SelectedIndex = 0
            Get_cmb(intSlot).Enabled = bln当月 AndAlso m_Local.int社員No <> 0
        Next
        For Each dRow As DataRow In m_cls有給.Get_有給利用DATA(m_Local.dte表示年月).Rows
            ' Mod binds tighter than +, so the slot is int空き plus the day of month. Example: a 日付
            ' ending in 15 with int空き 5 goes to slot 20.
            Call Set_種別(Get_cmb(int空き + CInt(dRow("日付")) Mod 100), CInt(dRow("有給種別CD")))
        Next
        Call Set_残数()
    End Sub

    ''' <summary>
    ''' Balances of the month shown, by cls_有給管理: carried in from the end of the previous month,
    ''' granted in the month, used in the month, and left at the month end.
    ''' </summary>
    Private Sub Set_残数()
        ' Cleared before the employee check, so with no employee every balance shows blank.
        For Each lbl As Label In {lbl_前月残日数, lbl_前月残時間, lbl_当月付与数, lbl_使用日数, lbl_有給残日数, lbl_有給残時間}
            lbl.Text = ""
        Next
        If m_Local.int社員No = 0 Then Exit Sub
        Dim int開始 As Integer = Get_年月日(m_Local.dte表示年月)
        ' Adding one month and going back one day gives the last day of the shown month, whatever
        ' its length.
        Dim int終了 As Integer = Get_年月日(m_Local.dte表示年月.AddMonths(1).AddDays(-1))
        Dim dec前年 As Decimal = 0
        Dim dec本年 As Decimal = 0
        Dim dec時間 As Decimal = 0
        ' The balance on the day before the month starts is the amount carried in; the 前年 and 本年
        ' days are shown as one total.
        m_cls有給.Get_指定日残(Get_年月日(m_Local.dte表示年月.AddDays(-1)), dec前年, dec本年, dec時間, True)
        lbl_前月残日数.Text = Format(dec前年 + dec本年, "0.#") & "日"
        lbl_前月残時間.Text = Format(dec時間, "0.#") & "時間"
        ' Shown as returned, without the "0.#" format used on the other labels.
        lbl_当月付与数.Text = m_cls有給.Get_本年残日数(int開始, int終了) & "日"
        Dim dec使用日数 As Decimal = 0
        Dim dec使用時間 As Decimal = 0
        m_cls有給.Get_期間集計(int開始, int終了, dec使用日数, dec使用時間, True)
        ' Hours appear only when more than 0 were used.
        lbl_使用日数.Text = Format(dec使用日数, "0.#") & "日" & If(dec使用時間 > 0, " " & dec使用時間 & "時間", "")
        ' The same ByRef variables are overwritten with the balance on the last day of the month.
        m_cls有給.Get_指定日残(int終了, dec前年, dec本年, dec時間, True)
        lbl_有給残日数.Text = Format(dec前年 + dec本年, "0.#") & "日"
        lbl_有給残時間.Text = Format(dec時間, "0.#") & "時間"
    End Sub
#End Region

#Region "登録"
    ''' <summary>
    ''' Writes the marks of the month shown through cls_有給管理.Save_有給利用DATA, which refuses them
    ''' (the reason shown, the earlier rows kept) by the rules of one employee's month.
    ''' </summary>
    Private Function Save_有給() As Boolean
        ' Clone copies only the columns, so the new rows match the schema that Get_有給利用DATA
        ' returns. Rows.Add fills them by position: date first, then kind.
        Dim tbl新 As DataTable = m_cls有給.Get_有給利用DATA(m_Local.dte表示年月).Clone()
        Dim int空き As Integer = m_Local.dte表示年月.DayOfWeek
        For intDay As Integer = 1 To Date.DaysInMonth(m_Local.dte表示年月.Year, m_Local.dte表示年月.Month)
            ' The combo text is turned back into a code by Get_種別CD.
            Dim int種別 As Integer = Get_種別CD(Get_cmb(int空き + intDay).Text)
            If int種別 <> cls_YKU.EN_有給種別CD.e無し Then
                ' Adding within one month never carries over. Example: day 15 is the code of day 1
                ' plus 14.
                tbl新.Rows.Add(Get_年月日(m_Local.dte表示年月) + intDay - 1, int種別)
            End If
        Next

        ' An empty string means the rows were stored. Otherwise the reason is shown and the marks
        ' stay on screen for correction.
        Dim str理由 As String = m_cls有給.Save_有給利用DATA(m_Local.dte表示年月, tbl新)
        If str理由 <> "" Then MsgBox(str理由, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "確認")
        Return str理由 = ""
    End Function
#End Region

#Region "有給の種類"
    ''' <summary>The day combos offer none and the units the company allows.</summary>
    Private Sub Set_種別リスト()
        ' The "" item at index 0 is the empty choice that Set_カレンダー selects.
        Dim lst種別 As New List(Of String) From {""}
        If m_cls会社.有給付与_1日 Then lst種別.Add(Get_種別名(cls_YKU.EN_有給種別CD.e1日))
        If m_cls会社.有給付与_半日 Then lst種別.Add(Get_種別名(cls_YKU.EN_有給種別CD.e半日))
        If m_cls会社.有給付与_時間 Then
            ' Loops over the enum values as integers; each hour kind is shown as its own code
            ' number followed by "H".
            For int時間 As Integer = cls_YKU.EN_有給種別CD.e1H To cls_YKU.EN_有給種別CD.e7H
                lst種別.Add(Get_種別名(int時間))
            Next
        End If
        For intSlot As Integer = 1 To 42
            ' Items are replaced in every slot, which also removes kinds that Set_種別 added
            ' earlier.
            Get_cmb(intSlot).Items.Clear()
            Get_cmb(intSlot).Items.AddRange(lst種別.ToArray())
        Next
    End Sub

    ''' <summary>Selects a recorded kind; one the company no longer offers is added so that registering keeps it.</summary>
    Private Sub Set_種別(cmb As GcComboBox, int種別 As Integer)
        Dim str種別 As String = Get_種別名(int種別)
        ' An unknown code leaves the combo empty, so that day is not written at the next 登録.
        If str種別 = "" Then Exit Sub
        ' Added only to this slot's combo.
        If cmb.Items.Contains(str種別) = False Then cmb.Items.Add(str種別)
        cmb.SelectedItem = str種別
    End Sub

    Private Function Get_種別名(int種別 As Integer) As String
        Select Case int種別
            Case cls_YKU.EN_有給種別CD.e1日
                Return "1日"
            Case cls_YKU.EN_有給種別CD.e半日
                Return "半日"
            Case cls_YKU.EN_有給種別CD.e1H To cls_YKU.EN_有給種別CD.e7H
                Return int種別 & "H"
        End Select
        Return ""
    End Function

    Private Function Get_種別CD(str種別 As String) As Integer
        Select Case str種別
            Case "1日"
                Return cls_YKU.EN_有給種別CD.e1日
            Case "半日"
                Return cls_YKU.EN_有給種別CD.e半日
            Case ""
                Return cls_YKU.EN_有給種別CD.e無し
        End Select
        ' Val reads the leading digits, so "3H" gives 3, the same code that Get_種別名 turned into
        ' "3H".
        Return CInt(Val(str種別))                          '"1H"～"7H"
    End Function
#End Region

#Region "部品"
    Private Function Get_lbl(intSlot As Integer) As Label
        ' Slots are found by name, so the number in a control's name must match its slot.
        Return CType(con_Calendar.Controls("lbl_Day" & intSlot), Label)
    End Function

    Private Function Get_cmb(intSlot As Integer) As GcComboBox
        Return CType(con_Calendar.Controls("cmb_Day" & intSlot), GcComboBox)
    End Function

    Private Function Get_pic(intSlot As Integer) As PictureBox
        Return CType(con_Calendar.Controls("pic_Gray" & intSlot), PictureBox)
    End Function

    Private Function Get_年月日(dte As Date) As Integer
        ' A yyyyMMdd integer, so comparing two of these numbers orders them as dates.
        Return CInt(dte.ToString("yyyyMMdd"))
    End Function

    ''' <summary>yyyyMMdd as yyyy/MM/dd; 0 or empty as "".</summary>
    Private Function Fmt_日付(objValue As Object) As String
        ' DBNull gives "", which Val turns into 0 and which is shown as an empty string.
        Dim int日付 As Integer = CInt(Val(objValue.ToString))
        If int日付 = 0 Then Return ""
        ' The format puts slashes into the 8-digit number as yyyy/MM/dd.
        Return Format(int日付, "0000/00/00")
    End Function
#End Region

End Class
