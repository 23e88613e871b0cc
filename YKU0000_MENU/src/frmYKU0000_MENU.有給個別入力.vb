Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

    ''' <summary>有給個別入力: frmYKU0015 を開き、閉じたら一覧を読み直す</summary>
    Private Sub btn_有給個別入力_Click(sender As Object, e As EventArgs) Handles btn_有給個別入力.Click
        Dim frmChild As New frmYKU0015_個別有給入力()
        With frmChild
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .システム日付 = m_Local.dteシステム日付
            .起動MODE = m_Local.int起動MODE
            ' The entry form is modal, so the list refresh below waits until it closes.
            .ShowDialog()
        End With
        frmChild.Dispose()
        frmChild = Nothing
        ' Clicking the update button rebuilds the list, so leave entered in the child form appears
        ' straight away.
        btn_更新.PerformClick()
    End Sub

End Class
