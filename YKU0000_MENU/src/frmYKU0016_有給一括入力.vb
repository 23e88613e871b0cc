''' <summary>
''' 有給一括入力: the same leave on the same day for several employees, picked with
''' frmYKU0009_社員選択. Writes one usage row (D_10_有給情報, DATA区分 3) per employee by the rules of
''' 有給個別入力 (cls_有給管理.Save_有給利用DATA); those refused are listed with why. DialogResult OK once done.
''' </summary>
Public Class frmYKU0016_有給一括入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the values the caller passes in through the write-only properties below, plus the
    ''' employees picked so far.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        ''' <summary>
        ''' Semicolon-separated 社員No values, for example "3;7;"; empty until the first pick.
        ''' </summary>
        Dim str選択 As String                   '選んだ社員No（; 区切り）
        Dim int起動MODE As cls_YKU会社.EN_起動MODE
    End Structure

    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' Runs this form's own queries; it gets its connection string from ConectionString.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    Friend WithEvents dte_日付 As New DateTimePicker
    Friend WithEvents cmb_有給種別 As New GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents lst_社員 As New ListBox
    Friend WithEvents btn_社員選択 As New Button
    Friend WithEvents btn_登録 As New Button
    Friend WithEvents btn_閉じる As New Button

    Public Sub New()
        Me.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "有給一括入力"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(420, 400)
        Me.Controls.Add(New Label With {.Text = "取得日", .AutoSize = True, .Location = New Point(15, 18)})
        dte_日付.SetBounds(110, 15, 160, 24)
        dte_日付.Format = DateTimePickerFormat.Custom
        dte_日付.CustomFormat = "yyyy/MM/dd"
        Me.Controls.Add(New Label With {.Text = "種別", .AutoSize = True, .Location = New Point(15, 53)})
        cmb_有給種別.SetBounds(110, 50, 160, 24)
        cmb_有給種別.DropDownStyle = ComboBoxStyle.DropDownList
        ' The list is bound to KeyValuePair items, so Key is the label shown and Value is the
        ' leave kind code read back in btn_登録_Click.
        cmb_有給種別.DisplayMember = "Key"
        cmb_有給種別.ValueMember = "Value"
        Me.Controls.Add(New Label With {.Text = "社員", .AutoSize = True, .Location = New Point(15, 88)})
        lst_社員.SetBounds(110, 85, 295, 250)
        btn_社員選択.SetBounds(15, 110, 85, 30)
        btn_社員選択.Text = "社員選択"
        btn_登録.SetBounds(185, 350, 105, 35)
        btn_登録.Text = "登録"
        btn_閉じる.SetBounds(300, 350, 105, 35)
        btn_閉じる.Text = "閉じる"
        Me.Controls.AddRange(New Control() {dte_日付, cmb_有給種別, lst_社員, btn_社員選択, btn_登録, btn_閉じる})
        ' Esc clicks 閉じる, which closes with DialogResult.Cancel.
        Me.CancelButton = btn_閉じる
        m_Local.str選択 = ""
    End Sub

    ''' <summary>
    ''' Must be set before the form loads, because Load and both buttons open connections with it.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
    Public WriteOnly Property 起動MODE As cls_YKU会社.EN_起動MODE
        Set(ByVal value As cls_YKU会社.EN_起動MODE)
            m_Local.int起動MODE = value
        End Set
    End Property
    ''' <summary>取得日の初期値</summary>
    Public WriteOnly Property システム日付 As Date
        Set(value As Date)
            ' Writes straight to the picker, so it can be set before the form is shown.
            dte_日付.Value = value
        End Set
    End Property

    ''' <summary>The kinds of leave the company grants (1日, 半日, 1 to 7 hours); no 登録 once the licence has expired.</summary>
    Private Sub frmYKU0016_有給一括入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cls会社 As New cls_YKU会社
        cls会社.ConnectionString = m_Local.strConnectionString
        cls会社.会社CD = m_Local.int会社CD
        cls会社.Read(0)
        Dim lst As New List(Of KeyValuePair(Of String, cls_YKU.EN_有給種別CD))
        If cls会社.有給付与_1日 Then lst.Add(New KeyValuePair(Of String, cls_YKU.EN_有給種別CD)("1日", cls_YKU.EN_有給種別CD.e1日))
        If cls会社.有給付与_半日 Then lst.Add(New KeyValuePair(Of String, cls_YKU.EN_有給種別CD)("半日", cls_YKU.EN_有給種別CD.e半日))
        If cls会社.有給付与_時間 Then
            For intH As Integer = 1 To 7
                ' The hour count is the kind code itself, so 3時間 carries code 3.
                lst.Add(New KeyValuePair(Of String, cls_YKU.EN_有給種別CD)(intH & "時間", CType(intH, cls_YKU.EN_有給種別CD)))
            Next
        End If
        cmb_有給種別.DataSource = lst
        If m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版 Then '期限切れの場合は、登録ボタンを押せない
            btn_登録.Enabled = False
        End If
    End Sub

    Private Sub btn_社員選択_Click(sender As Object, e As EventArgs) Handles btn_社員選択.Click
        Dim frm As New frmYKU0009_社員選択
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' The picker gets the chosen date's month as an integer; 2024/04/15 gives 202404.
            .抽出年月 = CInt(dte_日付.Value.ToString("yyyyMM"))
            .表示MODE = frmYKU0009_社員選択.EN_表示MODE.e在職者
            ' The current selection is passed in, and replaced only when the picker returns OK.
            .選択_社員No = m_Local.str選択
            If .ShowDialog() = DialogResult.OK Then
                m_Local.str選択 = .選択_社員No
                lst_社員.Items.Clear()
                ' The list is rebuilt from the database, so it shows only numbers found for this
                ' company, in 社員No order.
                For Each dRow As DataRow In Get_社員().Rows
                    lst_社員.Items.Add(dRow("社員No").ToString & "　" & dRow("氏名").ToString)
                Next
            End If
        End With
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frm.Dispose()
    End Sub

    ''' <summary>The picked employees (社員No, 氏名).</summary>
    Private Function Get_社員() As DataTable
        ' "3;7;" gives {3, 7}; the empty piece after the last semicolon is dropped.
        Dim lst社員No As Object() = (From s As String In m_Local.str選択.Split(";"c) Where s <> "" Select CObj(CInt(s))).ToArray
        ' An empty pick becomes {0}, so the IN list always has at least one placeholder and the
        ' SQL stays valid.
        If lst社員No.Length = 0 Then lst社員No = {0}
        Dim strSQL As String = "SELECT 社員No,氏名 FROM M_09_社員 WHERE 会社CD=? AND 社員No IN (" &
            String.Join(",", Enumerable.Repeat("?", lst社員No.Length)) & ") ORDER BY 社員No"
        ' The parameters follow the placeholder order: 会社CD first, then each number. For {3, 7}
        ' the SQL has "IN (?,?)" and the values are {会社CD, 3, 7}.
        Return m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", {CObj(m_Local.int会社CD)}.Concat(lst社員No).ToArray).Tables(0)
    End Function

    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        If cmb_有給種別.SelectedIndex < 0 Then
            MsgBox("種別を選択してください", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        Dim tbl As DataTable = Get_社員()
        If tbl.Rows.Count = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        Dim int種別 As cls_YKU.EN_有給種別CD = CType(cmb_有給種別.SelectedValue, cls_YKU.EN_有給種別CD)
        Dim int日付 As Integer = CInt(dte_日付.Value.ToString("yyyyMMdd"))
        Dim cls有給 As New cls_有給管理
        cls有給.ConnectionString = m_Local.strConnectionString
        cls有給.会社CD = m_Local.int会社CD
        ' Usage rows are read and saved per month, so the day is cut to the first: 2024/04/15
        ' gives 2024/04/01.
        Dim dte年月 As New Date(dte_日付.Value.Year, dte_日付.Value.Month, 1)
        Dim lst拒否 As New List(Of String)
        ' An exception ends the whole run with its message only; no summary is shown and the form
        ' stays open.
        Try
            ' 有給個別入力 の登録と同じ: その月の有給に 1 日足して Save_有給利用DATA (同じ日は 1 つだけ)
            For Each dRow As DataRow In tbl.Rows
                cls有給.社員No = CInt(dRow("社員No"))
                cls有給.氏名 = dRow("氏名").ToString
                Dim tbl月 As DataTable = cls有給.Get_有給利用DATA(dte年月)
                Dim str理由 As String = "同じ日の有給が登録済みです"
                ' If that employee already has a row on this date, nothing is saved and the
                ' default reason is kept.
                If tbl月.Select("日付=" & int日付).Length = 0 Then
                    tbl月.Rows.Add(int日付, CInt(int種別))
                    str理由 = cls有給.Save_有給利用DATA(dte年月, tbl月)
                End If
                ' An empty string from Save_有給利用DATA counts as saved; any other text is the
                ' refusal reason.
                If str理由 <> "" Then lst拒否.Add(dRow("社員No").ToString & "　" & dRow("氏名").ToString & "：" & str理由)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "有給一括入力")
            Exit Sub
        End Try
        ' Saved count is picked minus refused; 5 picked with 1 refused gives "4名分".
        MsgBox(tbl.Rows.Count - lst拒否.Count & "名分の有給（" & cmb_有給種別.Text & "）を登録しました。" &
               If(lst拒否.Count > 0, vbNewLine & "登録できなかった社員:" & vbNewLine & String.Join(vbNewLine, lst拒否), ""), MsgBoxStyle.Information, "有給一括入力")
        ' OK is returned whenever the loop finishes, even if every employee was refused.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
