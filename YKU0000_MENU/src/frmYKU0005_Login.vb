''' <summary>
''' ログイン: asks for the company's password (PASS) at the start; OK when the typed text matches it
''' (or a non-empty emergency password 緊急PASS).
''' </summary>
Public Class frmYKU0005_Login
    Inherits System.Windows.Forms.Form

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim blnDEMO As Boolean
        Dim strPASS As String
        Dim str緊急PASS As String
    End Structure

    Private m_Local As STRUCT_LOCAL
    Friend WithEvents lbl_会社名 As New Label
    Friend WithEvents txt_PASS As New TextBox
    Friend WithEvents btn_OK As New Button
    Friend WithEvents btn_閉じる As New Button

    Public Sub New()
        Me.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "ログイン"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(380, 150)
        lbl_会社名.SetBounds(10, 12, 360, 24)
        Dim lbl As New Label With {.Text = "パスワード", .AutoSize = True, .Location = New Point(10, 53)}
        txt_PASS.SetBounds(110, 50, 260, 24)
        txt_PASS.PasswordChar = "*"c
        btn_OK.SetBounds(150, 100, 105, 35)
        btn_OK.Text = "OK"
        btn_閉じる.SetBounds(265, 100, 105, 35)
        btn_閉じる.Text = "終了"
        Me.Controls.AddRange(New Control() {lbl_会社名, lbl, txt_PASS, btn_OK, btn_閉じる})
        Me.AcceptButton = btn_OK
        Me.CancelButton = btn_閉じる
    End Sub

    ''' <summary>
    ''' Used only at Load, to read the company name for the label.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
        End Set
    End Property
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property
    Public WriteOnly Property DEMO As Boolean
        Set(value As Boolean)
            m_Local.blnDEMO = value
        End Set
    End Property
    Public WriteOnly Property PASS As String
        Set(value As String)
            m_Local.strPASS = value
        End Set
    End Property
    Public WriteOnly Property 緊急PASS As String
        Set(value As String)
            m_Local.str緊急PASS = value
        End Set
    End Property

    Private Sub frmYKU0005_Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' DEMO is read at Load, so it must be set before the form is shown.
        If m_Local.blnDEMO Then Me.Text &= "【お試し版】"
        Dim cls会社 As New cls_YKU会社
        cls会社.ConnectionString = m_Local.strConnectionString
        cls会社.会社CD = m_Local.int会社CD
        ' If Read fails, the name label stays empty; the password check does not depend on it.
        If cls会社.Read(0) Then lbl_会社名.Text = cls会社.会社名
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        ' AndAlso binds tighter than OrElse, so each password is checked on its own. Appending ""
        ' turns Nothing into "", so an unset password never matches, not even an empty box.
        ' Example: PASS "abc" with no 緊急PASS accepts "abc" and rejects "".
        If (m_Local.strPASS & "") <> "" AndAlso txt_PASS.Text = m_Local.strPASS OrElse
            (m_Local.str緊急PASS & "") <> "" AndAlso txt_PASS.Text = m_Local.str緊急PASS Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox("パスワードが違います", MsgBoxStyle.Exclamation, "ログイン")
            ' Mono leaves the box owned by this form and undisposed: the finalizer, freeing either of them,
            ' would lay this form out with its Font already freed (fatal). Disposed here instead.
            For Each frm As Form In Me.OwnedForms : frm.Dispose() : Next
            ' Selecting the wrong entry lets the user type over it straight away.
            txt_PASS.SelectAll()
            txt_PASS.Focus()
        End If
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        ' Cancel labelled 終了; the caller decides to end the program.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
