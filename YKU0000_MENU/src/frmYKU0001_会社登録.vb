''' <summary>
''' 会社登録: writes the M_01_会社 row that cls_YKU会社.Read reads (name, address, leave rules,
''' working time, password management, automatic backup). 会社CD 0 registers a new company with the
''' next code; another 会社CD edits that company. DialogResult OK once saved.
''' </summary>
Public Class frmYKU0001_会社登録

    ''' <summary>
    ''' Values shared by the property setters, the Load handler and the register click. The company
    ''' code here decides whether Load fills the form and whether registering inserts or updates.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim str会社名 As String
    End Structure

    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' Runs the MAX query, INSERT and UPDATE when registering. It gets its connection string only
    ''' through ConectionString, so that property must be set before the form registers anything.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Property"
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property
    ''' <summary>会社CD（0: 新しい会社。登録後はその会社CD）</summary>
    Public Property 会社CD As Integer
        Get
            Return m_Local.int会社CD
        End Get
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
    ''' <summary>登録した会社名</summary>
    Public ReadOnly Property 会社名 As String
        Get
            Return m_Local.str会社名
        End Get
    End Property
#End Region

    Private Sub frmYKU0001_会社登録_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmb_有給取得条件.SelectedIndex = 0
        cmb_有給付与条件.SelectedIndex = 0
        ' Only a positive code is looked up. With 0 the form keeps its default entries, and if
        ' Read fails the fields stay blank.
        If m_Local.int会社CD > 0 Then
            Dim cls会社 As New cls_YKU会社
            With cls会社
                .ConnectionString = m_Local.strConnectionString
                .会社CD = m_Local.int会社CD
                If .Read(0) Then
                    txt_会社名.Text = .会社名
                    txt_会社名カナ.Text = .ITEM("会社名カナ")
                    txt_郵便番号.Text = .ITEM("郵便番号")
                    txt_住所.Text = .住所
                    txt_代表者名.Text = .代表者名
                    txt_TEL.Text = .TEL
                    If .有給取得方法 = cls_YKU会社.EN_有給取得方法.e繰越から Then cmb_有給取得条件.SelectedIndex = 1
                    ' The stored timing code maps to combo index code−1, the reverse of
                    ' SelectedIndex+1 on save. For example, a stored code of 2 selects index 1.
                    ' Codes outside the enum range leave index 0.
                    If .有給付与タイミング >= cls_YKU会社.EN_付与タイミング.e入社日基準 AndAlso .有給付与タイミング <= cls_YKU会社.EN_付与タイミング.e翌年度基準 Then cmb_有給付与条件.SelectedIndex = .有給付与タイミング - 1
                    ' The value packs month*100+day. For example, 415 gives month 4 and day 15.
                    ' The month is applied only for 1–12 and the day only when it is at least 1.
                    If .有給一斉付与年月 \ 100 >= 1 AndAlso .有給一斉付与年月 \ 100 <= 12 Then num_一斉付与月.Value = .有給一斉付与年月 \ 100
                    If .有給一斉付与年月 Mod 100 >= 1 Then num_一斉付与日.Value = .有給一斉付与年月 Mod 100
                    chk_付与方法_1日.Checked = .有給付与_1日
                    chk_付与方法_半日.Checked = .有給付与_半日
                    chk_付与方法_時間.Checked = .有給付与_時間
                    ' Math.Min caps stored hours at 24 and minutes at 59 before they reach the
                    ' numeric controls.
                    num_所定労働時間.Value = Math.Min(24, .所定労働時間)
                    num_所定労働分.Value = Math.Min(59, .所定労働分)
                    chk_PASS管理.Checked = .Pass管理
                    txt_PASS.Text = .PassWord
                    chk_自動BKUP.Checked = .自動BKUP
                    txt_BKUP_Folder1.Text = .BKUP_Folder1
                    txt_BKUP_Folder2.Text = .BKUP_Folder2
                    txt_BKUP_Folder3.Text = .BKUP_Folder3
                End If
            End With
        End If
        ' Called explicitly because the enable handler runs only on an actual change. Loaded
        ' values that equal the defaults would otherwise leave the enabled states unset.
        Call Set_入力可否()
    End Sub

    Private Sub Set_入力可否() Handles cmb_有給付与条件.SelectedIndexChanged, chk_PASS管理.CheckedChanged, chk_自動BKUP.CheckedChanged
        ' The month and day inputs apply only when the grant condition is not the first entry.
        num_一斉付与月.Enabled = (cmb_有給付与条件.SelectedIndex > 0)
        num_一斉付与日.Enabled = (cmb_有給付与条件.SelectedIndex > 0)
        txt_PASS.Enabled = chk_PASS管理.Checked
    End Sub

    Private Sub btn_参照_Click(sender As Object, e As EventArgs) Handles btn_参照1.Click, btn_参照2.Click, btn_参照3.Click
        ' Chooses the target box from the button that raised the event. Any sender other than
        ' buttons 1 and 2 goes to folder 3.
        Dim txt As TextBox = If(sender Is btn_参照1, txt_BKUP_Folder1, If(sender Is btn_参照2, txt_BKUP_Folder2, txt_BKUP_Folder3))
        Using dlg As New FolderBrowserDialog
            dlg.Description = "バックアップ先のフォルダを選択してください"
            dlg.SelectedPath = txt.Text
            ' Cancelling the dialog leaves the existing path untouched.
            If dlg.ShowDialog() = DialogResult.OK Then txt.Text = dlg.SelectedPath
        End Using
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        ' The checks run in order, and the first failure shows a message and stops without saving.
        If txt_会社名.Text.Trim = "" Then
            MsgBox("会社名を入力してください", MsgBoxStyle.Information, "確認")
            txt_会社名.Focus()
            Exit Sub
        End If
        ' Year 2000 is a leap year, so 2/29 passes while a date such as 2/30 or 4/31 is rejected.
        If cmb_有給付与条件.SelectedIndex > 0 AndAlso Not IsDate("2000/" & num_一斉付与月.Value & "/" & num_一斉付与日.Value) Then
            MsgBox("一斉付与日が正しくありません", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        If chk_PASS管理.Checked AndAlso txt_PASS.Text = "" Then
            MsgBox("パスワードを入力してください", MsgBoxStyle.Information, "確認")
            txt_PASS.Focus()
            Exit Sub
        End If
        If chk_自動BKUP.Checked AndAlso txt_BKUP_Folder1.Text.Trim = "" Then
            MsgBox("バックアップ先1を入力してください", MsgBoxStyle.Information, "確認")
            txt_BKUP_Folder1.Focus()
            Exit Sub
        End If

        ' The order must match COLUMNS one-to-one (22 entries), because parameters are positional.
        ' Combo indexes are stored as index+1. The password is stored empty when password
        ' management is off. 更新日 and 更新時間 are integers in yyyyMMdd and HHmmss form.
        Dim values As Object() = {
            txt_会社名.Text.Trim, txt_会社名カナ.Text.Trim, txt_郵便番号.Text.Trim, txt_住所.Text.Trim,
            txt_代表者名.Text.Trim, txt_TEL.Text.Trim,
            cmb_有給取得条件.SelectedIndex + 1, cmb_有給付与条件.SelectedIndex + 1,
            CInt(num_一斉付与月.Value * 100 + num_一斉付与日.Value),
            If(chk_付与方法_1日.Checked, 1, 0), If(chk_付与方法_半日.Checked, 1, 0), If(chk_付与方法_時間.Checked, 1, 0),
            CInt(num_所定労働時間.Value), CInt(num_所定労働分.Value),
            If(chk_PASS管理.Checked, 1, 0), If(chk_PASS管理.Checked, txt_PASS.Text, ""),
            If(chk_自動BKUP.Checked, 1, 0), txt_BKUP_Folder1.Text.Trim, txt_BKUP_Folder2.Text.Trim, txt_BKUP_Folder3.Text.Trim,
            CInt(Now.ToString("yyyyMMdd")), CInt(Now.ToString("HHmmss"))}
        Const COLUMNS As String = "会社名称,会社名カナ,郵便番号,住所,代表者名,TEL," &
            "有給取得条件CD,有給付与条件CD,有給一斉付与日,有給付与方法_1日,有給付与方法_半日,有給付与方法_時間," &
            "所定労働時間,所定労働分,PASS管理FLG,PASS,自動BKUP区分CD,BKUP_Folder1,BKUP_Folder2,BKUP_Folder3,更新日,更新時間"

        Try
            If m_Local.int会社CD = 0 Then
                ' The new code is MAX+1. On an empty table, MAX is null, ToString gives "", Val
                ' gives 0, and the code becomes 1.
                Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT MAX(会社CD) AS 最大値 FROM M_01_会社", "t_Tmp")
                Dim int会社CD As Integer = CInt(Val(ds.Tables(0).Rows(0)("最大値").ToString)) + 1
                ds.Dispose()
                ' Parameters are the code, then 登録日 (set to the same value as 更新日,
                ' values(Length−2)), then all 22 values. That makes 24, matching "?,0,?" plus 22
                ' ",?".
                m_clsICF.ExecQuery("INSERT INTO M_01_会社 (会社CD,削除済FLG,登録日," & COLUMNS & ") VALUES (?,0,?" &
                                   String.Concat(Enumerable.Repeat(",?", values.Length)) & ")",
                                   {int会社CD, values(values.Length - 2)}.Concat(values).ToArray)
                ' Lets the caller read the assigned code through 会社CD.
                m_Local.int会社CD = int会社CD
            Else
                ' Replace turns the list into "会社名称=?,…,更新時間", and the trailing "=?" completes it.
                ' 会社CD is appended last for the WHERE clause.
                m_clsICF.ExecQuery("UPDATE M_01_会社 SET " & COLUMNS.Replace(",", "=?,") & "=? WHERE 会社CD=?",
                                   values.Concat({m_Local.int会社CD}).ToArray)
            End If
        Catch ex As Exception
            ' On failure the form stays open, and neither the code nor 会社名 is updated.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "会社登録")
            Exit Sub
        End Try
        m_Local.str会社名 = txt_会社名.Text.Trim
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

End Class
