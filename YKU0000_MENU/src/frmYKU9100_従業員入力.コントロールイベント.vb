' Partial form code for entering employee data. A chosen retirement year locks the employee's
' input fields, and a chosen year and month rebuild the day list. The work-style selection
' re-enables the working-hour fields, and index 0 also resets them to the company defaults. The
' log button exports the company, employee and paid-leave rows as XML with the name fields
' overwritten, zips them and deletes the working folder. The shared m_Local state carries the
' company code and the data-load flag used by these handlers.
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Partial Public Class frmYKU9100_従業員入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DataGridView_社員の列
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum EN_従業員Col As Integer
        e社員No = 0
        e社員名 = 1
    End Enum

    ''' <summary>
    ''' Per-form state; here only int会社CD (in SQL) and blnDataLoad (to suppress grant-date
    ''' recalculation while loading) are read.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public int会社CD As Integer
        Public strConnectionString As String
        Public blnChangeFlg As Boolean
        Public blnDataLoad As Boolean
        Public intMode As Integer
        Public ControlIndex As eControlIndex
        Public enm起動 As cls_YKU会社.EN_起動MODE
        Public strDBPath As String
        Public bln更新 As Boolean
        Public int選択社員No As Integer
        Public dteシステム日付 As Date
    End Structure

    Private Enum eControlIndex As Integer
        eコード = 0
        e名称 = 1
        e略称 = 2
        eKANA = 3
        e担当者区分 = 4
        e月間目標額 = 5
        e有効区分 = 6
        eその他 = 7
    End Enum

#Region "コントロールイベント"
    ''' <summary>
    ''' One handler serves all three retirement-date combos; sender.Name picks the branch. It exits
    ''' early while the month combo has no selected item.
    ''' </summary>
    Private Sub cmb_退職日付_年_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_退職日付_日.SelectedIndexChanged, cmb_退職日付_月.SelectedIndexChanged, cmb_退職日付_年.SelectedIndexChanged
        If cmb_退職日付_月.SelectedItem Is Nothing Then Exit Sub
        Dim int年 As Integer = CType(cmb_退職日付_年.SelectedValue, Integer)
        Dim int月 As Integer = CType(cmb_退職日付_月.SelectedItem.Value, Integer)
        ' A year value of 0 counts as "no retirement date" and unlocks editing; any other year
        ' locks the fields.
        If int年 = 0 Then
            '退職日付の選択がない場合、各入力項目をアンロック
            Set_入力項目(True)
        Else
            '退職日付を選択された場合、各入力項目をロック
            Set_入力項目(False)
        End If
        '日コンボボックスにリストをセット
        Select Case sender.name
            Case cmb_退職日付_年.Name, cmb_退職日付_月.Name
                ' The day list is rebuilt only when both year and month are set. For example, a
                ' February in a leap year gives 29 day rows plus the unset row, so 30 rows.
                If int年 > 0 AndAlso int月 > 0 Then
                    cmb_退職日付_日.Clear()
                    Dim dst As New DataSet
                    dst.Tables.Add()
                    dst.Tables(0).Columns.Add("名称", Type.GetType("System.String"))
                    dst.Tables(0).Columns.Add("値", Type.GetType("System.Int32"))
                    ' The unset row comes first with value 0, matching the year combo's use of 0
                    ' for "not chosen".
                    dst.Tables(0).Rows.Add("（未設定）", 0)
                    Dim int月末日 As Integer = DateTime.DaysInMonth(int年, int月)
                    For i As Integer = 1 To int月末日
                        ' Days show with full-width digits while the bound value stays an integer,
                        ' e.g. 5 shows as "５日" with value 5.
                        dst.Tables(0).Rows.Add(StrConv(i.ToString, VbStrConv.Wide, 0) & "日", i)
                    Next
                    cmb_退職日付_日.DataSource = dst.Tables(0)
                    cmb_退職日付_日.DisplayMember = "名称"
                    cmb_退職日付_日.ValueMember = "値"
                    dst.Dispose()
                    dst = Nothing
                End If
            Case cmb_退職日付_日.Name
                If cmb_退職日付_日.SelectedItem Is Nothing Then Exit Sub
                If cmb_退職日付_日.SelectedValue Is Nothing Then Exit Sub
                ' Before ValueMember is set, SelectedValue returns the row object itself, so
                ' non-numeric values are ignored until binding completes.
                If Not IsNumeric(cmb_退職日付_日.SelectedValue) Then Exit Sub
                '退職日がセットされた時の処理
                If m_Local.blnDataLoad = False Then
                    Call Set_付与日()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Enables or disables every editable employee field and the grant-days button together.
    ''' </summary>
    Private Sub Set_入力項目(blnEnabled As Boolean)
        txt_社員番号.Enabled = blnEnabled
        txt_KANA.Enabled = blnEnabled
        txt_氏名.Enabled = blnEnabled
        txt_役職.Enabled = blnEnabled
        cmb_性別.Enabled = blnEnabled
        cmb_部署.Enabled = blnEnabled
        cmb_生年月日_年.Enabled = blnEnabled
        cmb_生年月日_月.Enabled = blnEnabled
        cmb_生年月日_日.Enabled = blnEnabled
        cmb_入社日付_年.Enabled = blnEnabled
        cmb_入社日付_月.Enabled = blnEnabled
        cmb_入社日付_日.Enabled = blnEnabled
        cmb_勤務形態.Enabled = blnEnabled
        cmb_週所定労働日数.Enabled = blnEnabled
        txt_日所定労働時間.Enabled = blnEnabled
        txt_日所定労働分.Enabled = blnEnabled
        txt_初期時_前回付与日数.Enabled = blnEnabled
        txt_初期時_繰越日数.Enabled = blnEnabled
        txt_初期時_繰越時間.Enabled = blnEnabled
        txt_初期時_使用日数.Enabled = blnEnabled
        txt_初期時_使用時間.Enabled = blnEnabled
        btn_付与日数計算.Enabled = blnEnabled
    End Sub

    Private Sub cmb_勤務形態_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_勤務形態.SelectedIndexChanged
        ' Only index 0 overwrites the daily hours and minutes with the company defaults; indexes 1
        ' and 2 just re-enable the fields and keep their current values.
        Select Case cmb_勤務形態.SelectedIndex
            Case 0
                cmb_週所定労働日数.Enabled = True
                txt_日所定労働時間.Enabled = True
                txt_日所定労働分.Enabled = True
                txt_日所定労働時間.Value = m_cls会社.所定労働時間
                txt_日所定労働分.Value = m_cls会社.所定労働分
            Case 1
                cmb_週所定労働日数.Enabled = True
                txt_日所定労働時間.Enabled = True
                txt_日所定労働分.Enabled = True
            Case 2
                cmb_週所定労働日数.Enabled = True
                txt_日所定労働時間.Enabled = True
                txt_日所定労働分.Enabled = True
        End Select
    End Sub

    Private Sub Chk_退職表示_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_退職表示.CheckedChanged
        Set_List()
    End Sub
#End Region

    Private Sub btn_LOG_Click(sender As Object, e As System.EventArgs) Handles btn_LOG.Click
        ' An empty name means no employee is loaded, so nothing is exported.
        If txt_氏名.Text = "" Then MsgBox("出力する社員を選択してください", MsgBoxStyle.Information, "確認") : Exit Sub
        Dim strTopPath As String
        Dim strOutPath As String
        Dim strAppPath As String
        Dim dst As DataSet
        Dim strSql As String
        strTopPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        strTopPath = strTopPath & "\有給管理君"
        Call m_clsICF.IsFileFolder(strTopPath, True)
        ' The folder is named after today's date and the employee number padded to four digits,
        ' e.g. employee 12 gives "..._0012"; an empty number gives "0000".
        strOutPath = strTopPath & "\" & Now.ToString("yyyyMMdd") & "_" & Format(Val(txt_社員番号.Text & ""), "0000")
        Call m_clsICF.IsFileFolder(strOutPath, True)
        strAppPath = m_clsICF.AppPath
        strSql = "SELECT * FROM M_01_会社 WHERE 会社CD=" & m_Local.int会社CD
        dst = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        ' The name fields in row 0 are replaced with fixed text before writing, so the query must
        ' return at least one row.
        dst.Tables(0).Rows(0)("会社名称") = "会社1"
        dst.Tables(0).Rows(0)("会社名カナ") = "ｶｲｼｬ1"
        ' Each file holds the DataSet as XML; the prefix and a timestamp to the second make up the
        ' file name.
        dst.WriteXml(strOutPath & "\" & "cmp" & Now.ToString("yyyyMMddHHmmss") & ".dat")
        dst.Dispose()
        dst = Nothing
        strSql = "SELECT * FROM M_09_社員 WHERE 会社CD=" & m_Local.int会社CD
        strSql = strSql & " AND 社員No=" & txt_社員番号.Value
        dst = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        dst.Tables(0).Rows(0)("氏名") = "氏名1"
        dst.Tables(0).Rows(0)("カナ氏名") = "ｼﾒｲ1"
        dst.WriteXml(strOutPath & "\" & "stf" & Now.ToString("yyyyMMddHHmmss") & ".dat")
        dst.Dispose()
        dst = Nothing
        strSql = "SELECT * FROM D_10_有給情報 WHERE 会社CD=" & m_Local.int会社CD
        strSql = strSql & " AND 社員No=" & txt_社員番号.Value
        dst = m_clsICF.GetQueryDataSet(strSql, "t_Tmp")
        ' Every paid-leave row gets its name replaced, not only the first.
        For Each dr As System.Data.DataRow In dst.Tables(0).Rows
            dr("氏名") = "氏名1"
        Next
        dst.WriteXml(strOutPath & "\" & "yku" & Now.ToString("yyyyMMddHHmmss") & ".dat")
        dst.Dispose()
        dst = Nothing
        Try
            Dim strZip As String = strOutPath & ".zip"
            ' An existing zip is deleted first because ZipFile.CreateFromDirectory throws if the
            ' destination file already exists.
            If m_clsICF.IsFileExists(strZip, "") Then
                Kill(strZip)
            End If
            ' With includeBaseDirectory set to False, entries sit at the zip root, and entry names
            ' are encoded as Shift_JIS.
            ZipFile.CreateFromDirectory(strOutPath, strZip, CompressionLevel.Optimal, False, System.Text.Encoding.GetEncoding("shift_jis"))
            ' Removes the working folder so only the zip remains.
            Directory.Delete(strOutPath, True)
            MsgBox("１件のログファイルを出力しました" & vbCrLf _
                    & "ファイル名：" & strZip, MsgBoxStyle.Information, "ログ出力完了")
        Catch ex As Exception

        End Try
    End Sub

End Class
