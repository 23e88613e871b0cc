Imports GrapeCity.Win.Input.Interop
''' <summary>
''' frmYKU9100 のボタン: 登録（M_09_社員と導入時の有給残）、削除、入力取消、閉じる、社員番号変更、部署、
''' 入出力（社員データをファイルへ出力・ファイルから取込）、付与日数計算。
''' </summary>
Partial Public Class frmYKU9100_従業員入力

    ''' <summary>入出力ボタンのメニュー（出力・取込）</summary>
    Private m_mnu入出力 As ContextMenuStrip

#Region "登録"
    ''' <summary>
    ''' Validation runs first, so a failed check writes nothing. The number and name are captured
    ''' before Save_社員 because Clear_入力 later empties the boxes, and the message at the end still
    ''' needs them.
    ''' </summary>
    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        If Check_Input() = False Then Exit Sub
        Dim int社員No As Integer = CInt(txt_社員番号.Value)
        Dim str氏名 As String = txt_氏名.Text.Trim
        ' The cursor is put back in Finally, so a failing database write does not leave the wait
        ' cursor showing. The exception still propagates, and the list refresh and clear below are
        ' skipped.
        Me.Cursor = Cursors.WaitCursor
        Try
            Call Save_社員(int社員No, str氏名)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' bln更新 is set after every write in this file: save, delete, renumber, import and a 部署
        ' dialog update. blnChangeFlg is cleared because the saved entry no longer counts as
        ' unsaved edits.
        m_Local.bln更新 = True
        m_Local.blnChangeFlg = False
        Call Set_List()
        Call Clear_入力()
        lbl_Msg.Text = "社員番号 " & int社員No & "　" & str氏名 & " を登録しました"
    End Sub

    ''' <summary>入力チェック。だめなときはメッセージを出して、その欄へ移る</summary>
    Private Function Check_Input() As Boolean
        Dim str As String = ""
        Dim ctl As Control = Nothing
        ' If(...,0D) turns an empty number box (Value Nothing) into 0, so the first check below
        ' catches a blank number instead of CInt failing.
        Dim int社員No As Integer = CInt(If(txt_社員番号.Value, 0D))
        Dim int入社日 As Integer = Get_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日)
        Dim int退職日 As Integer = Get_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日)
        ' Only the first failing check is reported. Each branch sets ctl together with str, so ctl
        ' is never Nothing when a message is shown.
        If int社員No = 0 Then
            str = "社員番号を入力してください" : ctl = txt_社員番号
        ElseIf m_Local.int選択社員No = 0 AndAlso Is社員(int社員No, True) Then
            str = "社員番号 " & int社員No & " は既に使われています" : ctl = txt_社員番号
        ElseIf m_Local.int選択社員No > 0 AndAlso int社員No <> m_Local.int選択社員No Then
            str = "社員番号を変えるときは［社員番号変更］を使ってください" : ctl = txt_社員番号
        ElseIf txt_氏名.Text.Trim = "" Then
            str = "氏名を入力してください" : ctl = txt_氏名
        ElseIf cmb_性別.SelectedIndex < 0 Then
            str = "性別を選んでください" : ctl = cmb_性別
        ElseIf Get_日付(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日) = 0 Then
            str = "生年月日を選んでください" : ctl = cmb_生年月日_年
        ElseIf int入社日 = 0 Then
            str = "入社日付を選んでください" : ctl = cmb_入社日付_年
        ElseIf int退職日 = 0 AndAlso Val(Convert.ToString(cmb_退職日付_年.SelectedValue)) > 0 Then
            str = "退職日付を日まで選んでください" : ctl = cmb_退職日付_月
        ElseIf int退職日 > 0 AndAlso int退職日 < int入社日 Then
            str = "退職日付が入社日付より前です" : ctl = cmb_退職日付_年
        ElseIf cmb_勤務形態.SelectedIndex < 0 Then
            str = "勤務形態を選んでください" : ctl = cmb_勤務形態
        ElseIf cmb_週所定労働日数.SelectedIndex < 0 Then
            str = "週所定労働日数を選んでください" : ctl = cmb_週所定労働日数
        ElseIf If(txt_日所定労働時間.Value, 0D) = 0 AndAlso If(txt_日所定労働分.Value, 0D) = 0 Then
            str = "1日の所定労働時間を入力してください" : ctl = txt_日所定労働時間
        End If
        If str = "" Then Return True
        MsgBox(str, MsgBoxStyle.Exclamation, "確認")
        If ctl.Enabled Then ctl.Focus()
        Return False
    End Function

    ''' <summary>
    ''' M_09_社員 を追加・更新し、導入時の有給残を D_10_有給情報 の初期DATA（前回付与日2 の日付）に書く。
    ''' 残が全部 0 で初期DATAもまだ無いときは書かない（付与日が来ればメニューで付与DATAが作られる）。
    ''' </summary>
    Private Sub Save_社員(int社員No As Integer, str氏名 As String)
        ' Stamps are stored as integers. For example, 14:05:09 becomes 140509.
        Dim int日 As Integer = CInt(Now.ToString("yyyyMMdd"))
        Dim int時 As Integer = CInt(Now.ToString("HHmmss"))
        ' The 16 values follow the order of the first 16 columns in both the INSERT and the
        ' UPDATE, so one array serves both; a change to one list must be made in all three. The
        ' 前回付与日2 tag goes to 初回時前回付与日 and the 前回付与日1 tag goes to 最新付与日.
        Dim values() As Object = {str氏名, txt_KANA.Text.Trim, CInt(Val(Convert.ToString(cmb_性別.SelectedValue))),
            Get_日付(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日), CInt(Val(Convert.ToString(cmb_部署.SelectedValue))), txt_役職.Text.Trim,
            CInt(Val(Convert.ToString(cmb_勤務形態.SelectedValue))), Get_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日),
            Get_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日), CInt(Val(Convert.ToString(cmb_週所定労働日数.SelectedValue))),
            CInt(If(txt_日所定労働時間.Value, 0D)), CInt(If(txt_日所定労働分.Value, 0D)),
            CInt(lbl_初回付与日.Tag), CInt(lbl_前回付与日2.Tag), CInt(lbl_前回付与日1.Tag), CInt(lbl_次回付与日.Tag)}
        Dim strSQL As String
        If m_Local.int選択社員No = 0 Then
            strSQL = "INSERT INTO M_09_社員 (氏名,カナ氏名,性別,生年月日,部署CD,役職,勤務形態CD,入社日付,退職日付,"
            strSQL &= "週所定労働日数,日所定労働時間,日所定労働分,初回付与日,初回時前回付与日,最新付与日,次回付与日,"
            strSQL &= "登録日,更新日,更新時間,会社CD,社員No,有効FLG,削除済FLG) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0)"
            ' 登録日, 更新日, 更新時間, 会社CD and 社員No are appended to fill the 21 placeholders. 有効FLG and
            ' 削除済FLG are fixed at 0 in the SQL text.
            m_clsICF.ExecQuery(strSQL, values.Concat({int日, int日, int時, m_Local.int会社CD, int社員No}).ToArray())
        Else
            strSQL = "UPDATE M_09_社員 SET 氏名=?,カナ氏名=?,性別=?,生年月日=?,部署CD=?,役職=?,勤務形態CD=?,入社日付=?,退職日付=?,"
            strSQL &= "週所定労働日数=?,日所定労働時間=?,日所定労働分=?,初回付与日=?,初回時前回付与日=?,最新付与日=?,次回付与日=?,"
            strSQL &= "更新日=?,更新時間=? WHERE 会社CD=? AND 社員No=?"
            ' Only 更新日 and 更新時間 are appended before the two WHERE keys, so 登録日 keeps the value
            ' written at INSERT.
            m_clsICF.ExecQuery(strSQL, values.Concat({int日, int時, m_Local.int会社CD, int社員No}).ToArray())
        End If

        '導入時の有給残
        Dim txts() As Number = {txt_初期時_前回付与日数, txt_初期時_繰越日数, txt_初期時_繰越時間, txt_初期時_使用日数, txt_初期時_使用時間}
        ' The initial row is looked up first. If one already exists, it is rewritten even when
        ' every box is now 0, so old balances are not left behind.
        Dim ds As DataSet = Get_初期DATA(int社員No)
        Dim bln初期DATA As Boolean = ds.Tables(0).Rows.Count > 0
        ds.Dispose()
        ' Example: a new employee with all five boxes blank or 0 and no existing initial row gets
        ' nothing written to D_10_有給情報.
        If bln初期DATA = False AndAlso txts.All(Function(t) If(t.Value, 0D) = 0) Then Exit Sub
        ' m_cls有給 is shared by the form, so every property is set again before each Create_初期DATA.
        ' 連番 is fixed at 1, and 本年残時間 is 0 because no input box feeds it. 最終付与日 uses the same
        ' 前回付与日2 date that was saved as 初回時前回付与日.
        With m_cls有給
            .社員No = int社員No
            .連番 = 1
            .氏名 = str氏名
            .最終付与日 = CInt(lbl_前回付与日2.Tag)
            .本年残日数 = If(txt_初期時_前回付与日数.Value, 0D)
            .本年残時間 = 0
            .繰越残日数 = If(txt_初期時_繰越日数.Value, 0D)
            .繰越残時間 = If(txt_初期時_繰越時間.Value, 0D)
            .本年使用日数 = If(txt_初期時_使用日数.Value, 0D)
            .本年使用時間 = If(txt_初期時_使用時間.Value, 0D)
            .Create_初期DATA()
        End With
    End Sub

    ''' <summary>その社員番号の行があるか（bln削除済含む: 削除した社員の番号も数える）</summary>
    Private Function Is社員(int社員No As Integer, bln削除済含む As Boolean) As Boolean
        ' The 削除済FLG filter is added only when deleted rows must be excluded. Every caller in this
        ' file passes True.
        Dim strSQL As String = "SELECT 社員No FROM M_09_社員 WHERE 会社CD=? AND 社員No=?"
        If bln削除済含む = False Then strSQL &= " AND 削除済FLG=0"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", m_Local.int会社CD, int社員No)
        Is社員 = ds.Tables(0).Rows.Count > 0
        ds.Dispose()
    End Function

    ''' <summary>社員の初期DATA（導入時の有給残）の行</summary>
    Private Function Get_初期DATA(int社員No As Integer) As DataSet
        ' Only non-deleted rows of the initial-data kind are returned, so initial data flagged by
        ' btn_削除 is ignored.
        Return m_clsICF.GetQueryDataSet("SELECT * FROM D_10_有給情報 WHERE 会社CD=? AND 社員No=? AND DATA区分=? AND 削除済FLG=0", "t_Tmp",
                                        m_Local.int会社CD, int社員No, cls_YKU.EN_有給DATA区分CD.e初期DATA)
    End Function
#End Region

#Region "削除・入力取消・閉じる"
    ''' <summary>表示中の社員を削除済みにする（有給の行も）。一覧とメニューから消える</summary>
    Private Sub btn_削除_Click(sender As Object, e As EventArgs) Handles btn_削除.Click
        ' Delete acts on the employee loaded from the list, not on the number typed in the box.
        If m_Local.int選択社員No = 0 Then
            MsgBox("削除する社員を一覧から選んでください", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        Dim int社員No As Integer = m_Local.int選択社員No
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        If MsgBox("社員番号 " & int社員No & "　" & txt_氏名.Text & " を削除します。" & vbCrLf & "よろしいですか？",
                  MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "削除の確認") <> MsgBoxResult.Yes Then Exit Sub
        Dim int日 As Integer = CInt(Now.ToString("yyyyMMdd"))
        Dim int時 As Integer = CInt(Now.ToString("HHmmss"))
        ' This is a soft delete. Both tables get 削除済FLG=1 with the same stamps, and every
        ' D_10_有給情報 row of the employee is flagged. The rows remain, so Is社員(…, True) still treats
        ' the number as used.
        m_clsICF.ExecQuery("UPDATE M_09_社員 SET 削除済FLG=1,更新日=?,更新時間=? WHERE 会社CD=? AND 社員No=?", int日, int時, m_Local.int会社CD, int社員No)
        m_clsICF.ExecQuery("UPDATE D_10_有給情報 SET 削除済FLG=1,更新日=?,更新時間=? WHERE 会社CD=? AND 社員No=?", int日, int時, m_Local.int会社CD, int社員No)
        m_Local.bln更新 = True
        m_Local.blnChangeFlg = False
        Call Clear_入力()
        Call Set_List()
        lbl_Msg.Text = "社員番号 " & int社員No & " を削除しました"
    End Sub

    Private Sub btn_入力取消_Click(sender As Object, e As EventArgs) Handles btn_入力取消.Click
        Call Clear_入力()
        lbl_Msg.Text = ""
        txt_社員番号.Focus()
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub
#End Region

#Region "社員番号変更"
    ''' <summary>表示中の社員の番号を変える。社員番号がキーの M_09_社員 と D_10_有給情報 を移す</summary>
    Private Sub btn_社員番号変更_Click(sender As Object, e As EventArgs) Handles btn_社員番号変更.Click
        Dim int旧No As Integer = m_Local.int選択社員No
        If int旧No = 0 Then
            MsgBox("番号を変える社員を一覧から選んでください", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If
        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both leave at
        ' the next line.
        Dim str As String = InputBox("社員番号 " & int旧No & "　" & txt_氏名.Text & " の新しい社員番号を入力してください", "社員番号変更", "")
        If str.Trim = "" Then Exit Sub
        Dim int新No As Integer = CInt(Val(str))
        ' Val reads leading digits, so IsNumeric rejects input like "12abc". The int新No <>
        ' Val(str) test rejects fractions: "12.6" becomes 13, which is not equal to 12.6.
        If IsNumeric(str) = False OrElse int新No < 1 OrElse int新No > 9999 OrElse int新No <> Val(str) Then
            MsgBox("社員番号は 1～9999 で入力してください", MsgBoxStyle.Exclamation, "確認")
            Exit Sub
        End If
        If int新No = int旧No Then Exit Sub
        If Is社員(int新No, True) Then
            MsgBox("社員番号 " & int新No & " は既に使われています", MsgBoxStyle.Exclamation, "確認")
            Exit Sub
        End If
        Dim int日 As Integer = CInt(Now.ToString("yyyyMMdd"))
        Dim int時 As Integer = CInt(Now.ToString("HHmmss"))
        ' M_09_社員 gets new update stamps. D_10_有給情報 rows are renumbered without stamps and with no
        ' 削除済FLG filter, so deleted rows move as well.
        m_clsICF.ExecQuery("UPDATE M_09_社員 SET 社員No=?,更新日=?,更新時間=? WHERE 会社CD=? AND 社員No=?", int新No, int日, int時, m_Local.int会社CD, int旧No)
        m_clsICF.ExecQuery("UPDATE D_10_有給情報 SET 社員No=? WHERE 会社CD=? AND 社員No=?", int新No, m_Local.int会社CD, int旧No)
        m_Local.bln更新 = True
        ' The selection follows the new number, so Check_Input's rule that the typed number must
        ' match the selection holds for the next 登録.
        m_Local.int選択社員No = int新No
        ' blnDataLoad is raised around the programmatic write, and the saved blnChangeFlg is put
        ' back afterwards, so renumbering does not change whether the form counts as edited.
        Dim bln As Boolean = m_Local.blnChangeFlg
        m_Local.blnDataLoad = True
        txt_社員番号.Value = int新No
        m_Local.blnDataLoad = False
        m_Local.blnChangeFlg = bln
        Call Set_List()
        lbl_Msg.Text = "社員番号 " & int旧No & " を " & int新No & " に変えました"
    End Sub
#End Region

#Region "部署・入出力・付与日数計算"
    Private Sub btn_部署_Click(sender As Object, e As EventArgs) Handles btn_部署.Click
        ' The dialog is disposed by Using. Only its 更新 flag is read back.
        Using dlg As New Dlg_部署設定
            dlg.ConectionString = m_Local.strConnectionString
            dlg.会社CD = m_Local.int会社CD
            dlg.ShowDialog(Me)
            If dlg.更新 Then m_Local.bln更新 = True
        End Using
        ' The 部署 list is reloaded whether or not the dialog reported an update. The same
        ' blnDataLoad and blnChangeFlg guard keeps any pending edit state as it was.
        Dim bln As Boolean = m_Local.blnChangeFlg
        m_Local.blnDataLoad = True
        Call Set_部署リスト()
        m_Local.blnDataLoad = False
        m_Local.blnChangeFlg = bln
    End Sub

    ''' <summary>社員データ（M_09_社員）をファイルへ出力する・ファイルから取り込む: btn_LOG と同じ DataSet の XML</summary>
    Private Sub btn_入出力_Click(sender As Object, e As EventArgs) Handles btn_入出力.Click
        ' The menu is built on the first click and reused afterwards. Its two items call
        ' Save_社員ファイル and Load_社員ファイル.
        If m_mnu入出力 Is Nothing Then
            m_mnu入出力 = New ContextMenuStrip
            m_mnu入出力.Items.Add("社員データをファイルへ出力...", Nothing, AddressOf Save_社員ファイル)
            m_mnu入出力.Items.Add("社員データをファイルから取込...", Nothing, AddressOf Load_社員ファイル)
        End If
        ' The menu opens at the button's bottom-left corner.
        m_mnu入出力.Show(btn_入出力, New Point(0, btn_入出力.Height))
    End Sub

    ''' <summary>入出力のファイルを置く既定のフォルダ: データフォルダ（無ければドキュメント）</summary>
    Private Function Get_入出力フォルダ() As String
        ' & "" turns a Nothing path into "" before Replace. Backslashes become the platform
        ' separator.
        Dim strPath As String = (m_Local.strDBPath & "").Replace("\"c, System.IO.Path.DirectorySeparatorChar)
        If strPath <> "" AndAlso System.IO.Directory.Exists(strPath) Then Return System.IO.Path.GetFullPath(strPath)
        Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    End Function

    Private Sub Save_社員ファイル(sender As Object, e As EventArgs)
        Using dlg As New SaveFileDialog
            dlg.Filter = "社員データ (*.xml)|*.xml"
            dlg.InitialDirectory = Get_入出力フォルダ()
            dlg.FileName = "社員データ_" & Now.ToString("yyyyMMdd") & ".xml"
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' Only non-deleted rows of this company are exported, ordered by 社員No. WriteSchema
            ' embeds the column types so that ReadXml in Load_社員ファイル can rebuild typed columns.
            Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT * FROM M_09_社員 WHERE 会社CD=? AND 削除済FLG=0 ORDER BY 社員No", "M_09_社員", m_Local.int会社CD)
            ds.WriteXml(dlg.FileName, XmlWriteMode.WriteSchema)
            MsgBox(ds.Tables(0).Rows.Count & " 人の社員データを出力しました" & vbCrLf & "ファイル名：" & dlg.FileName, MsgBoxStyle.Information, "出力完了")
            ds.Dispose()
        End Using
    End Sub

    ''' <summary>ファイルの社員をこの会社へ: ある社員No は更新、無い社員No は追加（削除済みの番号は戻す）</summary>
    Private Sub Load_社員ファイル(sender As Object, e As EventArgs)
        Using dlg As New OpenFileDialog
            dlg.Filter = "社員データ (*.xml)|*.xml"
            dlg.InitialDirectory = Get_入出力フォルダ()
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Check_破棄() = False Then Exit Sub
            Dim dsFile As New DataSet
            Try
                ' Read errors are swallowed. Whether the file is accepted is decided only by the
                ' table and column check that follows.
                dsFile.ReadXml(dlg.FileName)
            Catch ex As Exception
            End Try
            If dsFile.Tables.Count = 0 OrElse dsFile.Tables(0).Columns.Contains("社員No") = False Then
                MsgBox("社員データのファイルではありません", MsgBoxStyle.Exclamation, "確認")
                Exit Sub
            End If
            ' WHERE 1=0 returns the table's columns with no rows. cols keeps the columns found in
            ' both the table and the file, except the two keys. Extra file columns are ignored,
            ' and columns missing from the file are left untouched on UPDATE or omitted from the
            ' INSERT.
            Dim dsCols As DataSet = m_clsICF.GetQueryDataSet("SELECT * FROM M_09_社員 WHERE 1=0", "t_Tmp")
            Dim cols As List(Of String) = (From c As DataColumn In dsCols.Tables(0).Columns
                                           Where c.ColumnName <> "会社CD" AndAlso c.ColumnName <> "社員No" AndAlso dsFile.Tables(0).Columns.Contains(c.ColumnName)
                                           Select c.ColumnName).ToList()
            dsCols.Dispose()
            Dim int件数 As Integer = 0
            For Each r As DataRow In dsFile.Tables(0).Rows
                ' Val of the text means a non-numeric 社員No gives 0, and that row is skipped.
                Dim int社員No As Integer = CInt(Val(r("社員No").ToString))
                If int社員No < 1 Then Continue For
                ' values holds the cols values in order, then 会社CD and 社員No. This matches both
                ' statements. For example, with cols {氏名,削除済FLG}: "UPDATE M_09_社員 SET
                ' 氏名=?,削除済FLG=? WHERE 会社CD=? AND 社員No=?". A 削除済FLG of 0 from an exported file
                ' revives a deleted number.
                Dim values As List(Of Object) = (From c In cols Select r(c)).ToList()
                values.Add(m_Local.int会社CD)
                values.Add(int社員No)
                ' Deleted rows are included in the lookup, so a deleted number is updated in place
                ' rather than inserted again.
                If Is社員(int社員No, True) Then
                    m_clsICF.ExecQuery("UPDATE M_09_社員 SET " & String.Join(",", cols.Select(Function(c) c & "=?")) & " WHERE 会社CD=? AND 社員No=?", values.ToArray())
                Else
                    m_clsICF.ExecQuery("INSERT INTO M_09_社員 (" & String.Join(",", cols) & ",会社CD,社員No) VALUES (" & String.Join(",", cols.Select(Function(c) "?")) & ",?,?)", values.ToArray())
                End If
                ' Updated and inserted rows are both counted. Rows skipped for 社員No < 1 are not.
                int件数 += 1
            Next
            dsFile.Dispose()
            m_Local.bln更新 = True
            m_Local.blnChangeFlg = False
            Call Set_List()
            Call Clear_入力()
            lbl_Msg.Text = int件数 & " 人の社員データを取り込みました"
        End Using
    End Sub

    ''' <summary>前回付与日の付与日数を、入社日付と週の所定労働から計算して前回付与日数に入れる</summary>
    Private Sub btn_付与日数計算_Click(sender As Object, e As EventArgs) Handles btn_付与日数計算.Click
        Dim int入社日 As Integer = Get_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日)
        ' A 前回付与日2 tag of 0 also gets the 入社日付 message.
        If int入社日 = 0 OrElse CInt(lbl_前回付与日2.Tag) = 0 Then
            MsgBox("入社日付を選んでください", MsgBoxStyle.Exclamation, "確認")
            Exit Sub
        End If
        Dim int週日数 As Integer = CInt(Val(Convert.ToString(cmb_週所定労働日数.SelectedValue)))
        ' Daily hours are a decimal, for example 7 h 30 m gives 7.5. The third argument below is
        ' weekly hours, for example 5 days × 7.5 = 37.5.
        Dim dec日時間 As Decimal = If(txt_日所定労働時間.Value, 0D) + If(txt_日所定労働分.Value, 0D) / 60
        m_cls有給.最終付与日 = CInt(lbl_前回付与日2.Tag)
        ' Format turns 20200401 into "2020/04/01", which CDate parses. As in Save_社員, the shared
        ' m_cls有給 gets 最終付与日 from the 前回付与日2 tag first.
        txt_初期時_前回付与日数.Value = m_cls有給.Get_付与日数(CDate(Format(int入社日, "0000/00/00")), int週日数, int週日数 * dec日時間)
    End Sub
#End Region

End Class
