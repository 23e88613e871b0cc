' Builds the paid-leave list on the menu form: it initializes the form and grid, fills the
' department filter, loads one grid row per matching employee, and totals each row. Set_Data
' queries the employees and, for each one, calls Set_付与情報 and Set_使用状況表示, which write cell values
' and tags into that row. Calc_合計 then reads those cells and tags back, so it must run after both.
' All queries share the company code, system date and connection string held in m_Local. In the
' grid, columns 1–3 identify the employee, 6–7 hold dates, 8–10 grant figures, 11–12 initial
' usage, 13–52 up to 40 usage entries, 53 overflow totals and 54–57 computed totals.
Imports YKU0000_MENU.cls_YKU
Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

    '表示可能な当該利用状況データの数

    'Local Struct

    '共通クラス

    'デバッグログ用LOG作成クラス

    '有給管理クラス

    Private Sub Init_Form()
        '******************************
        '***フォーム初期化
        '******************************

        'ログを出力します
        Dim strNow As String = Now.ToString("yyyyMMdd HHmmss")
        '起動ログは常に採る!!!
        m_clsLOG.LogFileWrite("frmYKU0000_MENU", "Init_Form(1)", strNow, "起動ログ.log")

        ' The upgrade check relies on the highest 作業ID. On an empty table MAX returns NULL, whose
        ' ToString is "", so Val gives 0 and the upgrade dialog still opens.
        Dim blnUpgrade As Boolean = False
        Dim SQLstring As String = "SELECT MAX(作業ID) AS 最大値 FROM S_03_作業管理 ;"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(SQLstring, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            Dim dr As DataRow = ds.Tables(0).Rows(0)
            If Val(dr("最大値").ToString) < 5 Then
                blnUpgrade = True
            End If
        End If
        ds.Dispose()
        ds = Nothing

        ' ShowDialog is modal, so the rest of initialization waits until the upgrade form closes.
        If blnUpgrade = True Then
            Dim frmChild As New frmYKU0003_Upgrade()
            With frmChild
                .ConectionString = m_Local.strConnectionString
                .ShowDialog()
            End With
            frmChild.Dispose()
            frmChild = Nothing
        End If

        'ログを出力します
        strNow = Now.ToString("yyyyMMdd HHmmss")
        '起動ログは常に採る!!!
        m_clsLOG.LogFileWrite("frmSLY0000_MENU", "Init_Form(2)", strNow, "起動ログ.log")

        'システム日付設定
        m_Local.dteシステム日付 = System.DateTime.Now
        ' Replaces the Now value set just above with the debug date. A date passed on the command
        ' line can still override both.
        m_Local.dteシステム日付 = DEBUG_Getシステム日付() 'デバッグ用


        '引数を処理する
        If My.Application.CommandLineArgs.Count >= 2 Then
            ' Index 1 is the second command-line argument, read as yyyyMMdd digits. Format with
            ' "0000/00/00" inserts slashes after the 4th and 6th digits. Non-numeric text becomes
            ' 0, which is not a valid date, so the earlier date is kept.
            If IsDate(Format(Val(My.Application.CommandLineArgs(1) & ""), "0000/00/00")) Then
                m_Local.dteシステム日付 = CDate(Format(Val(My.Application.CommandLineArgs(1) & ""), "0000/00/00"))
            End If
        End If

        ' The dddd pattern writes the full weekday name in the current culture.
        Me.lbl_日付.Text = m_Local.dteシステム日付.ToString("yyyy年MM月dd日(dddd)")

        'バージョン表示
        Me.Text &= String.Format(" Version {0}.{1}.{2:00}", My.Application.Info.Version.Major _
                                , My.Application.Info.Version.Build, My.Application.Info.Version.MinorRevision)
        ' Holds the same version string that was appended to the title, so other code can reuse
        ' it.
        m_Local.strVer = String.Format(" Version {0}.{1}.{2:00}", My.Application.Info.Version.Major _
                        , My.Application.Info.Version.Build, My.Application.Info.Version.MinorRevision)

        '初期DATA作成から入出力が落ちたケースを通常初期化したときのリカバリ対応
        If m_Local.blnMYINIT Then
            ' Clears 文字情報10 of 作業ID 62 as recovery. Any error is swallowed so that startup
            ' continues.
            SQLstring = "UPDATE S_03_作業管理 SET 文字情報10='' WHERE 作業ID=62;"
            Try
                m_clsICF.ExecQuery(SQLstring)
            Catch ex As Exception
            End Try
        End If


        'ログを出力します
        strNow = Now.ToString("yyyyMMdd HHmmss")
        '起動ログは常に採る!!!
        m_clsLOG.LogFileWrite("frmSLY0000_MENU", "Init_Form(3)", strNow, "起動ログ.log")

        With spd_Info
            .SuspendLayout()

            With .ActiveSheet

                ' Every state uses the header's own back color, so the column headers 0–52 draw
                ' flat, with no visible gradient.
                Dim gradHeaderRenderer As New FarPoint.Win.Spread.CellType.GradientHeaderRenderer

                '色を設定 
                gradHeaderRenderer.ActiveTopColor = .ColumnHeader.DefaultStyle.BackColor
                gradHeaderRenderer.ActiveBottomColor = .ColumnHeader.DefaultStyle.BackColor
                gradHeaderRenderer.TopColor = .ColumnHeader.DefaultStyle.BackColor
                gradHeaderRenderer.BottomColor = .ColumnHeader.DefaultStyle.BackColor
                gradHeaderRenderer.SelectionBottomColor = .ColumnHeader.DefaultStyle.BackColor
                gradHeaderRenderer.SelectionTopColor = .ColumnHeader.DefaultStyle.BackColor

                'ヘッダー設定
                .ColumnHeader.Cells(0, 0, 2, 52).Renderer = gradHeaderRenderer

                ' A second renderer paints the total columns 54–57 light yellow. Only the
                ' selection bottom color keeps the default header color.
                Dim gradHeaderRenderer2 As New FarPoint.Win.Spread.CellType.GradientHeaderRenderer

                '色を設定 
                gradHeaderRenderer2.ActiveTopColor = Color.LightYellow
                gradHeaderRenderer2.ActiveBottomColor = Color.LightYellow
                gradHeaderRenderer2.TopColor = Color.LightYellow
                gradHeaderRenderer2.BottomColor = Color.LightYellow
                gradHeaderRenderer2.SelectionBottomColor = .ColumnHeader.DefaultStyle.BackColor
                gradHeaderRenderer2.SelectionTopColor = Color.LightYellow

                'ヘッダー設定
                .ColumnHeader.Cells(0, 54, 2, 57).Renderer = gradHeaderRenderer2

                'ヘッダー文字列設定
                Dim cnt As Integer = 1
                ' Header row 1 of columns 13–52 is labelled 1日目 to 40日目. These are the 40 slots
                ' that Set_使用状況表示 fills with usage entries.
                For Col_Index As Integer = 13 To 52
                    .ColumnHeader.Cells(1, Col_Index).Text = CStr(cnt) & "日目"
                    cnt += 1
                Next


                '行をクリア
                .RowCount = 0

                ' Every column is locked against resizing, so the fixed column layout stays
                ' intact.
                For cntCol As Integer = 0 To .Columns.Count - 1
                    .Columns(cntCol).Resizable = False
                Next

            End With
            .ResumeLayout()

        End With


        ' Holding Shift+Ctrl while the form initializes shows the debug group at a fixed left
        ' position and hides the picture and web controls. Holding Shift alone only reveals grid
        ' column 5.
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift _
                    AndAlso (Control.ModifierKeys And Keys.Control) = Keys.Control Then

            With Me.grp_DEBUG
                .Visible = True
                .Left = 629
            End With
            Me.pic_画像.Visible = False
            Me.web_cm1.Visible = False
        ElseIf (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then

            spd_Info.ActiveSheet.SetColumnVisible(5, True)
        End If


        ' With one licence or fewer the company chooser is hidden, and the three labels move 85
        ' pixels left to close the gap it leaves.
        If m_Local.intライセンス数 <= 1 Then
            Me.btn_会社選択.Visible = False
            Me.lbl_選択中.Visible = False

            With Me.lbl_会社名
                .Left = .Left - 85
            End With
            With Me.lbl_日付
                .Left = .Left - 85
            End With
            With Me.lbl_時点の情報です
                .Left = .Left - 85
            End With
        End If

    End Sub

    ''' <summary>
    ''' Refreshing for a company means reloading its department list.
    ''' </summary>
    Private Sub Init_会社()
        Call Set_部署()
    End Sub

    ''' <summary>
    ''' Fills cmb_部署 with the current company's active, undeleted departments plus an "(全て)" entry.
    ''' Any failure is swallowed and leaves the combo as it was.
    ''' </summary>
    Private Sub Set_部署()
        Try
            Dim SQLstring As String _
                = " Select 部署名,部署CD FROM M_03_部署 "
            SQLstring &= " WHERE "
            SQLstring &= " 会社CD=" & m_Local.int会社CD
            SQLstring &= " And 有効FLG=0 And 削除済FLG=0 "
            SQLstring &= " ORDER BY 部署CD"

            Dim ds As DataSet = m_clsICF.GetQueryDataSet(SQLstring, "t_Tmp")

            ' The "(全て)" row carries code 0. After sorting by 部署CD it comes first when real codes
            ' are above 0, and Set_Data treats index 0 as "no department filter".
            ds.Tables(0).Rows.Add("(全て)", 0)

            Dim dv As New DataView

            dv.Table = ds.Tables(0)
            dv.Sort = "部署CD"


            cmb_部署.DataSource = dv
            cmb_部署.DisplayMember = "部署名"
            cmb_部署.ValueMember = "部署CD"

            cmb_部署.SelectedIndex = 0

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds every grid row from the filter controls, then totals the rows and adjusts which
    ''' columns are visible.
    ''' </summary>
    Private Function Set_Data() As Boolean
        Set_Data = False
        Call Set_自動付与()

        Dim SQLstring As String

        SQLstring = " Select 社員No,氏名,入社日付,"
        SQLstring &= " M_03_部署.部署名,最新付与日 "
        SQLstring &= " FROM M_09_社員"
        SQLstring &= " LEFT JOIN M_03_部署 On M_09_社員.会社CD=M_03_部署.会社CD And  M_09_社員.部署CD=M_03_部署.部署CD "
        SQLstring &= " WHERE "
        SQLstring &= " M_09_社員.会社CD=" & m_Local.int会社CD
        SQLstring &= " And M_09_社員.有効FLG=0"
        SQLstring &= " And M_09_社員.削除済FLG=0"
        ' Index 0 is the "(全て)" entry, so only a later selection adds a department condition.
        If cmb_部署.SelectedIndex > 0 Then
            SQLstring &= " And M_09_社員.部署CD=" & cmb_部署.SelectedValue
        End If
        If txt_KEY.TextLength > 0 Then
            SQLstring &= " And ("
            ' Single quotes are doubled so that the key stays inside the SQL literal. The key
            ' matches anywhere in either the name or the kana name.
            SQLstring &= " 氏名 Like '%" & txt_KEY.Text.Trim.Replace("'", "''") & "%'"
            SQLstring &= " OR カナ氏名 Like '%" & txt_KEY.Text.Trim.Replace("'", "''") & "%'"
            SQLstring &= " )"
        End If
        ' Dates are stored as yyyyMMdd integers, and a 退職日付 of 0 means the employee has not
        ' retired. The first option keeps current staff, including those whose retirement date is
        ' still ahead. The other option keeps only staff already retired by the system date.
        If Me.rdo_絞込条件1.Checked Then
            SQLstring &= " AND (退職日付=0 OR 退職日付>" & m_Local.dteシステム日付.ToString("yyyyMMdd") & ")"
        Else
            SQLstring &= " AND 退職日付>0"
            SQLstring &= " AND 退職日付<=" & m_Local.dteシステム日付.ToString("yyyyMMdd")
        End If


        SQLstring &= " ORDER BY "

        ' Select Case True takes the first checked sort option and falls back to 社員No.
        Select Case True
            Case Me.rdo_表示順1.Checked
                SQLstring &= " 社員No"
            Case Me.rdo_表示順2.Checked
                SQLstring &= " カナ氏名"
            Case Me.rdo_表示順3.Checked
                SQLstring &= " M_09_社員.部署CD,社員No"
            Case Me.rdo_表示順4.Checked
                SQLstring &= " 入社日付"
            Case Me.rdo_表示順5.Checked
                SQLstring &= " 最新付与日"
            Case Else
                SQLstring &= " 社員No"
        End Select
        SQLstring &= " "

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(SQLstring, "t_Tmp")
        Dim Index As Integer = 0

        With spd_Info
            .SuspendLayout()

            With .ActiveSheet

                .Rows.Clear()
                If ds.Tables(0).Rows.Count > 0 Then
                    For Each stRec As DataRow In ds.Tables(0).Rows
                        ' RowCount grows by one for each record, so Index is always the last row.
                        .RowCount = Index + 1
                        .SetRowHeight(Index, CN_ROW_HEIGHT)
                        .SetText(Index, 1, stRec("部署名").ToString)
                        .SetText(Index, 2, stRec("社員No").ToString)
                        .SetText(Index, 3, stRec("氏名").ToString)

                        .SetText(Index, 6, CDate(Format(Val(stRec("入社日付").ToString), "0000/00/00")).ToString("yyyy/MM/dd"))

                        ' A grant date later than the system date leaves column 7 blank. VB
                        ' converts the yyyyMMdd string to a number for this comparison.
                        If Val(stRec("最新付与日").ToString) <= m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                            .SetText(Index, 7, CDate(Format(Val(stRec("最新付与日").ToString), "0000/00/00")).ToString("yy/MM/dd"))
                        End If


                        '付与DATAを取得
                        Call Set_付与情報(stRec("社員No"), stRec("氏名").ToString, stRec("最新付与日"), Index)

                        '使用状況表示
                        Call Set_使用状況表示(stRec("社員No"), stRec("最新付与日"), Index)

                        Index += 1
                    Next
                End If

                '合計を計算
                Call Calc_合計()

                ds.Dispose()
                ds = Nothing

                ' Both columns are shown first, then may be hidden again by the hour setting or by
                ' the tag check below.
                .Columns(11).Visible = True
                .Columns(12).Visible = True

                Dim cns会社 As New cls_YKU会社

                With cns会社
                    .ConnectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD

                    ' If the company record cannot be read, the hour columns keep their current
                    ' visibility.
                    If .Read(0) Then

                        If .有給付与_時間 Then
                            spd_Info.ActiveSheet.Columns(55).Visible = True
                            spd_Info.ActiveSheet.Columns(10).Visible = True
                            spd_Info.ActiveSheet.Columns(57).Visible = True
                            spd_Info.ActiveSheet.Columns(12).Visible = True
                        Else
                            spd_Info.ActiveSheet.Columns(55).Visible = False
                            spd_Info.ActiveSheet.Columns(10).Visible = False
                            spd_Info.ActiveSheet.Columns(57).Visible = False
                            spd_Info.ActiveSheet.Columns(12).Visible = False
                        End If
                    End If
                End With


                ' Columns 11 and 12 stay visible only if at least one row has a nonzero
                ' initial-usage tag, which Set_使用状況表示 sets.
                Dim blnExits付与変更 As Boolean = False
                For intInndex As Integer = 0 To .RowCount - 1
                    If Val(.GetTag(intInndex, 11)) <> 0 OrElse Val(.GetTag(intInndex, 12)) <> 0 Then
                        blnExits付与変更 = True
                    End If
                Next

                If blnExits付与変更 = False Then

                    .Columns(11).Visible = False
                    .Columns(12).Visible = False

                End If


                '並び順で選択場所が精密し、利用状況に隠れてしまうため先頭行に戻す（暫定）
                If .RowCount > 0 Then
                    ' Moves the active cell back to the first row so that the list scrolls to the
                    ' top.
                    .SetActiveCell(0, 6, False)
                End If


            End With

            .ResumeLayout()
        End With


    End Function

    ''' <summary>
    ''' Fills columns 8–10 of intRow from the grant record for the given grant date. If no record
    ''' exists and that date has already passed, it tries to create the record.
    ''' </summary>
    Private Function Set_付与情報(int社員No As Integer, str氏名 As String, int付与日 As Integer, intRow As Integer) As Boolean
        Set_付与情報 = False

        '有給付与テーブルから該当する付与日の情報を取得
        Dim SQLstring As String _
            = " SELECT * "
        SQLstring &= "  "
        SQLstring &= " FROM D_10_有給情報"
        SQLstring &= " WHERE "
        SQLstring &= " 会社CD=" & m_Local.int会社CD
        SQLstring &= " AND 日付=" & int付与日
        SQLstring &= " AND 削除済FLG=0"
        SQLstring &= " AND 社員No=" & int社員No
        SQLstring &= " AND DATA区分 in(" & CStr(EN_有給DATA区分CD.e初期DATA) & "," & CStr(EN_有給DATA区分CD.e付与DATA) & ")"
        ' When both an initial record and a grant record exist, the descending order puts the
        ' larger DATA区分 code first, and only that first row is used.
        SQLstring &= " ORDER BY DATA区分 DESC"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(SQLstring, "t_Tmp")

        With spd_Info.ActiveSheet

            If ds.Tables(0).Rows.Count > 0 Then
                '取得できた場合、内容に応じてセットするセルとタグを変更

                Dim stRec As DataRow = ds.Tables(0).Rows(0)

                Select Case stRec("DATA区分")

                        '初期DATAの場合
                    Case EN_有給DATA区分CD.e初期DATA
                        .SetValue(intRow, 9, Val(stRec("繰越残日数").ToString))
                        ' The "##" format turns 0 into an empty string, so a carry-over of zero
                        ' hours shows as blank while 3 shows "3".
                        .SetValue(intRow, 10, Val(stRec("繰越残時間").ToString).ToString("##"))
                        .SetValue(intRow, 8, Val(stRec("本年残日数").ToString))
                        ' The tag on column 8 records which kind of record supplied the figures.
                        .SetTag(intRow, 8, Val(stRec("DATA区分").ToString))

                        '付与データの場合
                    Case EN_有給DATA区分CD.e付与DATA
                        .SetValue(intRow, 9, Val(stRec("繰越残日数").ToString))
                        .SetValue(intRow, 10, Val(stRec("繰越残時間").ToString).ToString("##"))
                        ' A cancelled grant shows the text "取消". Calc_合計 reads it with Val, which
                        ' gives 0.
                        If Val(stRec("有給取消FLG").ToString) = 1 Then
                            .SetValue(intRow, 8, "取消")
                        Else
                            .SetValue(intRow, 8, Val(stRec("本年残日数").ToString))
                        End If
                        .SetTag(intRow, 8, Val(stRec("DATA区分").ToString))

                End Select

            Else
                '取得できなかった場合

                '付与日が過ぎている場合
                If int付与日 <= m_Local.dteシステム日付.ToString("yyyyMMdd") Then
                    '付与データがない場合は作れる状態なら作り直。
                    Dim cns有給管理 As New cls_有給管理
                    With cns有給管理
                        .ConnectionString = m_Local.strConnectionString
                        .会社CD = m_Local.int会社CD
                        .社員No = int社員No
                        .最終付与日 = int付与日
                        .氏名 = str氏名
                        .システム日付 = m_Local.dteシステム日付

                        '再帰的に情報をとりにいく。データが存在するはずなので無限ループにはならないはず。
                        If .Create_付与DATA Then
                            Call Set_付与情報(int社員No, str氏名, int付与日, intRow)
                        End If

                    End With

                End If

            End If

            ds.Dispose()
            ds = Nothing
        End With

    End Function


    ''' <summary>
    ''' Writes one employee's usage since the latest grant: initial usage into columns 11–12, up to
    ''' CN_MAX利用状況数 entries into columns 13 onward, and anything beyond that as totals in column 53.
    ''' </summary>
    Private Function Set_使用状況表示(int社員No As Integer, int付与日 As Integer, intRow As Integer) As Boolean

        Set_使用状況表示 = False

        '有給付与テーブルから該当する付与日以降の情報を取得
        Dim SQLstring As String _
            = " SELECT * "
        SQLstring &= "  "
        SQLstring &= " FROM D_10_有給情報"
        SQLstring &= " WHERE "
        SQLstring &= " 会社CD=" & m_Local.int会社CD
        ' Using >= the grant date selects every record since the latest grant, including any on
        ' the grant day itself.
        SQLstring &= " AND 日付>=" & int付与日
        SQLstring &= " AND 削除済FLG=0"
        SQLstring &= " AND 社員No=" & int社員No
        SQLstring &= " AND DATA区分 IN(" & CStr(EN_有給DATA区分CD.e有給利用DATA) & "," & CStr(EN_有給DATA区分CD.e調整DATA) & "," & CStr(EN_有給DATA区分CD.e初期DATA) & ")"
        ' Sorting by date puts the slots in calendar order. DATA区分 breaks ties between records on
        ' the same day.
        SQLstring &= " ORDER BY 日付,DATA区分"

        Dim intCol As Integer = 0
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(SQLstring, "t_Tmp")

        Dim decSum日数 As Decimal = 0
        Dim intSum時間 As Integer = 0

        With spd_Info.ActiveSheet

            For Each stRec As DataRow In ds.Tables(0).Rows
                Dim strDate As String = CDate(Format(Val(stRec("日付").ToString), "0000/00/00")).ToString("M/d")
                Dim str種別 As String = ""

                'DATA区分が初期の場合
                If stRec("DATA区分") = EN_有給DATA区分CD.e初期DATA Then
                    If Val(stRec("本年使用日数").ToString) <> 0 OrElse Val(stRec("本年使用時間").ToString) <> 0 Then
                        If Val(stRec("本年使用日数").ToString) <> 0 Then

                            .SetText(intRow, 11, Val(stRec("本年使用日数").ToString) & "日")
                            .SetTag(intRow, 11 + intCol, Val(stRec("本年使用日数").ToString))
                        End If

                        If Val(stRec("本年使用時間").ToString) <> 0 Then

                            .SetText(intRow, 12, Val(stRec("本年使用時間").ToString) & "H")
                            .SetTag(intRow, 12 + intCol, Val(stRec("本年使用時間").ToString))
                        End If
                    End If

                Else '初期以外は利用状況へ

                    '40日を超えた場合
                    If intCol >= CN_MAX利用状況数 Then
                        Select Case CType(stRec("有給種別CD"), EN_有給種別CD)
                            Case EN_有給種別CD.e1日
                                decSum日数 += 1
                            Case EN_有給種別CD.e半日
                                decSum日数 += 0.5
                            Case EN_有給種別CD.e1H
                                intSum時間 += 1
                            Case EN_有給種別CD.e2H
                                intSum時間 += 2
                            Case EN_有給種別CD.e3H
                                intSum時間 += 3
                            Case EN_有給種別CD.e4H
                                intSum時間 += 4
                            Case EN_有給種別CD.e5H
                                intSum時間 += 5
                            Case EN_有給種別CD.e6H
                                intSum時間 += 6
                            Case EN_有給種別CD.e7H
                                intSum時間 += 7
                        End Select

                    Else
                        Select Case CType(stRec("有給種別CD"), EN_有給種別CD)
                            Case EN_有給種別CD.e1日
                                ' Each slot shows the date as M/d, then a new line, then the leave
                                ' type, for example "4/5" over "半日".
                                strDate &= vbNewLine & "1日"
                            Case EN_有給種別CD.e半日
                                strDate &= vbNewLine & "半日"
                            Case EN_有給種別CD.e1H
                                strDate &= vbNewLine & "1H"
                            Case EN_有給種別CD.e2H
                                strDate &= vbNewLine & "2H"
                            Case EN_有給種別CD.e3H
                                strDate &= vbNewLine & "3H"
                            Case EN_有給種別CD.e4H
                                strDate &= vbNewLine & "4H"
                            Case EN_有給種別CD.e5H
                                strDate &= vbNewLine & "5H"
                            Case EN_有給種別CD.e6H
                                strDate &= vbNewLine & "6H"
                            Case EN_有給種別CD.e7H
                                strDate &= vbNewLine & "7H"
                        End Select
                        ' The tag keeps the leave type code, which Calc_合計 reads to count days and
                        ' hours.
                        .SetText(intRow, 13 + intCol, strDate)
                        .SetTag(intRow, 13 + intCol, stRec("有給種別CD"))

                        intCol += 1
                    End If

                End If

            Next

            ds.Dispose()
            ds = Nothing

            '41日目以降があった場合
            .SetText(intRow, 53, decSum日数)
            .SetTag(intRow, 53, intSum時間)

        End With


    End Function

    ''' <summary>
    ''' Computes the totals for each grid row from the cells and tags written by Set_付与情報 and
    ''' Set_使用状況表示, then writes them to columns 54–57.
    ''' </summary>
    Private Sub Calc_合計()

        Dim cns会社 As New cls_YKU会社

        With cns会社
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .Read(0)


        End With

        With spd_Info.ActiveSheet

            For intRow As Integer = 0 To .RowCount - 1
                ' The employee number is read back from column 2, where Set_Data wrote it.
                Dim int社員no As Integer = .GetValue(intRow, 2)

                Dim decTotal As Decimal = 0
                Dim decTotal残時間 As Decimal = 0
                Dim decTotal消化_日 As Decimal = 0
                Dim decTotal消化_時間 As Decimal = 0
                Dim decTotal償却 As Decimal = 0


                '繰越日数
                decTotal += Val(.GetValue(intRow, 9) & "")
                decTotal残時間 += Val(.GetValue(intRow, 10) & "")
                '本年付与
                decTotal += Val(.GetValue(intRow, 8) & "")

                '本年消化
                decTotal -= Val(.GetValue(intRow, 11) & "")
                decTotal消化_日 += Val(.GetValue(intRow, 11) & "")
                decTotal消化_時間 += Val(.GetValue(intRow, 12) & "")

                decTotal償却 = Val(.GetText(intRow, 53) & "")

                '利用状況
                Dim intInnerCol As Integer = 13
                Dim int時間数 As Integer = CInt(Val(.GetTag(intRow, 53) & ""))

                ' Scans the 40 usage slots, columns 13 to 52. Day entries lower the remaining days
                ' and add to days used. Hour entries only add to hours used.
                Do Until intInnerCol >= 53
                    Select Case CInt(Val(.GetTag(intRow, intInnerCol) & ""))

                        '初期DATA
                        Case EN_有給種別CD.e初期DATA
                            ' This branch expects a tag made of three parts joined by ":", with
                            ' days in the second part and hours in the third.
                            Dim str初期値区分() As String = (.GetTag(intRow, intInnerCol) & "").ToString.Split(":")
                            decTotal -= Val(str初期値区分(1))
                            decTotal消化_日 += Val(str初期値区分(1))
                            decTotal消化_時間 += Val(str初期値区分(2))

                        ' Continuing the example: slots 1日, 半日 and 2H leave 13 − 1.5 = 11.5 days,
                        ' with 2 + 1.5 = 3.5 days used and 2 hours used.
                        Case EN_有給種別CD.e1日
                            decTotal -= 1
                            decTotal消化_日 += 1
                        Case EN_有給種別CD.e半日
                            decTotal -= 0.5
                            decTotal消化_日 += 0.5
                        Case EN_有給種別CD.e1H
                            decTotal消化_時間 += 1
                        Case EN_有給種別CD.e2H
                            decTotal消化_時間 += 2
                        Case EN_有給種別CD.e3H
                            decTotal消化_時間 += 3
                        Case EN_有給種別CD.e4H
                            decTotal消化_時間 += 4
                        Case EN_有給種別CD.e5H
                            decTotal消化_時間 += 5
                        Case EN_有給種別CD.e6H
                            decTotal消化_時間 += 6
                        Case EN_有給種別CD.e7H
                            decTotal消化_時間 += 7
                    End Select
                    intInnerCol += 1
                Loop


                ' The overflow days from column 53's text count like slot days. The hours from its
                ' tag are added after the loop.
                decTotal -= decTotal償却
                decTotal消化_日 += decTotal償却

                decTotal消化_時間 += int時間数

                ' The remaining days, the carried-over hours and the total hours used are passed
                ' to m_cls有給.Calc_時間計算マイナス before being written to the grid.
                m_cls有給.Calc_時間計算マイナス(int社員no, decTotal, decTotal残時間, CInt(decTotal消化_時間))

                '上記で算出した値を　一覧にセット
                .SetValue(intRow, 54, decTotal消化_日)
                .SetValue(intRow, 55, decTotal消化_時間)
                .SetValue(intRow, 56, decTotal)
                .SetValue(intRow, 57, decTotal残時間)

            Next

        End With


    End Sub

End Class
