''' <summary>
''' 部署の設定（frmYKU9100 の btn_部署）: M_03_部署 の部署を追加・名称変更・削除する小さなダイアログ。
''' 削除は削除済FLG=1。社員がいる部署は削除しない。
''' </summary>
Public Class Dlg_部署設定
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the connection string and company code the caller sets before the form loads, plus the
    ''' flag that the 更新 property reports after the dialog closes.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim bln更新 As Boolean
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction
    ''' <summary>
    ''' Declared WithEvents so SelectedIndexChanged can copy the chosen name into txt_部署名; Set_List
    ''' binds its items.
    ''' </summary>
    Private WithEvents lst_部署 As New ListBox
    Private txt_部署名 As New TextBox
    Private WithEvents btn_追加 As New Button
    Private WithEvents btn_名称変更 As New Button
    Private WithEvents btn_削除 As New Button
    Private WithEvents btn_閉じる As New Button

    Public Sub New()
        Text = "部署の設定"
        Font = New Font("MS UI Gothic", 9.0!)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(400, 300)
        lst_部署.SetBounds(12, 12, 220, 276)
        Dim lbl As New Label With {.Text = "部署名", .AutoSize = True, .Location = New Point(244, 14)}
        txt_部署名.SetBounds(244, 32, 144, 22)
        ' Limits typed department names to 20 characters; nothing else checks the length before
        ' the INSERT or UPDATE.
        txt_部署名.MaxLength = 20
        btn_追加.Text = "追加"
        btn_追加.SetBounds(244, 64, 144, 30)
        btn_名称変更.Text = "名称変更"
        btn_名称変更.SetBounds(244, 98, 144, 30)
        btn_削除.Text = "削除"
        btn_削除.SetBounds(244, 132, 144, 30)
        btn_閉じる.Text = "閉じる"
        btn_閉じる.SetBounds(244, 258, 144, 30)
        Controls.AddRange(New Control() {lst_部署, lbl, txt_部署名, btn_追加, btn_名称変更, btn_削除, btn_閉じる})
        ' Pressing Escape acts as a click on 閉じる.
        CancelButton = btn_閉じる
    End Sub

    ''' <summary>
    ''' Must be set before the form is shown, because Load queries at once; the value is also handed
    ''' to m_clsICF, which runs every query here.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property
    ''' <summary>
    ''' Every query filters on this company code, and new rows are inserted under it, so set it
    ''' before the form loads.
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
    ''' <summary>部署を書き換えたとき True</summary>
    Public ReadOnly Property 更新() As Boolean
        Get
            Return m_Local.bln更新
        End Get
    End Property

    Private Sub Dlg_部署設定_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A code of 0 loads the list without choosing a row.
        Call Set_List(0)
    End Sub

    ''' <summary>
    ''' Rebinds the list to a fresh query each time; rows with 削除済FLG=1 are left out, and a code
    ''' above 0 selects that department afterwards.
    ''' </summary>
    Private Sub Set_List(int選択CD As Integer)
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT 部署CD,部署名 FROM M_03_部署 WHERE 会社CD=? AND 削除済FLG=0 ORDER BY 部署CD", "t_Tmp", m_Local.int会社CD)
        lst_部署.DisplayMember = "部署名"
        lst_部署.ValueMember = "部署CD"
        lst_部署.DataSource = ds.Tables(0)
        If int選択CD > 0 Then lst_部署.SelectedValue = int選択CD
    End Sub

    Private Sub lst_部署_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_部署.SelectedIndexChanged
        ' Copies the chosen name into the text box, so a rename starts from the current name.
        If lst_部署.SelectedIndex >= 0 Then txt_部署名.Text = lst_部署.GetItemText(lst_部署.SelectedItem)
    End Sub

    Private Function Get_部署名() As String
        ' A blank name shows a warning and moves focus, but the trimmed text ("") is still
        ' returned, so each caller must test for "" and stop.
        If txt_部署名.Text.Trim = "" Then
            MsgBox("部署名を入力してください", MsgBoxStyle.Exclamation, "確認")
            txt_部署名.Focus()
        End If
        Return txt_部署名.Text.Trim
    End Function

    Private Sub btn_追加_Click(sender As Object, e As EventArgs) Handles btn_追加.Click
        Dim str部署名 As String = Get_部署名()
        If str部署名 = "" Then Exit Sub
        ' MAX covers every row of the company, deleted ones included, so a deleted code is never
        ' reused. Example: codes 1, 2 and 5 (deleted) give new code 6; with no rows MAX is Null,
        ' which Val turns into 0, so the first code is 1.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT MAX(部署CD) AS 最大値 FROM M_03_部署 WHERE 会社CD=?", "t_Tmp", m_Local.int会社CD)
        Dim int部署CD As Integer = CInt(Val(ds.Tables(0).Rows(0)("最大値").ToString)) + 1
        ds.Dispose()
        ' Dates are stored as yyyyMMdd integers and the time as HHmmss; the new row starts with
        ' 有効FLG 0 and 削除済FLG 0.
        m_clsICF.ExecQuery("INSERT INTO M_03_部署 (会社CD,部署CD,部署名,有効FLG,削除済FLG,登録日,更新日,更新時間) VALUES (?,?,?,0,0,?,?,?)",
                           m_Local.int会社CD, int部署CD, str部署名, CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("HHmmss")))
        m_Local.bln更新 = True
        ' Reloads the list and selects the new department so its name shows in the text box.
        Call Set_List(int部署CD)
    End Sub

    Private Sub btn_名称変更_Click(sender As Object, e As EventArgs) Handles btn_名称変更.Click
        If lst_部署.SelectedIndex < 0 Then Exit Sub
        Dim str部署名 As String = Get_部署名()
        If str部署名 = "" Then Exit Sub
        ' SelectedValue is the 部署CD column because ValueMember was set in Set_List.
        Dim int部署CD As Integer = CInt(lst_部署.SelectedValue)
        m_clsICF.ExecQuery("UPDATE M_03_部署 SET 部署名=?,更新日=?,更新時間=? WHERE 会社CD=? AND 部署CD=?",
                           str部署名, CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("HHmmss")), m_Local.int会社CD, int部署CD)
        m_Local.bln更新 = True
        Call Set_List(int部署CD)
    End Sub

    Private Sub btn_削除_Click(sender As Object, e As EventArgs) Handles btn_削除.Click
        If lst_部署.SelectedIndex < 0 Then Exit Sub
        Dim int部署CD As Integer = CInt(lst_部署.SelectedValue)
        ' Counts only employees not marked deleted; a department whose employees are all deleted
        ' can still be removed.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT 社員No FROM M_09_社員 WHERE 会社CD=? AND 部署CD=? AND 削除済FLG=0", "t_Tmp", m_Local.int会社CD, int部署CD)
        Dim int人数 As Integer = ds.Tables(0).Rows.Count
        ds.Dispose()
        If int人数 > 0 Then
            MsgBox("この部署には社員が " & int人数 & " 人います。削除できません", MsgBoxStyle.Exclamation, "確認")
            Exit Sub
        End If
        If MsgBox(lst_部署.GetItemText(lst_部署.SelectedItem) & " を削除します。よろしいですか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "削除の確認") <> MsgBoxResult.Yes Then Exit Sub
        ' A soft delete: the row stays, with its code still counted by MAX in btn_追加_Click.
        m_clsICF.ExecQuery("UPDATE M_03_部署 SET 削除済FLG=1,更新日=?,更新時間=? WHERE 会社CD=? AND 部署CD=?",
                           CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("HHmmss")), m_Local.int会社CD, int部署CD)
        m_Local.bln更新 = True
        ' The text box is cleared because Set_List(0) does not select any row.
        txt_部署名.Text = ""
        Call Set_List(0)
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub
End Class
