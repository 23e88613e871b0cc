''' <summary>
''' メインメニュー: the menu's local state, the start helpers (Chk_Ver管理, DEBUG_Getシステム日付) and the
''' handlers of its buttons, list filters and licence label.
''' </summary>
Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String           'Holiday.mdb への接続文字列
        Dim strMDBPath As String                    'データフォルダ（pellalin\有給）
        Dim strLDB_Path As String                   'Holiday.ldb
        Dim int会社CD As Integer                    '選択中の会社CD
        Dim int会社数 As Integer                    '登録会社数
        Dim dteシステム日付 As Date                 '一覧の基準日（デバッグ日付があればその日）
        Dim int起動MODE As cls_YKU会社.EN_起動MODE
        Dim dte有効期限 As Date                     'ライセンスの有効期限
        Dim intライセンス数 As Integer              '保有会社数
        Dim blnDemoVersion As Boolean               'ライセンスなし（お試し版の期限判定を行う）
        Dim blnお試し版 As Boolean
        Dim blnライセンス不足 As Boolean
        Dim blnDeveloper As Boolean                 '引数 DEVELOPERyyyyMMdd
        Dim blnINSTALL As Boolean                   '引数 INSTALL
        Dim blnMYINIT As Boolean                    'Holiday.mdb を新規作成した
        Dim blnFirst As Boolean                     '最初の表示（Shown）の前
        Dim bln一覧更新停止 As Boolean              '抽出条件の変更で一覧を読み直さない
        Dim bln初期会社登録 As Boolean              '会社がない時の会社登録
        Dim strMN緊急用 As String                   '緊急用パスワード
        Dim strMD5 As String                        'ライセンス申請用のキー
        Dim strVer As String                        'バージョン
    End Structure

#Region "起動時"
    ''' <summary>バージョン管理: the running version is kept in the INI file ([MENU] VER).</summary>
    Private Sub Chk_Ver管理()
        Dim strVer As String = (m_Local.strVer & "").Trim
        If m_clsLOG.LogFileRead("MENU", "VER", "", CN_INI_FILE) <> strVer Then
            m_clsLOG.LogFileWrite("MENU", "VER", strVer, CN_INI_FILE)
        End If
    End Sub

    ''' <summary>The debug date kept in S_98_SYSTEMDATA (eDEBUG日付, yyyyMMdd), else now.</summary>
    Private Function DEBUG_Getシステム日付() As Date
        DEBUG_Getシステム日付 = Now
        Dim cls As New cls_YKU
        cls.ConectionString = m_Local.strConnectionString
        Dim str日付 As String = Format(Val(cls.Get_SYSDATA(cls_YKU.EN_SYSDATA.eDEBUG日付)), "0000/00/00")
        If IsDate(str日付) Then
            DEBUG_Getシステム日付 = CDate(str日付)
        End If
    End Function
#End Region

#Region "一覧"
    Private Sub btn_更新_Click(sender As Object, e As EventArgs) Handles btn_更新.Click
        Call Save_SrhData()
        Call Set_Data()
    End Sub

    ''' <summary>While Load runs, the filters it sets (Set_部署, Load_SrhData) neither save nor reload: Load reads the list at its end.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        m_Local.bln一覧更新停止 = True
        MyBase.OnLoad(e)
        m_Local.bln一覧更新停止 = False
    End Sub

    ''' <summary>部署・在職者/退職者・表示順を変えたら一覧を読み直す</summary>
    Private Sub 抽出条件_Changed(sender As Object, e As EventArgs) Handles cmb_部署.SelectedIndexChanged,
            rdo_絞込条件1.CheckedChanged, rdo_絞込条件2.CheckedChanged,
            rdo_表示順1.CheckedChanged, rdo_表示順2.CheckedChanged, rdo_表示順3.CheckedChanged,
            rdo_表示順4.CheckedChanged, rdo_表示順5.CheckedChanged
        ' Not while the form is made, loaded or switched to another company.
        If m_Local.bln一覧更新停止 OrElse Me.Visible = False Then Exit Sub
        If TypeOf sender Is RadioButton AndAlso CType(sender, RadioButton).Checked = False Then Exit Sub
        Call btn_更新_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 自動付与: an employee whose 次回付与日 has come by the system date, and who has not left before it,
    ''' gets that grant through cls_有給管理.Create_付与DATA, which moves 最新付与日 and 次回付与日 on.
    ''' </summary>
    Private Sub Set_自動付与()
        Dim int基準日 As Integer = CInt(m_Local.dteシステム日付.ToString("yyyyMMdd"))
        Dim strSQL As String = "SELECT 社員No,氏名,次回付与日,退職日付 FROM M_09_社員" &
            " WHERE 会社CD=? AND 有効FLG=0 AND 削除済FLG=0 AND 次回付与日>0 AND 次回付与日<=?"
        For Each dr As DataRow In m_clsICF.GetQueryDataSet(strSQL, "t_Tmp", m_Local.int会社CD, int基準日).Tables(0).Rows
            Dim int付与日 As Integer = CInt(dr("次回付与日"))
            Dim int退職日 As Integer = CInt(dr("退職日付"))
            Do While int付与日 <= int基準日 AndAlso (int退職日 = 0 OrElse int付与日 <= int退職日)
                Dim cls As New cls_有給管理
                With cls
                    .ConnectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD
                    .社員No = CInt(dr("社員No"))
                    .氏名 = dr("氏名").ToString
                    .最終付与日 = int付与日
                    .システム日付 = CDate(Format(int付与日, "0000/00/00"))
                    If .Create_付与DATA() = False Then Exit Do
                End With
                ' The next grant after this one, as Create_付与DATA has written it.
                Dim int次回 As Integer = CInt(m_clsICF.GetQueryDataSet("SELECT 次回付与日 FROM M_09_社員 WHERE 会社CD=? AND 社員No=?",
                                                 "t_Tmp", m_Local.int会社CD, dr("社員No")).Tables(0).Rows(0)("次回付与日"))
                If int次回 <= int付与日 Then Exit Do
                int付与日 = int次回
            Loop
        Next
    End Sub

    ''' <summary>氏名検索は Enter で</summary>
    Private Sub txt_KEY_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_KEY.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Call btn_更新_Click(sender, e)
        End If
    End Sub

    Private Sub btn_終了_Click(sender As Object, e As EventArgs) Handles btn_終了.Click
        Me.Close()
    End Sub
#End Region

#Region "会社"
    ''' <summary>
    ''' 会社登録: with no company (first start) a new one; else the selected company, or a new one
    ''' when the user says so and the licence allows it.
    ''' </summary>
    Private Sub btn_会社登録_Click(sender As Object, e As EventArgs) Handles btn_会社登録.Click
        Dim int会社CD As Integer = m_Local.int会社CD
        ' A further company only while the licence holds more companies than are registered.
        If m_Local.bln初期会社登録 = False AndAlso int会社CD > 0 AndAlso m_Local.int会社数 < m_Local.intライセンス数 Then
            Select Case MsgBox("「" & lbl_会社名.Text & "」の登録内容を修正しますか？" & vbNewLine &
                               "「いいえ」で新しい会社を登録します。", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "会社登録")
                Case MsgBoxResult.No
                    int会社CD = 0
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If
        Call Show_会社登録(int会社CD)
    End Sub

    ''' <summary>その他: the company row's other settings (password, automatic backup) are on the company form.</summary>
    Private Sub btn_その他_Click(sender As Object, e As EventArgs) Handles btn_その他.Click
        Call Show_会社登録(m_Local.int会社CD)
    End Sub

    Private Sub Show_会社登録(int会社CD As Integer)
        Dim frm As New frmYKU0001_会社登録
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = int会社CD
            Dim bln初期 As Boolean = m_Local.bln初期会社登録
            m_Local.bln初期会社登録 = False
            ' At the first start Set_会社 counts the companies and selects one itself.
            If .ShowDialog() = Windows.Forms.DialogResult.OK AndAlso bln初期 = False Then
                m_Local.int会社数 = Get_会社数()
                If int会社CD = 0 Then
                    btn_会社選択.Enabled = (m_Local.int会社数 > 1)
                ElseIf int会社CD = m_Local.int会社CD Then
                    Call Change_会社(int会社CD, .会社名)
                End If
            End If
        End With
        frm.Dispose()
    End Sub

    Private Sub btn_会社選択_Click(sender As Object, e As EventArgs) Handles btn_会社選択.Click
        Dim frm As New frmYKU0004_会社選択
        With frm
            .ConnectionString = m_Local.strConnectionString
            .起動FLG = False
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                Call Change_会社(.選択会社CD, .選択会社名)
            End If
        End With
        frm.Dispose()
    End Sub

    ''' <summary>Switches the menu to the company: its name, departments and list.</summary>
    Private Sub Change_会社(int会社CD As Integer, str会社名 As String)
        m_Local.int会社CD = int会社CD
        lbl_会社名.Text = str会社名
        m_clsLOG.会社CD = int会社CD
        m_cls有給.会社CD = int会社CD
        m_Local.bln一覧更新停止 = True
        Call Set_部署()
        m_Local.bln一覧更新停止 = False
        Call btn_更新_Click(btn_更新, EventArgs.Empty)
    End Sub
#End Region

#Region "設定"
    Private Sub btn_有給管理設定_Click(sender As Object, e As EventArgs) Handles btn_有給管理設定.Click
        Dim frm As New frmYKU0911_有給管理設定
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .AppName = CN_APPNAME
            .起動MODE = m_Local.int起動MODE
            .ShowDialog()
        End With
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' 導入時設定: what is set when the program is first put to use is each employee's opening
    ''' balance (the 初期時 fields of 従業員入力, written by cls_有給管理.Create_初期DATA).
    ''' </summary>
    Private Sub btn_導入時設定_Click(sender As Object, e As EventArgs) Handles btn_導入時設定.Click
        MsgBox("導入時の有給残日数（前回付与日数・繰越日数・使用日数など）は" & vbNewLine &
               "「従業員入力」の各社員の「初期時」欄で設定してください。", MsgBoxStyle.Information, "導入時設定")
    End Sub

    ''' <summary>有給一括入力: the same leave for several employees; the list is read again after it.</summary>
    Private Sub btn_有給入力_Click(sender As Object, e As EventArgs) Handles btn_有給入力.Click
        Dim frm As New frmYKU0016_有給一括入力
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .システム日付 = m_Local.dteシステム日付
            .起動MODE = m_Local.int起動MODE
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                Call Set_Data()
            End If
        End With
        frm.Dispose()
    End Sub

    Private Sub btn_bkup_Click(sender As Object, e As EventArgs) Handles btn_bkup.Click
        Dim lstFolder As New List(Of String)
        Dim cls会社 As New cls_YKU会社
        With cls会社
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            If .Read(0) Then
                For Each strFolder As String In {.BKUP_Folder1, .BKUP_Folder2, .BKUP_Folder3}
                    If strFolder <> "" Then lstFolder.Add(strFolder)
                Next
            End If
        End With
        If lstFolder.Count = 0 Then
            Using dlg As New FolderBrowserDialog
                dlg.Description = "バックアップするフォルダを選択してください"
                If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                lstFolder.Add(dlg.SelectedPath)
            End Using
        End If
        Dim blnOK As Boolean = True
        For Each strFolder As String In lstFolder
            If Run_BackUP(strFolder, False) = False Then blnOK = False
        Next
        If blnOK Then
            MsgBox("バックアップしました。" & vbNewLine & String.Join(vbNewLine, lstFolder), MsgBoxStyle.Information, "バックアップ")
        End If
    End Sub
#End Region

#Region "デバッグ用コンソール"
    ''' <summary>Moves the system date, keeps it as the debug date and reloads the list.</summary>
    Private Sub btn_日付_Click(sender As Object, e As EventArgs) Handles btn_年送る.Click, btn_月送る.Click,
            btn_日送る.Click, btn_日戻す.Click, btn_月戻す.Click, btn_年戻す.Click
        With m_Local
            Select Case sender.Name
                Case btn_年送る.Name
                    .dteシステム日付 = .dteシステム日付.AddYears(1)
                Case btn_月送る.Name
                    .dteシステム日付 = .dteシステム日付.AddMonths(1)
                Case btn_日送る.Name
                    .dteシステム日付 = .dteシステム日付.AddDays(1)
                Case btn_日戻す.Name
                    .dteシステム日付 = .dteシステム日付.AddDays(-1)
                Case btn_月戻す.Name
                    .dteシステム日付 = .dteシステム日付.AddMonths(-1)
                Case btn_年戻す.Name
                    .dteシステム日付 = .dteシステム日付.AddYears(-1)
            End Select
            Dim cls As New cls_YKU
            cls.ConectionString = .strConnectionString
            cls.Save_SYSDATA(cls_YKU.EN_SYSDATA.eDEBUG日付, .dteシステム日付.ToString("yyyyMMdd"))
            lbl_日付.Text = .dteシステム日付.ToString("yyyy年MM月dd日(dddd)")
        End With
        Call Set_Data()
    End Sub
#End Region

#Region "ヘルプ・ライセンス"
    ''' <summary>The help and the advertisement are pages of the maker's web site, not to be had here.</summary>
    Private Sub btn_ヘルプ_Click(sender As Object, e As EventArgs) Handles btn_ヘルプ.Click, pic_画像.Click
        MsgBox("このページ（" & If(sender Is pic_画像, "広告", "ヘルプ") & "）はインターネット上にあるため、ここでは開けません。",
               MsgBoxStyle.Information, "確認")
    End Sub

    Private Sub btn_ライセンス登録_Click(sender As Object, e As EventArgs) Handles btn_ライセンス登録.Click
        Dim obj As New frmYKU0008_SerialKey
        With obj
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .MODE = frmYKU0008_SerialKey.EN_MODE.e新規登録
            .登録会社数 = Get_会社数()
            .起動MODE = m_Local.int起動MODE
            .Ver = m_Local.strVer
            .Key = m_Local.strMD5
            .ShowDialog()
        End With
        obj.Dispose()
    End Sub

    ''' <summary>The licence label leads to registration while the program runs as お試し版.</summary>
    Private Sub lbl_Licence_Click(sender As Object, e As EventArgs) Handles lbl_Licence.Click
        If m_Local.blnDemoVersion Then
            Call btn_ライセンス登録_Click(sender, e)
        End If
    End Sub

    Private Sub btn_ライセンス確認_Click(sender As Object, e As EventArgs) Handles btn_ライセンス確認.Click
        With m_cls認証2014
            If .CheckLicence(False) Then
                MsgBox("ライセンス認証済です。" & vbNewLine &
                       "有効期限：" & .有効期限.ToString("yyyy/MM/dd") & vbNewLine &
                       "保有会社数：" & .ライセンス数, MsgBoxStyle.Information, "ライセンス確認")
            Else
                MsgBox("ライセンスは登録されていません。「お試し版」で起動しています。", MsgBoxStyle.Information, "ライセンス確認")
            End If
        End With
    End Sub
#End Region

End Class
