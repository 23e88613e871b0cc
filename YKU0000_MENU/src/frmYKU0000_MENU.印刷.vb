''' <summary>
''' メインメニュー: 印刷（有給管理簿 rptYKU0810 年間 / rptYKU0811 月別）と分析（年5日未消化一覧 rptYKU0830）
''' </summary>
Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

    ''' <summary>印刷: 社員（一覧の在職者/退職者から）と様式を選び、有給管理簿をプレビューする</summary>
    Private Sub btn_印刷_Click(sender As Object, e As EventArgs) Handles btn_印刷.Click
        ' An empty string means no employee was chosen. Closing the selection dialog with anything
        ' other than OK leaves it empty, and the handler exits before asking for a format.
        Dim str選択社員 As String = ""
        Dim frm As New frmYKU0009_社員選択
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' The extraction month is the system date as a yyyyMM integer. For example, a system
            ' date in March of some year gives yyyy03.
            .抽出年月 = CInt(m_Local.dteシステム日付.ToString("yyyyMM"))
            ' The selection dialog lists current staff or retired staff, matching the
            ' current/retired filter on the main list.
            .表示MODE = If(rdo_絞込条件1.Checked, frmYKU0009_社員選択.EN_表示MODE.e在職者, frmYKU0009_社員選択.EN_表示MODE.e退職者)
            .選択_社員No = ""
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then str選択社員 = .選択_社員No
        End With
        frm.Dispose()
        If str選択社員 = "" Then Exit Sub

        ' Yes prints the annual ledger and No prints the monthly one. Cancel matches neither Case,
        ' so nothing is printed.
        Select Case MsgBox("有給管理簿の様式を選んでください。" & vbNewLine & vbNewLine &
                           "はい（Yes）：年間（12ヶ月×31日を1枚に）" & vbNewLine & "いいえ（No）：月別（1ヶ月1行）",
                           MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "印刷")
            Case MsgBoxResult.Yes
                Dim rpt As New rptYKU0810_有給管理簿_個人
                With rpt
                    .ConnectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD
                    .選択社員 = str選択社員
                    .システム日付 = m_Local.dteシステム日付
                    ' Run has to finish before the preview is opened, because NoPrintData is read
                    ' only after the report has been generated.
                    .Run()
                    Call Show_印刷プレビュー(rpt, .NoPrintData)
                End With
            Case MsgBoxResult.No
                Dim rpt As New rptYKU0811_有給管理簿_個人
                With rpt
                    .ConnectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD
                    .選択社員 = str選択社員
                    .システム日付 = m_Local.dteシステム日付
                    .Run()
                    Call Show_印刷プレビュー(rpt, .NoPrintData)
                End With
        End Select
    End Sub

    ''' <summary>分析: システム日付で、付与日から6ヵ月以上たって有給の消化が5日に満たない在職者の一覧</summary>
    Private Sub btn_分析_Click(sender As Object, e As EventArgs) Handles btn_分析.Click
        Dim rpt As New rptYKU0830_有給未消化一覧
        With rpt
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' The reference date is passed as a yyyyMMdd integer taken from the system date, not
            ' from Now.
            .指定日 = CInt(m_Local.dteシステム日付.ToString("yyyyMMdd"))
            .印刷範囲 = rptYKU0830_有給未消化一覧.EN_印刷範囲TYPE.e在職者全員
            .抽出期間 = rptYKU0830_有給未消化一覧.EN_抽出期間.e6ヶ月
            .システム日付 = m_Local.dteシステム日付
            '印字幅 7.5" を縦置き 8.5" に収める
            .PageSettings.Margins.Left = 0.5!
            .PageSettings.Margins.Right = 0.5!
            .Run()
            Call Show_印刷プレビュー(rpt, .NoPrintData)
        End With
    End Sub

    ''' <summary>The report run shown in the print library's preview (also frmYKU9100's 印刷), or a message when it has no data.</summary>
    Friend Shared Sub Show_印刷プレビュー(rpt As GrapeCity.ActiveReports.SectionReport, blnNoPrintData As Boolean)
        ' When the report produced nothing, only a message is shown and no preview window opens.
        If blnNoPrintData Then
            MsgBox("印刷するデータがありません。", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        Dim fm As New AS_ActiveReports2016.Dia_印刷プレビュー
        fm.Document = rpt.Document
        fm.ShowDialog()
        fm.Dispose()
    End Sub

End Class
