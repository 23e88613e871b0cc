Imports GrapeCity.Win.Input.Interop
''' <summary>
''' frmYKU9100 の画面処理: メニューから受け取る値、リストの準備、社員一覧、社員の表示と入力欄のクリア、
''' 入力欄の移動と色、付与日の表示。
''' </summary>
Partial Public Class frmYKU9100_従業員入力

#Region "Property"
    ''' <summary>Connectionstring値（画面と有給・会社クラスのSQLに使う）</summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            ' One value feeds the form's own queries and both helper classes; it must be set
            ' before Load, which reads the company and fills the lists.
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
            m_cls会社.ConnectionString = value
            m_cls有給.ConnectionString = value
        End Set
    End Property
    ''' <summary>会社CD</summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            ' Used as the first SQL parameter of every query here, and copied into both helper
            ' classes.
            m_Local.int会社CD = value
            m_cls会社.会社CD = value
            m_cls有給.会社CD = value
        End Set
    End Property
    ''' <summary>システム日付（付与日・退職の判定の基準日）</summary>
    Public WriteOnly Property システム日付() As Date
        Set(ByVal value As Date)
            ' Also pushed into m_cls有給; Set_付与日 swaps that copy for a while and restores it from
            ' this field.
            m_Local.dteシステム日付 = value
            m_cls有給.システム日付 = value
        End Set
    End Property
    ''' <summary>起動MODE（期限切版では登録・削除などの書込みができない）</summary>
    Public WriteOnly Property 起動MODE() As cls_YKU会社.EN_起動MODE
        Set(ByVal value As cls_YKU会社.EN_起動MODE)
            m_Local.enm起動 = value
        End Set
    End Property
    ''' <summary>データフォルダ（入出力のファイルを置く既定のフォルダ）</summary>
    Public WriteOnly Property DBPath() As String
        Set(ByVal value As String)
            m_Local.strDBPath = value
        End Set
    End Property
    ''' <summary>開いたときに表示する社員No（0 は新規入力）</summary>
    Public WriteOnly Property 選択社員No() As Integer
        Set(ByVal value As Integer)
            ' 0, or a number that is not found, opens the form in new-entry mode. After that it
            ' tracks the employee currently shown.
            m_Local.int選択社員No = value
        End Set
    End Property
    ''' <summary>社員・部署のデータを書き換えたとき True</summary>
    Public ReadOnly Property 更新() As Boolean
        Get
            Return m_Local.bln更新
        End Get
    End Property
#End Region

#Region "フォームイベント"
    Private Sub frmYKU9100_従業員入力_Load(sender As Object, e As EventArgs) Handles Me.Load
        Text = Text & " - " & CN_APPNAME
        ' If the caller set no date, the field is still Date.MinValue; going through the property
        ' also hands today to m_cls有給.
        If m_Local.dteシステム日付 = Date.MinValue Then システム日付 = Today
        ' While this flag is set, change handlers neither mark the input as changed nor recompute
        ' grant dates.
        m_Local.blnDataLoad = True
        ' The company must be read before the lists are filled, because work pattern index 0
        ' copies its standard daily hours.
        m_cls会社.Read(0)
        Dim int年 As Integer = m_Local.dteシステム日付.Year
        ' With a system year of 2024, birth years run 1930 to 2024, and hire and leaving years run
        ' 1970 to 2025.
        Set_年リスト(cmb_生年月日_年, 1930, int年)
        Set_年リスト(cmb_入社日付_年, 1970, int年 + 1)
        Set_年リスト(cmb_退職日付_年, 1970, int年 + 1)
        Set_部署リスト()
        Set_List()
        '期限切れの場合は、書込みのボタンを押せない
        If m_Local.enm起動 = cls_YKU会社.EN_起動MODE.期限切版 Then
            btn_登録.Enabled = False
            btn_削除.Enabled = False
            btn_社員番号変更.Enabled = False
            btn_部署.Enabled = False
            btn_入出力.Enabled = False
        End If
        m_Local.blnDataLoad = False
        ' OrElse skips the lookup for 0; a missing or deleted employee also falls back to a
        ' cleared form.
        If m_Local.int選択社員No = 0 OrElse Show_社員(m_Local.int選択社員No) = False Then
            Call Clear_入力()
        End If
    End Sub

    Private Sub frmYKU9100_従業員入力_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter
                ' Enter still presses a button, the grid keeps its keys, Alt+Down opens a list, and an open list keeps its arrows.
                If e.KeyCode = Keys.Enter AndAlso TypeOf ActiveControl Is Button Then Exit Sub
                If TypeOf ActiveControl Is DataGridView OrElse e.Alt Then Exit Sub
                If TypeOf ActiveControl Is ComboBox AndAlso CType(ActiveControl, ComboBox).DroppedDown Then Exit Sub
                ' Up moves backward; Down and Enter move forward, or backward when Shift is held.
                SelectNextControl(ActiveControl, CBool(IIf(e.KeyCode = Keys.Up, False, IIf(e.Modifiers = Keys.Shift, False, True))), True, True, True)
                ' Both flags are set so the focused control does not also act on the key.
                e.Handled = True
                e.SuppressKeyPress = True
        End Select
    End Sub

    Private Sub frmYKU9100_従業員入力_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled when there are unsaved changes and the user answers No.
        If Check_破棄() = False Then e.Cancel = True
    End Sub

    Private Sub frmYKU9100_従業員入力_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If m_mnu入出力 IsNot Nothing Then m_mnu入出力.Dispose()
        m_mnu入出力 = Nothing
        m_cls有給 = Nothing
        m_cls会社 = Nothing
        m_clsICF = Nothing
    End Sub
#End Region

#Region "コントロールイベント"
    ''' <summary>入力欄がフォーカスを得たとき、背景を黄色にする</summary>
    Private Sub 入力欄_Enter(sender As Object, e As EventArgs) Handles txt_KANA.Enter, txt_氏名.Enter, txt_社員番号.Enter,
            cmb_性別.Enter, cmb_部署.Enter, cmb_生年月日_年.Enter, cmb_生年月日_月.Enter, cmb_生年月日_日.Enter,
            cmb_入社日付_年.Enter, cmb_入社日付_月.Enter, cmb_入社日付_日.Enter, cmb_退職日付_年.Enter, cmb_退職日付_月.Enter, cmb_退職日付_日.Enter
        CType(sender, Control).BackColor = Color.Yellow
    End Sub

    ''' <summary>入力欄がフォーカスを失ったとき、背景を元に戻す</summary>
    Private Sub 入力欄_Leave(sender As Object, e As EventArgs) Handles txt_KANA.Leave, txt_氏名.Leave, txt_社員番号.Leave,
            cmb_性別.Leave, cmb_部署.Leave, cmb_生年月日_年.Leave, cmb_生年月日_月.Leave, cmb_生年月日_日.Leave,
            cmb_入社日付_年.Leave, cmb_入社日付_月.Leave, cmb_入社日付_日.Leave, cmb_退職日付_年.Leave, cmb_退職日付_月.Leave, cmb_退職日付_日.Leave
        CType(sender, Control).BackColor = Color.White
    End Sub

    ''' <summary>
    ''' 社員番号を離れたとき: 登録済みの番号ならその社員を表示する。別の社員を表示中に未登録の番号を
    ''' 入れたときは、その番号で新規入力にする。
    ''' </summary>
    Private Sub txt_社員番号_Leave(sender As Object, e As EventArgs) Handles txt_社員番号.Leave
        ' Skips numbers written by code under the load flag, such as the restore below.
        If m_Local.blnDataLoad Then Exit Sub
        ' An empty field reads as 0.
        Dim int社員No As Integer = CInt(If(txt_社員番号.Value, 0D))
        If int社員No = 0 OrElse int社員No = m_Local.int選択社員No Then Exit Sub
        Dim bln登録済 As Boolean = Is社員(int社員No, False)
        ' In new-entry mode an unregistered number is simply the number being typed, so nothing
        ' switches.
        If bln登録済 = False AndAlso m_Local.int選択社員No = 0 Then Exit Sub
        If Check_破棄() = False Then
            m_Local.blnDataLoad = True
            ' Puts back the number of the employee still shown, or blanks the field in new-entry
            ' mode.
            txt_社員番号.Value = If(m_Local.int選択社員No > 0, m_Local.int選択社員No, Nothing)
            m_Local.blnDataLoad = False
            Exit Sub
        End If
        If bln登録済 Then
            Call Show_社員(int社員No)
        Else
            ' Clear_入力 fills in the next free number, so the typed number is written back after
            ' it. For example, showing employee 5 and typing an unused 99 gives a new entry
            ' numbered 99.
            Call Clear_入力()
            txt_社員番号.Value = int社員No
        End If
    End Sub

    Private Sub cmb_入社日付_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_入社日付_年.SelectedIndexChanged, cmb_入社日付_月.SelectedIndexChanged, cmb_入社日付_日.SelectedIndexChanged
        ' Changing the year or month rebuilds the day list; a day change does not need that.
        If sender IsNot cmb_入社日付_日 Then Set_日リスト(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日)
        If m_Local.blnDataLoad = False Then Call Set_付与日()
    End Sub

    Private Sub cmb_生年月日_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_生年月日_年.SelectedIndexChanged, cmb_生年月日_月.SelectedIndexChanged
        ' Only the year and month are wired here; a birth day change is caught by 入力欄_Changed.
        Set_日リスト(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日)
    End Sub

    ''' <summary>入力の変更を覚える（終了・社員の切替えで確認する）</summary>
    Private Sub 入力欄_Changed(sender As Object, e As EventArgs) Handles txt_氏名.TextChanged, txt_KANA.TextChanged, txt_役職.TextChanged,
            txt_日所定労働時間.TextChanged, txt_日所定労働分.TextChanged, txt_初期時_前回付与日数.TextChanged, txt_初期時_繰越日数.TextChanged,
            txt_初期時_繰越時間.TextChanged, txt_初期時_使用日数.TextChanged, txt_初期時_使用時間.TextChanged,
            cmb_性別.SelectedIndexChanged, cmb_部署.SelectedIndexChanged, cmb_勤務形態.SelectedIndexChanged, cmb_週所定労働日数.SelectedIndexChanged,
            cmb_生年月日_日.SelectedIndexChanged, cmb_入社日付_日.SelectedIndexChanged, cmb_退職日付_日.SelectedIndexChanged
        ' Show_社員 and Clear_入力 reset this flag after filling the fields.
        If m_Local.blnDataLoad = False Then m_Local.blnChangeFlg = True
    End Sub

    ''' <summary>一覧の行をクリックすると、その社員を表示する</summary>
    Private Sub dgv_従業員_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_従業員.CellClick
        ' A header click has row index -1.
        If e.RowIndex < 0 Then Exit Sub
        Dim int社員No As Integer = CInt(dgv_従業員.Rows(e.RowIndex).Cells(EN_従業員Col.e社員No).Value)
        If int社員No = m_Local.int選択社員No Then Exit Sub
        If Check_破棄() = False Then Exit Sub
        Call Show_社員(int社員No)
    End Sub
#End Region

#Region "表示"
    ''' <summary>社員一覧: 退職表示がないときは、システム日付に在籍の社員だけ</summary>
    Private Sub Set_List()
        ' Dates are stored as yyyyMMdd integers, so they compare as numbers; 2024/04/15 gives
        ' 20240415.
        Dim int基準日 As Integer = CInt(m_Local.dteシステム日付.ToString("yyyyMMdd"))
        Dim strSQL As String = "SELECT 社員No,氏名,退職日付 FROM M_09_社員 WHERE 会社CD=? AND 削除済FLG=0"
        Dim values As New List(Of Object) From {m_Local.int会社CD}
        If Chk_退職表示.Checked = False Then
            ' A 0 means no leaving date. Someone leaving on the base date itself is already
            ' hidden.
            strSQL &= " AND (退職日付=0 OR 退職日付>?)"
            values.Add(int基準日)
        End If
        strSQL &= " ORDER BY 社員No"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", values.ToArray())
        dgv_従業員.Rows.Clear()
        For Each r As DataRow In ds.Tables(0).Rows
            Dim intRow As Integer = dgv_従業員.Rows.Add(CInt(r("社員No")), r("氏名").ToString)
            ' Val turns a null or blank value into 0.
            Dim int退職日 As Integer = CInt(Val(r("退職日付").ToString))
            ' Only listed when 退職表示 is checked; these employees have already left.
            If int退職日 > 0 AndAlso int退職日 <= int基準日 Then dgv_従業員.Rows(intRow).DefaultCellStyle.ForeColor = Color.Gray
        Next
        lbl_登録件数.Text = "登録件数　" & ds.Tables(0).Rows.Count & "名"
        ds.Dispose()
        Call Set_一覧選択()
    End Sub

    ''' <summary>表示中の社員の行を選ぶ（新規入力中は選ばない）</summary>
    Private Sub Set_一覧選択()
        dgv_従業員.ClearSelection()
        For Each row As DataGridViewRow In dgv_従業員.Rows
            ' In new-entry mode the number is 0, so a normal list gets no selected row.
            If CInt(row.Cells(EN_従業員Col.e社員No).Value) = m_Local.int選択社員No Then row.Selected = True
        Next
    End Sub

    ''' <summary>
    ''' 入社日付から初回・前回・次回の付与日と付与回数を表示する。日付は各ラベルの Tag に yyyyMMdd で持つ。
    ''' 前回付与日2 は導入時の有給残を置く日（新しく計算したときは前回付与日）。
    ''' </summary>
    Private Sub Set_付与日()
        ' Everything is blanked first, so an incomplete hire date leaves the labels empty with Tag
        ' 0.
        For Each lbl As Label In {lbl_初回付与日, lbl_前回付与日1, lbl_次回付与日, lbl_前回付与日2}
            lbl.Text = ""
            lbl.Tag = 0
        Next
        lbl_回数.Text = ""
        lbl_自動付与状態.Text = ""
        Dim int入社日 As Integer = Get_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日)
        If int入社日 = 0 Then Exit Sub
        Dim int初回 As Integer = 0
        Dim int前回 As Integer = 0
        Dim int次回 As Integer = 0
        Dim int退職日 As Integer = Get_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日)
        '退職者の前回付与日は退職日付以前の最後の付与日
        If int退職日 > 0 AndAlso int退職日 < CInt(m_Local.dteシステム日付.ToString("yyyyMMdd")) Then m_cls有給.システム日付 = CDate(Format(int退職日, "0000/00/00"))
        ' The dates come back through the ByRef integers. Format turns 20240401 into "2024/04/01"
        ' for CDate and the call.
        m_cls有給.Set_付与日(Format(int入社日, "0000/00/00"), int初回, int前回, int次回)
        ' Restored right after the call, so the leaving-date swap above affects only this
        ' calculation.
        m_cls有給.システム日付 = m_Local.dteシステム日付
        ' A next grant that would fall after the leaving date is dropped.
        If int退職日 > 0 AndAlso int次回 > int退職日 Then
            int次回 = 0
            lbl_自動付与状態.Text = "退職のため次回の付与はありません"
        End If
        Set_日付ラベル(lbl_初回付与日, int初回)
        Set_日付ラベル(lbl_前回付与日1, int前回)
        Set_日付ラベル(lbl_次回付与日, int次回)
        ' Starts as the previous grant date; Show_社員 may then put a stored date here.
        Set_日付ラベル(lbl_前回付与日2, int前回)
        ' A previous grant date later than the system date means the first grant has not yet come.
        If int前回 > CInt(m_Local.dteシステム日付.ToString("yyyyMMdd")) Then
            lbl_回数.Text = "初回付与前"
        Else
            ' The class is given the previous grant date before the count is taken.
            m_cls有給.最終付与日 = int前回
            Dim int回数 As Integer = m_cls有給.Get_付与回数(CDate(Format(int入社日, "0000/00/00")))
            ' Get_付与日数 counts a 0 as the first grant too.
            If int回数 = 0 Then int回数 = 1
            lbl_回数.Text = "付与回数　" & int回数 & "回"
        End If
    End Sub

    Private Sub Set_日付ラベル(lbl As Label, int日付 As Integer)
        lbl.Tag = int日付
        ' 0 shows as an empty label; 20240401 shows as 2024/04/01.
        lbl.Text = If(int日付 > 0, Format(int日付, "0000/00/00"), "")
    End Sub

    ''' <summary>社員を表示する。無い（削除済み）ときは False</summary>
    Private Function Show_社員(int社員No As Integer) As Boolean
        ' Deleted employees are not found, so the caller falls back to a cleared form.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT * FROM M_09_社員 WHERE 会社CD=? AND 社員No=? AND 削除済FLG=0", "t_Tmp", m_Local.int会社CD, int社員No)
        If ds.Tables(0).Rows.Count = 0 Then Return False
        Dim r As DataRow = ds.Tables(0).Rows(0)
        ' Filling many combos would otherwise fire their handlers, marking changes and recomputing
        ' grant dates at each step.
        m_Local.blnDataLoad = True
        txt_社員番号.Value = int社員No
        txt_氏名.Text = r("氏名").ToString
        txt_KANA.Text = r("カナ氏名").ToString
        cmb_性別.Value = CInt(Val(r("性別").ToString))
        Set_日付(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日, CInt(Val(r("生年月日").ToString)))
        cmb_部署.Value = CInt(Val(r("部署CD").ToString))
        txt_役職.Text = r("役職").ToString
        cmb_勤務形態.Value = CInt(Val(r("勤務形態CD").ToString))
        cmb_週所定労働日数.Value = CInt(Val(r("週所定労働日数").ToString))
        txt_日所定労働時間.Value = CDec(Val(r("日所定労働時間").ToString))
        txt_日所定労働分.Value = CDec(Val(r("日所定労働分").ToString))
        Set_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日, CInt(Val(r("入社日付").ToString)))
        Set_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日, CInt(Val(r("退職日付").ToString)))
        ' Called once here, because the date handlers skip it while the load flag is set.
        Call Set_付与日()
        ' A stored date replaces the computed one in lbl_前回付与日2.
        If Val(r("初回時前回付与日").ToString) > 0 Then Set_日付ラベル(lbl_前回付与日2, CInt(Val(r("初回時前回付与日").ToString)))
        ds.Dispose()

        '導入時の有給残
        For Each txt As Number In {txt_初期時_前回付与日数, txt_初期時_繰越日数, txt_初期時_繰越時間, txt_初期時_使用日数, txt_初期時_使用時間}
            ' Cleared first, so an employee without initial data does not keep the previous
            ' employee's numbers.
            txt.Value = 0
        Next
        ds = Get_初期DATA(int社員No)
        If ds.Tables(0).Rows.Count > 0 Then
            r = ds.Tables(0).Rows(0)
            ' The initial-data row's date overrides both the computed date and the stored one
            ' above.
            Set_日付ラベル(lbl_前回付与日2, CInt(Val(r("日付").ToString)))
            txt_初期時_前回付与日数.Value = CDec(Val(r("本年残日数").ToString))
            txt_初期時_繰越日数.Value = CDec(Val(r("繰越残日数").ToString))
            txt_初期時_繰越時間.Value = CDec(Val(r("繰越残時間").ToString))
            txt_初期時_使用日数.Value = CDec(Val(r("本年使用日数").ToString))
            txt_初期時_使用時間.Value = CDec(Val(r("本年使用時間").ToString))
        End If
        ds.Dispose()

        ' Set before Set_一覧選択, so the matching grid row is highlighted.
        m_Local.int選択社員No = int社員No
        lbl_Mode.Text = "修正"
        lbl_Msg.Text = ""
        m_Local.blnDataLoad = False
        m_Local.blnChangeFlg = False
        Call Set_一覧選択()
        Return True
    End Function

    ''' <summary>新規入力にする: 社員番号は次の空き番号</summary>
    Private Sub Clear_入力()
        m_Local.blnDataLoad = True
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT MAX(社員No) AS 最大値 FROM M_09_社員 WHERE 会社CD=?", "t_Tmp", m_Local.int会社CD)
        ' The highest number counts deleted rows too, since the query has no 削除済FLG filter. A
        ' maximum of 42 gives 43; with no rows Val("") is 0, giving 1.
        txt_社員番号.Value = CDec(Val(ds.Tables(0).Rows(0)("最大値").ToString) + 1)
        ds.Dispose()
        txt_氏名.Text = ""
        txt_KANA.Text = ""
        txt_役職.Text = ""
        cmb_性別.SelectedIndex = -1
        Set_日付(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日, 0)
        Set_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日, 0)
        Set_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日, 0)
        ' Index 0 is the （未設定） row added by Set_部署リスト.
        If cmb_部署.Items.Count > 0 Then cmb_部署.SelectedIndex = 0
        cmb_勤務形態.SelectedIndex = -1
        ' Passing through -1 makes index 0 raise SelectedIndexChanged even when it was already 0,
        ' so the company's standard hours are copied again.
        cmb_勤務形態.SelectedIndex = 0       '正社員: 会社の所定労働時間
        cmb_週所定労働日数.Value = 5
        For Each txt As Number In {txt_初期時_前回付与日数, txt_初期時_繰越日数, txt_初期時_繰越時間, txt_初期時_使用日数, txt_初期時_使用時間}
            txt.Value = 0
        Next
        Call Set_付与日()
        ' A new entry has no leaving date, so every field is unlocked.
        Set_入力項目(True)
        ' 0 marks new-entry mode for the number and grid checks.
        m_Local.int選択社員No = 0
        lbl_Mode.Text = "新規"
        m_Local.blnDataLoad = False
        m_Local.blnChangeFlg = False
        Call Set_一覧選択()
    End Sub

    ''' <summary>変更が登録されていないときは破棄してよいか聞く。続けてよいとき True</summary>
    Private Function Check_破棄() As Boolean
        ' Nothing unsaved means the caller may go on without asking.
        If m_Local.blnChangeFlg = False Then Return True
        Return MsgBox("入力中の内容は登録されていません。" & vbCrLf & "破棄してよろしいですか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認") = MsgBoxResult.Yes
    End Function
#End Region

#Region "リストと日付"
    Private Sub Set_年リスト(cmb As ClassicComboBox, int開始年 As Integer, int終了年 As Integer)
        Dim tbl As New DataTable
        tbl.Columns.Add("名称", GetType(String))
        tbl.Columns.Add("値", GetType(Integer))
        ' Value 0 stands for "not set"; Get_日付 reads it as no date.
        tbl.Rows.Add("（未設定）", 0)
        For int年 As Integer = int開始年 To int終了年
            tbl.Rows.Add(int年 & "年", int年)
        Next
        cmb.Clear()
        cmb.DisplayMember = "名称"
        cmb.ValueMember = "値"
        cmb.DataSource = tbl
    End Sub

    ''' <summary>年と月に合わせて日のリストを作り直す。選んでいた日は、その月にあれば残す</summary>
    Private Sub Set_日リスト(cmb年 As ClassicComboBox, cmb月 As ClassicComboBox, cmb日 As ClassicComboBox)
        ' Convert.ToString turns Nothing into an empty string, which Val reads as 0.
        Dim int年 As Integer = CInt(Val(Convert.ToString(cmb年.SelectedValue)))
        Dim int月 As Integer = CInt(Val(Convert.ToString(cmb月.SelectedValue)))
        Dim int日 As Integer = CInt(Val(Convert.ToString(cmb日.SelectedValue)))
        Dim tbl As New DataTable
        tbl.Columns.Add("名称", GetType(String))
        tbl.Columns.Add("値", GetType(Integer))
        tbl.Rows.Add("（未設定）", 0)
        If int年 > 0 AndAlso int月 > 0 Then
            ' For February 2023 this adds 28 rows after the unset row.
            For i As Integer = 1 To DateTime.DaysInMonth(int年, int月)
                tbl.Rows.Add(StrConv(i.ToString, VbStrConv.Wide, 0) & "日", i)
            Next
        End If
        cmb日.Clear()
        cmb日.DisplayMember = "名称"
        cmb日.ValueMember = "値"
        cmb日.DataSource = tbl
        ' The table has one row per day plus the unset row. A day of 31 moved to April (31 rows)
        ' fails 31 < 31 and becomes 0.
        cmb日.Value = If(int日 < tbl.Rows.Count, int日, 0)
    End Sub

    ''' <summary>年・月・日のコンボから yyyyMMdd（どれか未設定なら 0）</summary>
    Private Function Get_日付(cmb年 As ClassicComboBox, cmb月 As ClassicComboBox, cmb日 As ClassicComboBox) As Integer
        Dim int年 As Integer = CInt(Val(Convert.ToString(cmb年.SelectedValue)))
        Dim int月 As Integer = CInt(Val(Convert.ToString(cmb月.SelectedValue)))
        Dim int日 As Integer = CInt(Val(Convert.ToString(cmb日.SelectedValue)))
        ' A date missing any part gives 0, the same value as no date.
        If int年 = 0 OrElse int月 = 0 OrElse int日 = 0 Then Return 0
        ' 2024, 4, 1 gives 20240401.
        Return int年 * 10000 + int月 * 100 + int日
    End Function

    Private Sub Set_日付(cmb年 As ClassicComboBox, cmb月 As ClassicComboBox, cmb日 As ClassicComboBox, int日付 As Integer)
        ' 20240401 gives year 2024 and month 4; a 0 date sets every part to the unset value 0.
        cmb年.Value = int日付 \ 10000
        cmb月.Value = (int日付 \ 100) Mod 100
        ' The day list must match the new year and month before the day can be chosen from it.
        Set_日リスト(cmb年, cmb月, cmb日)
        cmb日.Value = int日付 Mod 100
    End Sub

    ''' <summary>部署のリスト（先頭は未設定）。選んでいた部署は残す</summary>
    Private Sub Set_部署リスト()
        ' Saved before rebinding, because Clear and the new DataSource drop the current choice.
        Dim obj選択 As Object = cmb_部署.SelectedValue
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT 部署名,部署CD FROM M_03_部署 WHERE 会社CD=? AND 削除済FLG=0 ORDER BY 部署CD", "t_Tmp", m_Local.int会社CD)
        Dim tbl As DataTable = ds.Tables(0)
        Dim rowNone As DataRow = tbl.NewRow()
        rowNone("部署名") = "（未設定）"
        rowNone("部署CD") = 0
        ' The unset row is put at the top with 部署CD 0.
        tbl.Rows.InsertAt(rowNone, 0)
        cmb_部署.Clear()
        cmb_部署.DisplayMember = "部署名"
        cmb_部署.ValueMember = "部署CD"
        cmb_部署.DataSource = tbl
        If obj選択 IsNot Nothing Then cmb_部署.Value = obj選択
        ' If the old department cannot be selected again, the unset row is chosen.
        If cmb_部署.SelectedIndex < 0 Then cmb_部署.SelectedIndex = 0
    End Sub
#End Region

End Class
