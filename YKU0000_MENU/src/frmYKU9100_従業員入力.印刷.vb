''' <summary>
''' frmYKU9100 の印刷: 表示中の社員（社員番号）の有給管理簿（rptYKU0810 年間）をプレビューする
''' </summary>
Partial Public Class frmYKU9100_従業員入力

    Private Sub btn_印刷_Click(sender As Object, e As EventArgs) Handles btn_印刷.Click
        ' The number box is read, not the list selection. A number with no M_09_社員 row gives an
        ' empty table, and NoPrintData passes that to the preview.
        Dim int社員No As Integer = CInt(If(txt_社員番号.Value, 0D))
        If int社員No = 0 Then
            MsgBox("印刷する社員を選んでください。", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        Dim rpt As New rptYKU0810_有給管理簿_個人
        With rpt
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .選択社員 = CStr(int社員No)
            .システム日付 = m_Local.dteシステム日付
            .Run()
            Call frmYKU0000_MENU.Show_印刷プレビュー(rpt, .NoPrintData)
        End With
    End Sub

End Class
