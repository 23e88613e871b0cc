''' <summary>メニューの従業員入力ボタン: frmYKU9100 を開き、閉じたら部署名のリストと一覧を更新する。</summary>
Partial Public Class frmYKU0000_MENU

    Private Sub btn_従業員入力_Click(sender As Object, e As EventArgs) Handles btn_従業員入力.Click
        Dim frm As New frmYKU9100_従業員入力
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .システム日付 = m_Local.dteシステム日付
            .起動MODE = m_Local.int起動MODE
            .DBPath = m_Local.strMDBPath
            ' The employee form is shown modally with this menu as its owner, so the code below
            ' runs only after it closes.
            .ShowDialog(Me)
        End With
        frm.Dispose()
        ' 従業員入力で部署が増減していることがあるので、部署名のリストも読み直す
        m_Local.bln一覧更新停止 = True
        Call Set_部署()
        m_Local.bln一覧更新停止 = False
        btn_更新.PerformClick()
    End Sub
End Class
