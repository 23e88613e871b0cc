''' <summary>
''' DB確認: Holiday.mdb is not in the data folder. The user chooses (MODE) to make a new one, to
''' restore one from a backup file, or to quit.
''' </summary>
Public Class frmYKU0007_DB確認
    Inherits System.Windows.Forms.Form

    Public Enum EN_DBMODE As Integer
        e何もしないで終了 = 0
        e新規作成 = 1
        eバックアップから戻す = 2
    End Enum

    ''' <summary>
    ''' The default means that closing the window any other way, such as the title-bar close box,
    ''' reports "quit".
    ''' </summary>
    Private m_MODE As EN_DBMODE = EN_DBMODE.e何もしないで終了
    Friend WithEvents btn_新規作成 As New Button
    Friend WithEvents btn_バックアップ As New Button
    Friend WithEvents btn_終了 As New Button

    Public Sub New()
        Me.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.Text = "データベースの確認"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(460, 250)
        Dim lbl As New Label With {.Location = New Point(20, 15), .Size = New Size(420, 60),
            .Text = "データベース（Holiday.mdb）が見つかりません。" & vbNewLine & "どうしますか？"}
        btn_新規作成.SetBounds(60, 85, 340, 40)
        btn_新規作成.Text = "新しいデータベースを作成する"
        btn_バックアップ.SetBounds(60, 135, 340, 40)
        btn_バックアップ.Text = "バックアップファイルから戻す"
        btn_終了.SetBounds(60, 185, 340, 40)
        btn_終了.Text = "何もしないで終了する"
        Me.Controls.AddRange(New Control() {lbl, btn_新規作成, btn_バックアップ, btn_終了})
        ' Esc clicks btn_終了 and so also gives e何もしないで終了.
        Me.CancelButton = btn_終了
    End Sub

    ''' <summary>選ばれた処理（閉じただけなら何もしないで終了）</summary>
    Public ReadOnly Property MODE As EN_DBMODE
        Get
            Return m_MODE
        End Get
    End Property

    ''' <summary>
    ''' One handler picks the mode by which button raised it. DialogResult is never set, so
    ''' ShowDialog reports Cancel for every choice and the caller must read MODE instead.
    ''' </summary>
    Private Sub btn_Click(sender As Object, e As EventArgs) Handles btn_新規作成.Click, btn_バックアップ.Click, btn_終了.Click
        If sender Is btn_新規作成 Then
            m_MODE = EN_DBMODE.e新規作成
        ElseIf sender Is btn_バックアップ Then
            m_MODE = EN_DBMODE.eバックアップから戻す
        Else
            m_MODE = EN_DBMODE.e何もしないで終了
        End If
        Me.Close()
    End Sub
End Class
