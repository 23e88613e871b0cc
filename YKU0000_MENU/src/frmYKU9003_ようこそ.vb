''' <summary>
''' ようこそ: shown after installation (the INSTALL argument); says the program is installed and how
''' to start it. The menu ends after it.
''' </summary>
Public Class frmYKU9003_ようこそ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has a single value; the text set by MODE is the same for it.
    ''' </summary>
    Public Enum EN_MODE As Integer
        e新規または更新 = 0
    End Enum

    Private m_MODE As EN_MODE
    Private lbl_案内 As New Label
    Friend WithEvents btn_OK As New Button

    Public Sub New()
        Me.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "ようこそ 有給管理君へ"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(460, 200)
        lbl_案内.SetBounds(20, 20, 420, 110)
        btn_OK.SetBounds(335, 150, 105, 35)
        btn_OK.Text = "OK"
        Me.Controls.AddRange(New Control() {lbl_案内, btn_OK})
        ' Enter presses OK.
        Me.AcceptButton = btn_OK
        ' Setting MODE here fills the label, so the text is in place before the form is shown.
        Me.MODE = EN_MODE.e新規または更新
    End Sub

    Public Property MODE As EN_MODE
        Get
            Return m_MODE
        End Get
        Set(value As EN_MODE)
            m_MODE = value
            lbl_案内.Text = "有給管理君のインストール（更新）が終わりました。" & vbNewLine & vbNewLine &
                "「有給管理君」を起動すると、最初にデータベースの作成と会社の登録を行います。" & vbNewLine &
                "すでにお使いの場合は、これまでのデータがそのまま使えます。"
        End Set
    End Property

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        ' Only closes; the menu ending afterwards is up to the caller.
        Me.Close()
    End Sub
End Class
