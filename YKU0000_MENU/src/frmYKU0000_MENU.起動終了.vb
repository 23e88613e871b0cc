Partial Public Class frmYKU0000_MENU
    Inherits System.Windows.Forms.Form

    Private Const CN_INI_FILE As String = "環境設定.ini"
    ''' <summary>
    ''' %PATH% is a placeholder. The Load handler replaces it with the full database path to build
    ''' m_Local.strConnectionString.
    ''' </summary>
    Private Const CN_CONNECTION As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%PATH%;Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
    Private Const CN_MDB As String = "Holiday.mdb"

    ''' <summary>
    ''' The helper objects are created empty. The Load handler gives them a connection string before
    ''' any query runs, so none of them may be used earlier.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsLOG As New cls_Log
    Private m_cls認証2014 As New cls_認証2014
    Private clsCMP As New cls_YKU会社
    Private m_cls有給 As New cls_有給管理

    ''' <summary>
    ''' The constructor only writes a startup log. It first sets blnFirst, so the Shown handler's
    ''' one-time startup logic is armed.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_Local.blnFirst = True
        ' Strings.Left with 3 characters keeps the root of the system drive, for example "C:\",
        ' and the data folder is built under it.
        Dim strC_Drive As String = Strings.Left(System.Environment.SystemDirectory, 3)
        Dim strFold As String = strC_Drive + "pellalin\有給"
        ' If the folder check fails, the log path is never set, and the constructor returns
        ' without writing the startup entry.
        If m_clsICF.IsFileFolder(strFold, True) = False Then
            Return
        End If
        m_clsLOG.FilePath = strFold
        m_clsLOG.LogFileWrite("frmYKU0000_MENU", "New", Now.ToString("yyyyMMdd HHmmss"), "起動ログ.log")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub frmYKU0000_MENU_FormClosing(sender As Object, e As Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Backups are skipped when the program was started with the INSTALL argument, because that
        ' run closes straight after the welcome dialog.
        If m_Local.blnINSTALL = False Then
            pnl_Bkup.Visible = True
            ' Refresh paints the backup panel before the file copies block the UI thread. Without
            ' it, the panel would not appear until the copying had finished.
            Me.Refresh()

            Dim cls_YKU会社 As New cls_YKU会社
            With cls_YKU会社
                .ConnectionString = m_Local.strConnectionString
                ' The backup settings always come from company code 1, whichever company is open.
                ' If that record cannot be read, no backup is made.
                .会社CD = 1
                If .Read(0) Then
                    If .自動BKUP = True Then
                        Call Run_BackUP(.BKUP_Folder1, True)
                        ' Folder 1 is always tried when automatic backup is on. Folders 2 and 3
                        ' are tried only when they are set, and each folder is handled
                        ' independently.
                        If .BKUP_Folder2 <> "" Then
                            Call Run_BackUP(.BKUP_Folder2, True)
                        End If
                        If .BKUP_Folder3 <> "" Then
                            Call Run_BackUP(.BKUP_Folder3, True)
                        End If
                    End If
                End If

            End With
            cls_YKU会社 = Nothing
        End If
    End Sub

    Private Function Run_BackUP(ByVal strTo As String,
                                ByVal blnDELETE As Boolean) As Boolean
        Run_BackUP = False
        Dim strFrom As String = m_Local.strMDBPath & "\" & CN_MDB
        ' A missing target folder stops this one backup with a message. The caller still goes on
        ' to the other folders.
        If m_clsICF.IsFileFolder(strTo, False) = False Then
            MsgBox("バックアップするフォルダが存在しません。" & vbNewLine &
                   "バックアップ設定を見直してください", vbInformation, "確認")
            Run_BackUP = False
            Exit Function
        End If
        Dim strHolidayMDB As String = String.Empty
        ' Existing backups are listed before the new copy is made. The cleanup below therefore
        ' only ever sees older files, never the copy just written.
        Dim ary As String() =
        System.IO.Directory.GetFiles(strTo, "Holiday*.mdb")
        For Each f As String In ary
            strHolidayMDB = strHolidayMDB + f + vbNewLine
        Next

        Try
            ' The copy is named with a timestamp down to the second, and overwrite is on. Two
            ' backups within the same second to the same folder replace each other.
            System.IO.File.Copy(strFrom, strTo & "\Holiday_" & Now.ToString("yyyy_MM_dd_HHmmss") & ".mdb", True)
            Run_BackUP = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー - 有給管理君", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        If Run_BackUP = True Then
            If blnDELETE = True Then
                '１０月３０日の３．２Ｇで３．３ｇに反映漏れていたスクリプト
                Dim ary2 As String() = strHolidayMDB.Split(vbNewLine)
                For a As Integer = 0 To ary2.Length - 1
                    Try
                        Dim strTMP As String = System.IO.Path.GetFileName(ary2(a).Trim)
                        ' A file named salary.mdb is never deleted, whatever its case, because the
                        ' name is lowercased before the comparison.
                        If m_clsICF.IsFileExists("", ary2(a).Trim) = True AndAlso
                            StrConv(strTMP, VbStrConv.Lowercase) <> "salary.mdb" Then
                            ' Only names of 20 characters or more are deleted. A timestamped name
                            ' such as Holiday_yyyy_MM_dd_HHmmss.mdb has 29 characters, while the
                            ' live Holiday.mdb has 11, so the working database survives the
                            ' cleanup.
                            If strTMP.Length >= 20 Then
                                Kill(ary2(a).Trim)
                            End If
                        End If
                    Catch ex As Exception
                        ' A failed delete is reported, and the loop moves on to the next old
                        ' backup.
                        MsgBox(ex.Message)
                    End Try
                Next

            End If
            Run_BackUP = True
            Exit Function
        Else
            Run_BackUP = False
            Exit Function
        End If

    End Function

    Private Sub frmYKU0000_MENU_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Mono raises Shown again whenever the form is made visible (below): the start runs once.
        If m_Local.blnFirst = False Then Exit Sub
        m_Local.blnFirst = False
        m_clsLOG.LogFileWrite("frmYKU0000_MENU", "frmYKU0000_MENU_Shown(1)", Now.ToString("yyyyMMdd HHmmss"), "起動ログ.log")
        ' The form stays hidden while the licence and trial dialogs run. It becomes visible again
        ' only at the end of this handler, unless the program ends earlier.
        Me.Visible = False
        If m_Local.blnDemoVersion = False Then
            ' In the near-expiry mode, the renewal dialog is shown first, and then the form is
            ' labelled as licensed whatever the dialog returned.
            If m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限間近版 Then
                Dim dlg As New Dlg_期限切れ間近

                With dlg
                    .アプリ種別 = Dlg_期限切れ間近.EN_AppNo.e有給管理君
                    .有効期限 = m_Local.dte有効期限.ToString("yyyy/MM/dd")
                    .ConnectionString = m_Local.strConnectionString
                    .登録会社数 = Get_会社数()
                    .起動MODE = Dlg_期限切れ間近.EN_起動MODE.e更新ライセンス
                    .ShowDialog()
                    .Activate()
                End With

                lbl_Licence.Text = "ライセンス認証済です。このプログラムは著作権に関する法律で保護されています" & vbNewLine &
                                    "無断で複製・配布すると著作権の侵害となりますのでご注意ください"
                lbl_体験版注意.Visible = False
                btn_ライセンス登録.Visible = False
                btn_ライセンス確認.Visible = True
                dlg.Dispose()
                dlg = Nothing

            ElseIf m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版 Then

                ' When Set_会社 has forced expired mode because there are more companies than
                ' licences, the serial-key dialog is skipped.
                If m_Local.blnライセンス不足 = False Then
                    Dim obj As New frmYKU0008_SerialKey
                    With obj
                        .ConectionString = m_Local.strConnectionString
                        .会社CD = m_Local.int会社CD
                        .MODE = frmYKU0008_SerialKey.EN_MODE.e製品期限切れ
                        .登録会社数 = Get_会社数()
                        .起動MODE = m_Local.int起動MODE
                        .Ver = m_Local.strVer
                        .Key = m_Local.strMD5
                        .ShowDialog()
                        .Activate()
                        ' The dialog can change the startup mode, so the mode is copied back
                        ' before it is tested.
                        m_Local.int起動MODE = .起動MODE
                        ' If the user continues and the mode is still expired, the program runs
                        ' with an expired title. This title uses the short Major.MinorRevision
                        ' format, not the one built in Init_Form.
                        If .続行 = True AndAlso
                            m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版 Then
                            Me.Text = "有給管理君　メインメニュー"
                            Me.Text = Me.Text + "【ライセンス期限切れ】"
                            Me.Text = Me.Text + String.Format(" Version {0}.{1:00}",
                                                              My.Application.Info.Version.Major,
                                                              My.Application.Info.Version.MinorRevision)
                            obj.Dispose()
                            obj = Nothing
                        Else
                            lbl_Licence.Text = "ライセンス認証済です。このプログラムは著作権に関する法律で保護されています" & vbNewLine &
                                        "無断で複製・配布すると著作権の侵害となりますのでご注意ください"
                            lbl_体験版注意.Visible = False
                            btn_ライセンス登録.Visible = False
                            btn_ライセンス確認.Visible = True
                            ' A successful registration ends the program, so the next start reads
                            ' the new licence state.
                            Dim strMSG As String = "ライセンス認証を行いましたので" & vbNewLine
                            strMSG = strMSG + "「有給管理君」を一度終了します。再度、起動して下さい。"
                            MsgBox(strMSG, vbInformation, "シリアルキー認証処理")
                            obj.Dispose()
                            obj = Nothing
                            End
                        End If
                    End With
                End If
            End If
            lbl_Licence.Cursor = Cursors.Default

        Else
            ' Company code 0 is reserved for the trial record, which holds the trial start date.
            ' Get_会社数 excludes code 0 for this reason.
            Dim strSQL As String = "Select 登録日,更新日 FROM M_01_会社 WHERE 会社CD=0"

            Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            Dim blnDEMO As Boolean = True
            If ds.Tables(0).Rows.Count > 0 Then
                Dim int登録日 As Integer = m_clsICF.ValEx(ds.Tables(0).Rows(0)("登録日").ToString)
                ' When the registration date is 0, the update date is used in its place and copied
                ' into 登録日, so later starts read a real value.
                If int登録日 = 0 Then
                    int登録日 = m_clsICF.ValEx(ds.Tables(0).Rows(0)("更新日").ToString)
                    strSQL = "UPDATE M_01_会社 Set 登録日=更新日 WHERE 会社CD=0;"
                    m_clsICF.ExecQuery(strSQL)
                End If
                ' If the stored value is not a valid yyyyMMdd date, blnDEMO stays True, and the
                ' trial notice is shown instead of the expiry dialog.
                If IsDate(Format(int登録日, "0000/00/00")) Then
                    Dim dtm登録日 As Date = Format(int登録日, "0000/00/00")
                    Dim dtm現在 As Date = Now
                    ' The trial counts as expired only after more than 30 days. For example, 31
                    ' days after registration gives a difference of 31, which is greater than 30.
                    If DateDiff(DateInterval.Day, dtm登録日, dtm現在) > 30 Then
                        blnDEMO = False
                    End If
                End If
            Else
                ' With no trial record, the trial-start dialog decides. OK inserts the code-0 row
                ' with today's date as its registration date.
                Dim dlg As New Dlg_体験版START
                With dlg
                    .ConectionString = m_Local.strConnectionString
                    .ソフト種別 = Dlg_体験版START.EN_AppNo.e有給管理君
                    If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                        strSQL = "INSERT INTO M_01_会社 (会社Cd,登録日) VALUES (0,"
                        strSQL = strSQL + Now.ToString("yyyyMMdd")
                        strSQL = strSQL + " );"
                        m_clsICF.ExecQuery(strSQL)
                    Else
                        ' Without the trial started the program does not run.
                        End
                    End If
                End With
                dlg.Dispose()
                dlg = Nothing


            End If
            If blnDEMO = True Then
                Dim strMSG As String = "ライセンスは「お試し版」に設定されています。" & vbNewLine
                strMSG = strMSG + "「お試し版」は３０日間無料でお使いいただけます。" & vbNewLine
                strMSG = strMSG + " ３０日を超えてお使いいただく場合は、ライセンスコードをご購入ください。"
                MsgBox(strMSG, vbInformation, "お試し版について")
            Else
                ' Once the trial has expired, the program always ends here. Continue ends the
                ' trial; otherwise the licence registration screen opens first, and then the
                ' program ends so it can restart with the new state.
                Dim obj As New frmYKU0008_SerialKey
                With obj
                    .ConectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD
                    .MODE = frmYKU0008_SerialKey.EN_MODE.e体験版期限切れ
                    .Ver = m_Local.strVer
                    .Key = m_Local.strMD5
                    .ShowDialog()
                    If .続行 = True Then
                        MsgBox("「お試し版」を終了します。", vbInformation, "お試し版について")
                        .Activate()
                        .Dispose()
                        obj = Nothing
                        Me.Close()
                        End
                    Else
                        .Activate()
                        .Dispose()
                        obj = Nothing
                        btn_ライセンス登録.PerformClick()
                        MsgBox("「お試し版」を一度終了します。再度、起動して下さい。", vbInformation, "お試し版について")
                        Me.Close()
                        End
                    End If
                End With
            End If
            ' Every path that reaches this point leaves the form in trial or unlicensed state, so
            ' only the registration button stays visible.
            btn_ライセンス登録.Visible = True
            btn_ライセンス削除.Visible = False
            btn_ライセンス確認.Visible = False
            lbl_Licence.Cursor = Cursors.Hand
        End If
        Call Chk_Ver管理()
        Me.Visible = True
        m_clsLOG.LogFileWrite("frmSLY0000_MENU", "frmSLY0000_MENU_Shown(2)", Now.ToString("yyyyMMdd HHmmss"), "起動ログ.log")
    End Sub

    Private Sub frmYKU0000_MENU_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first argument selects a mode. INSTALL shows the welcome dialog and ends the
        ' program. A developer key is accepted only when it equals DEVELOPER followed by today's
        ' yyyyMMdd, compared in upper case.
        If My.Application.CommandLineArgs.Count >= 1 Then
            If My.Application.CommandLineArgs(0) = "INSTALL" Then
                m_Local.blnINSTALL = True
                Dim obj As New frmYKU9003_ようこそ
                obj.MODE = frmYKU9003_ようこそ.EN_MODE.e新規または更新
                obj.ShowDialog()
                Try
                    Me.Close()
                    End
                Catch ex As Exception

                End Try
            ElseIf StrConv(My.Application.CommandLineArgs(0), VbStrConv.Uppercase) = "DEVELOPER" & Now.ToString("yyyyMMdd") Then
                m_Local.blnDeveloper = True
            End If

        End If

        '環境設定ファイルの確認を行う
        If Chk_IniFile() = True Then
            Dim strMDB As String = m_Local.strMDBPath + "\" & CN_MDB
            ' The lock-file path is the database path with its last three characters, mdb,
            ' replaced by ldb.
            m_Local.strLDB_Path = strMDB.Substring(0, strMDB.Length - 3) & "ldb"
            m_Local.strConnectionString = CN_CONNECTION.Replace("%PATH%", strMDB)
        Else
            MsgBox("環境設定がキャンセルされました。プログラムを終了します。", vbInformation, "確認")
            End
        End If

        ' When Chk_ライセンス returns False, the startup mode it set decides the state. Expired mode
        ' keeps the non-trial flags; any other result means trial use with a single licence.
        If Chk_ライセンス() = True Then
            Me.Text = Me.Text + "【ライセンス登録済】"
            m_Local.blnお試し版 = False
            lbl_Licence.Text = "ライセンス認証済です。このプログラムは著作権に関する法律で保護されています" & vbNewLine &
                                    "無断で複製・配布すると著作権の侵害となりますのでご注意ください"
            lbl_体験版注意.Visible = False
            btn_ライセンス登録.Visible = False
            btn_ライセンス確認.Visible = True
        Else
            If m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版 Then
                Me.Text = Me.Text + "【ライセンス期限切れ】"
                m_Local.blnお試し版 = False
                m_Local.blnDemoVersion = False
            Else
                Me.Text = Me.Text + "【お試し版】"
                m_Local.blnお試し版 = True
                m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.eDEMO
                m_Local.intライセンス数 = 1
            End If
        End If

        ' UBound of the process array is the count minus one. A value above 0 means at least one
        ' other process with this name is running, so this instance closes.
        Dim intFx As Integer = UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName))

        '複数起動の場合は、それを消す
        If intFx > 0 Then
            Me.Activate()
            MessageBox.Show("有給管理君給与メニューは既に起動されています", "確認 - 有給管理君", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            End
        End If
        With m_clsICF
            .ConectionString = m_Local.strConnectionString
        End With
        With m_clsLOG
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
        End With
        With m_cls有給
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
        End With

        ' These steps must run in this order. Init_Form uses the connection string, Set_会社 may
        ' change the company code, and Set_部署 reads departments for that code.
        Call Init_Form()                    'フォームの初期化
        Call Set_会社(True)                 '会社の設定
        Call Set_部署()                     '部署名の設定
        ' The company code is passed again because Set_会社 may have changed it after the first
        ' assignment.
        With m_clsLOG
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
        End With

        With m_cls有給
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
        End With
        pnl_Bkup.Visible = False

        Dim objYKU会社 As New cls_YKU会社

        With objYKU会社
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            If .Read(0) Then
                ' A login dialog appears only when password control is on and a password is
                ' stored. Any result other than OK ends the program.
                If .Pass管理 = True AndAlso .PassWord.Length > 0 Then
                    Dim obj As New frmYKU0005_Login
                    obj.DEMO = m_Local.blnDemoVersion
                    obj.PASS = .PassWord
                    obj.緊急PASS = m_Local.strMN緊急用
                    obj.ConectionString = m_Local.strConnectionString
                    obj.会社CD = m_Local.int会社CD
                    If obj.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                        MsgBox("ログインできませんでした。終了します。", MsgBoxStyle.Information, "ログインエラー")
                        End
                    End If
                End If
            End If
        End With
        ' The saved sort order is restored before the first refresh, so the initial list is built
        ' in that order.
        Load_SrhData()
        Me.Show()
        btn_更新.PerformClick()
        If m_Local.blnDeveloper = True Then
            ' Developer mode lifts the licence count to 100 and shows column 58.
            m_Local.intライセンス数 = 100
            spd_Info.ActiveSheet.Columns(58).Visible = True
        End If
    End Sub

    Private Function Load_SrhData() As Boolean
        Dim cls As New cls_Log
        Load_SrhData = True
        Dim strFILE As String = CN_INI_FILE
        Dim int表示順 As Integer = 0

        With cls
            .FilePath = m_Local.strMDBPath
            ' The sort order is read from the settings file in the database folder. Any value
            ' outside 1–5, including 0 when nothing was saved, leaves the designer's default radio
            ' button.
            int表示順 = m_clsICF.ValEx(.LogFileRead("0000", "表示順", "", strFILE))
        End With
        With Me

            Select Case int表示順
                Case 1
                    .rdo_表示順1.Checked = True
                Case 2
                    .rdo_表示順2.Checked = True
                Case 3
                    .rdo_表示順3.Checked = True
                Case 4
                    .rdo_表示順4.Checked = True
                Case 5
                    .rdo_表示順5.Checked = True
            End Select

        End With

    End Function
    Private Function Save_SrhData() As Boolean
        Dim cls As New cls_Log
        Save_SrhData = True

        Dim strFILE As String = CN_INI_FILE
        With cls
            .FilePath = m_Local.strMDBPath
            Dim int表示順 As Integer = 0
            ' The first checked button wins. If none is checked, 0 is saved, and Load_SrhData then
            ' changes nothing.
            Select Case True
                Case rdo_表示順1.Checked
                    int表示順 = 1
                Case rdo_表示順2.Checked
                    int表示順 = 2
                Case rdo_表示順3.Checked
                    int表示順 = 3
                Case rdo_表示順4.Checked
                    int表示順 = 4
                Case rdo_表示順5.Checked
                    int表示順 = 5
            End Select
            .LogFileWrite("0000", "表示順", CStr(int表示順), strFILE)
        End With

    End Function

    Private Sub Set_会社(ByVal bln起動時 As Boolean)
        Dim int会社CD As Integer = 0
        Dim str会社名 As String = ""

        ' The count covers companies with a code above 0 that are not deleted. The code and name
        ' are filled only when exactly one company exists.
        m_Local.int会社数 = Get_会社数(int会社CD, str会社名)

        ' Too many companies for the licences switches the program to expired mode. For example, 3
        ' companies with 2 licences reports a shortfall of 1. Developer mode and an
        ' already-expired mode skip this check.
        If m_Local.blnDeveloper = False AndAlso
            m_Local.int起動MODE <> cls_YKU会社.EN_起動MODE.期限切版 AndAlso
            m_Local.intライセンス数 < m_Local.int会社数 Then
            MsgBox("登録会社数より保有会社数が少ない為" & vbNewLine &
                   "登録会社数を保有会社数まで削除してください" & vbNewLine &
                   "不足の保有会社数:" & m_Local.int会社数 - m_Local.intライセンス数 & vbNewLine &
                   "ライセンス切れ版で起動します", vbInformation, "確認")
            m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版
            m_Local.blnライセンス不足 = True
        End If

        Select Case m_Local.int会社数
            ' With no companies, the registration screen opens first and the count is read again.
            ' A count that is still 0 ends the program.
            Case 0
                lbl_会社名.Text = "未選択"
                MsgBox("最初に会社の登録を行って下さい", MsgBoxStyle.Information, "初期作業について")
                m_Local.bln初期会社登録 = True
                btn_会社登録.PerformClick()
                m_Local.int会社数 = Get_会社数(int会社CD, str会社名)
                Select Case m_Local.int会社数
                    Case 0
                        MsgBox("終了します", MsgBoxStyle.Information, "確認")
                        End
                    Case 1
                        lbl_会社名.Text = str会社名
                        m_Local.int会社CD = int会社CD
                        ' With a single company there is nothing to choose, so the selection
                        ' button is disabled.
                        btn_会社選択.Enabled = False
                    Case Else
                        Dim objYKU0004_会社選択 As New frmYKU0004_会社選択
                        With objYKU0004_会社選択
                            .ConnectionString = m_Local.strConnectionString
                            .起動FLG = True
                            If .ShowDialog <> Windows.Forms.DialogResult.OK Then
                                Me.Close()
                                End
                            Else
                                lbl_会社名.Text = .選択会社名
                                m_Local.int会社CD = .選択会社CD
                            End If
                        End With
                        objYKU0004_会社選択.Dispose()
                        objYKU0004_会社選択 = Nothing
                End Select
            Case 1
                lbl_会社名.Text = str会社名
                m_Local.int会社CD = int会社CD
                btn_会社選択.Enabled = False
            Case Else
                Dim objＹＫU0004_会社選択 As New frmYKU0004_会社選択
                With objＹＫU0004_会社選択
                    .ConnectionString = m_Local.strConnectionString
                    .起動FLG = True
                    If .ShowDialog <> Windows.Forms.DialogResult.OK Then
                        ' At startup, cancelling the company choice ends the program. At other
                        ' times it keeps the current company.
                        If bln起動時 = True Then
                            Me.Close()
                            End
                        End If
                    Else
                        lbl_会社名.Text = .選択会社名
                        m_Local.int会社CD = .選択会社CD
                    End If
                End With
                objＹＫU0004_会社選択.Dispose()
                objＹＫU0004_会社選択 = Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Only when exactly one company exists are the ByRef arguments filled. Otherwise they keep the
    ''' values the caller passed in.
    ''' </summary>
    Private Function Get_会社数(ByRef int会社CD As Integer, ByRef str会社名 As String) As Integer
        Get_会社数 = 0
        Dim strSQL As String = " SELECT 会社CD,会社名称 "
        strSQL = strSQL + " FROM M_01_会社 "
        strSQL = strSQL + " WHERE "
        strSQL = strSQL + " 削除済FLG=0"
        strSQL = strSQL + " AND 会社CD>0"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            Get_会社数 = ds.Tables(0).Rows.Count
            If Get_会社数 = 1 Then
                Dim dr As DataRow = ds.Tables(0).Rows(0)
                int会社CD = dr.Item("会社CD")
                str会社名 = dr.Item("会社名称").ToString
            End If
        End If

        ds.Dispose()
        ds = Nothing

    End Function

    ''' <summary>
    ''' This overload returns only the company count, using the same filter. The licence dialogs use
    ''' it.
    ''' </summary>
    Private Function Get_会社数() As Integer
        Get_会社数 = 0
        Dim strSQL As String = " SELECT 会社CD,会社名称 "
        strSQL = strSQL + " FROM M_01_会社 "
        strSQL = strSQL + " WHERE "
        strSQL = strSQL + " 削除済FLG=0"
        strSQL = strSQL + " AND 会社CD>0"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            Get_会社数 = ds.Tables(0).Rows.Count
        End If
        ds.Dispose()
        ds = Nothing
    End Function

    Private Function Chk_ライセンス() As Boolean
        Dim strMSG As String = ""
        Dim blnライセンス As Boolean = False

        With m_cls認証2014
            .ソフト種別 = cls_認証2014.EN_AppNo.e有給管理君
            .ConnectionString = m_Local.strConnectionString
            ' If the check succeeds, the expiry date is stored and a startup mode is chosen. Only
            ' the expired state returns False, which the Load handler tells apart by reading the
            ' mode.
            If .CheckLicence(False) Then
                m_Local.dte有効期限 = .有効期限
                ' Developer mode always runs as the normal version, whatever the licence state is.
                If m_Local.blnDeveloper = True Then
                    m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.通常版
                    blnライセンス = True
                Else
                    If .認証状態 = cls_認証2014.EN_ライセンス状態.e期限切れ Then
                        m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限切版
                    Else
                        If .認証状態 = cls_認証2014.EN_ライセンス状態.e期限間近版 Then
                            m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.期限間近版
                            blnライセンス = True
                        Else
                            m_Local.int起動MODE = cls_YKU会社.EN_起動MODE.通常版
                            blnライセンス = True
                        End If
                    End If
                End If
                m_Local.blnDemoVersion = False
                m_Local.intライセンス数 = .ライセンス数
                ' The image URL is loaded into the browser control on both branches, so licensed
                ' and trial copies show it alike.
                If .画像URL.ToString.Length > 0 Then
                    web_cm1.Url = New System.Uri(.画像URL)
                End If
            Else
                m_Local.blnDemoVersion = True
                If .画像URL.ToString.Length > 0 Then
                    web_cm1.Url = New System.Uri(.画像URL)
                End If
            End If

            ' The emergency value depends on the current month and goes to the login dialog as a
            ' second password.
            m_Local.strMN緊急用 = .Get_緊急用(Now.Month)
            m_Local.strMD5 = .Get_MD5

        End With
        m_clsLOG.LogFileWrite("frmSLY0000_MENU", "Chk_ライセンス", Now.ToString("yyyyMMdd HHmmss"), "起動ログ.log")
        Chk_ライセンス = blnライセンス
    End Function

    Private Function Chk_IniFile() As Boolean
        Dim strC_Drive As String = Strings.Left(System.Environment.SystemDirectory, 3)
        Dim strFold As String = strC_Drive + "pellalin\有給"
        ' blnMYINIT is cleared here and set only when a new database is created. Init_Form reads
        ' it to run its recovery update.
        m_Local.blnMYINIT = False
        Chk_IniFile = False
        If m_clsICF.IsFileFolder(strFold, True) = False Then
            Return False
        End If
        m_clsLOG.FilePath = strFold
        m_Local.strMDBPath = strFold
        ' A missing database opens a dialog with three choices: create a new one, restore a
        ' backup, or quit. Quitting, or cancelling the file picker, returns False, and the Load
        ' handler then ends the program.
        If m_clsICF.IsFileExists(m_Local.strMDBPath, CN_MDB) = False Then
            Dim obj As New frmYKU0007_DB確認
            With obj
                .ShowDialog()
                Select Case .MODE
                    Case frmYKU0007_DB確認.EN_DBMODE.e新規作成
                        My.Application.DoEvents()
                        ' A new database is written from the embedded resource bytes into the data
                        ' folder.
                        System.IO.File.WriteAllBytes(m_Local.strMDBPath & "\Holiday.mdb", My.Resources.Holiday)
                        m_Local.blnMYINIT = True
                    Case frmYKU0007_DB確認.EN_DBMODE.eバックアップから戻す
                        Dim FileFullP As String = ""
                        Dim ofd As New OpenFileDialog

                        Do
                            With ofd
                                .FileName = CN_MDB
                                .InitialDirectory = m_Local.strMDBPath
                                .Filter =
                                    "MDBファイル(*.mdb)|*.mdb"
                                .FilterIndex = 1
                                .Title = "給与君バックアップファイルを選択してください"
                                .RestoreDirectory = True
                                .CheckFileExists = True
                                .CheckPathExists = True
                                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                                    FileFullP = .FileName
                                Else
                                    Return False
                                End If
                            End With
                            ofd.Dispose()
                            ofd = Nothing

                        Loop Until m_clsICF.IsFileExists("", FileFullP) = True
                        My.Application.DoEvents()
                        ' The chosen backup is copied in as Holiday.mdb without overwrite. The
                        ' database file was absent when this branch was entered.
                        System.IO.File.Copy(FileFullP, m_Local.strMDBPath & "\Holiday.mdb")
                    Case frmYKU0007_DB確認.EN_DBMODE.e何もしないで終了
                        Return False
                End Select
            End With
        End If

        ' If the settings file is missing, writing this entry creates it. The database path is
        ' then recorded in it on every start.
        If m_clsICF.IsFileExists(strFold, "\" & CN_INI_FILE) = False Then
            m_clsLOG.LogFileWrite("MENU", "INSTALL", Now.ToString("yyyyMMdd HHmmss"), CN_INI_FILE)
        End If
        If m_clsICF.IsFileExists(m_Local.strMDBPath, CN_MDB) = True Then
            m_clsLOG.LogFileWrite("MENU", "MDB", m_Local.strMDBPath & "\Holiday.mdb", CN_INI_FILE)
        End If

        m_clsLOG.LogFileWrite("frmSLY0000_MENU", "ChkIniFile", Now.ToString("yyyyMMdd HHmmss"), "起動ログ.log")
        Chk_IniFile = True
    End Function
End Class
