Imports System.IO
Imports System.Windows.Forms

''' <summary>The main menu's jobs through its own code, each on a fresh database.</summary>
Public Class MenuTests

    ''' <summary>Company 1 (7 h 30 min, hours on) with 山田 (8 h a day) and 佐藤 (7 h 30 min a day).</summary>
    Private Shared Sub Add社員と有給(db As TestDb)
        ' Add会社, Add社員 and Add有給 are TestDb helpers; each employee's latest grant date is then set
        ' to 20241001, the date of the grant row it gets below, and the カナ set here is what the カナ
        ' order and txt_KEY search work on.
        db.Add会社(1)
        db.Add社員(1, 20230401, 5, 8, 0)
        db.Add社員(2, 20240401, 5, 7, 30)
        db.ICF.ExecQuery("UPDATE M_09_社員 SET 最新付与日=20241001, 氏名=?, カナ氏名=? WHERE 社員No=1", "山田", "ヤマダ")
        db.ICF.ExecQuery("UPDATE M_09_社員 SET 最新付与日=20241001, 氏名=?, カナ氏名=? WHERE 社員No=2", "佐藤", "サトウ")
        ' Grant rows of 20241001: 山田 carries 3 days and is granted 11, 佐藤 carries none and is
        ' granted 10; the list shows the granted days in cell 8 and the carried days in cell 9.
        db.Add有給(1, 20241001, 2, 0, 3, 11)
        db.Add有給(2, 20241001, 2, 0, 0, 10)
        ' Usage rows as (社員No, date, 有給種別CD): 24 is a whole day (shown as 1日), 12 a half day (a
        ' bulk 半日 writes 12), and a small n is n hours (2 shows as 2H). 山田's year: 1 + 0.5 days
        ' and 3 + 2 hours = 1.5 days and 5 h. 佐藤's year: 0.5 days and 1 h.
        For Each r In {(1, 20241101, 24), (1, 20241202, 12), (1, 20250110, 3), (1, 20250115, 2),
                       (2, 20250201, 12), (2, 20250203, 1), (1, 20240915, 24)}
            db.Add有給(r.Item1, r.Item2, 3, r.Item3)
        Next
    End Sub

    <Fact>
    Public Sub List_ShowsUseAndRemainingDaysAndHours()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add社員と有給(db)
                           Using m As New MenuDriver(db, #3/31/2025#)
                               ' Set_Data fills spd_Info straight from the database; no Load has
                               ' run, so the driver's m_Local supplies the company, connection and
                               ' date.
                               m.Call("Set_Data")
                               Assert.Equal(2, m.Menu.spd_Info.ActiveSheet.RowCount)
                               ' 山田: 3 + 11 days less 1.5 days and 5 h, one 8 h day borrowed; the
                               ' use before the grant date does not count.
                               Assert.Equal({"1", "山田", "2023/04/01", "24/10/01", "11", "3"},
                                            {m.Cell(0, 2), m.Cell(0, 3), m.Cell(0, 6), m.Cell(0, 7), m.Cell(0, 8), m.Cell(0, 9)})
                               Assert.Equal("11/1" & vbNewLine & "1日", m.Cell(0, 13))
                               Assert.Equal("1/15" & vbNewLine & "2H", m.Cell(0, 16))
                               ' Columns 54 to 57 are used days, used hours, remaining days and
                               ' remaining hours. For 山田: 14 − 1.5 = 12.5 days; the 5 h come out
                               ' of one borrowed 8 h day, which leaves 3 h and 11.5 days. For 佐藤:
                               ' 10 − 0.5 = 9.5; borrowing 7.5 h leaves 8.5 days and 6.5 h, shown
                               ' as 6.
                               Assert.Equal({"1.5", "5", "11.5", "3"}, {m.Cell(0, 54), m.Cell(0, 55), m.Cell(0, 56), m.Cell(0, 57)})
                               ' 佐藤: 10 days less half a day and 1 h of a 7.5 h day, cut to whole hours.
                               Assert.Equal({"2", "0.5", "1", "8.5", "6"}, {m.Cell(1, 2), m.Cell(1, 54), m.Cell(1, 55), m.Cell(1, 56), m.Cell(1, 57)})
                               ' The remaining-hours column stays visible for this company, which
                               ' has hours on.
                               Assert.True(m.Menu.spd_Info.ActiveSheet.Columns(57).Visible)
                           End Using
                       End Using
                   End Sub)
    End Sub

    ''' <summary>The grant whose date has come is made before the list is read; not for one who left before it.</summary>
    <Fact>
    Public Sub List_GrantsWhenTheNextGrantDateHasCome()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add社員と有給(db)
                           ' Every next grant date becomes 20251001, which the system date of
                           ' 10/15/2025 has passed.
                           db.ICF.ExecQuery("UPDATE M_09_社員 SET 次回付与日=20251001")
                           ' 佐藤 leaves the day before that grant date, so no grant is made for
                           ' him.
                           db.ICF.ExecQuery("UPDATE M_09_社員 SET 退職日付=20250930 WHERE 社員No=2")
                           Using m As New MenuDriver(db, #10/15/2025#)
                               m.Call("Set_Data")
                               ' 山田's third grant: 12 days; 11 less 1.5 days and 5 h (one 7.5 h day borrowed) carried,
                               ' the 2.5 h shown as 3.
                               Assert.Equal({"25/10/01", "12", "8.5", "3"}, {m.Cell(0, 7), m.Cell(0, 8), m.Cell(0, 9), m.Cell(0, 10)})
                           End Using
                           ' Read back after the menu is gone: 山田's dates moved a year on, 佐藤's
                           ' stayed at 20241001 and 20251001.
                           Dim t = db.ICF.GetQueryDataSet("SELECT 最新付与日,次回付与日 FROM M_09_社員 ORDER BY 社員No", "t_Tmp").Tables(0)
                           Assert.Equal({20251001, 20261001, 20241001, 20251001},
                                        {CInt(t.Rows(0)(0)), CInt(t.Rows(0)(1)), CInt(t.Rows(1)(0)), CInt(t.Rows(1)(1))})
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub List_FollowsTheFiltersAndOrder()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add社員と有給(db)
                           ' 山田 has left before the system date, so the default filter lists only
                           ' 佐藤.
                           db.ICF.ExecQuery("UPDATE M_09_社員 SET 退職日付=20250301 WHERE 社員No=1")
                           Using m As New MenuDriver(db, #3/31/2025#)
                               m.Call("Set_Data")
                               Assert.Equal({"2"}, {m.Cell(0, 2)})
                               Assert.Equal(1, m.Menu.spd_Info.ActiveSheet.RowCount)
                               ' The second filter lists only those who have left.
                               m.Menu.rdo_絞込条件2.Checked = True
                               m.Call("Set_Data")
                               Assert.Equal(1, m.Menu.spd_Info.ActiveSheet.RowCount)
                               Assert.Equal("1", m.Cell(0, 2))
                               ' With every leaving date cleared, both employees are listed again
                               ' for the order check.
                               db.ICF.ExecQuery("UPDATE M_09_社員 SET 退職日付=0")
                               m.Menu.rdo_絞込条件1.Checked = True
                               m.Menu.rdo_表示順2.Checked = True              ' カナ氏名: サトウ before ヤマダ
                               ' btn_更新_Click reloads the list in カナ order and also keeps that
                               ' order, as Load_SrhData shows at the end.
                               m.Call("btn_更新_Click", Nothing, EventArgs.Empty)
                               Assert.Equal({"2", "1"}, {m.Cell(0, 2), m.Cell(1, 2)})
                               ' ヤマ matches only 山田's カナ ヤマダ, not his 氏名.
                               m.Menu.txt_KEY.Text = "ヤマ"
                               m.Call("Set_Data")
                               Assert.Equal(1, m.Menu.spd_Info.ActiveSheet.RowCount)
                               Assert.Equal("1", m.Cell(0, 2))
                               ' btn_更新 kept the order for the next start.
                               m.Menu.rdo_表示順1.Checked = True
                               ' Load_SrhData reads the kept order back and so overrides the radio
                               ' button just set to order 1.
                               m.Call("Load_SrhData")
                               Assert.True(m.Menu.rdo_表示順2.Checked)
                           End Using
                       End Using
                   End Sub)
    End Sub

    ''' <summary>The trial starts when Dlg_体験版START is accepted; after 30 days the key dialog opens to end it.</summary>
    <Fact>
    Public Sub Trial_StartsWhenAcceptedAndEndsAfter30Days()
        Using db As New TestDb
            db.Add会社(1)
            Dim forms As New List(Of String)
            ' Each run builds a fresh driver from the database as it stands, and calls Shown
            ' directly because the driver has removed the Load handler.
            Dim shown = Sub()
                            Using m As New MenuDriver(db, Today)
                                m.Call("frmYKU0000_MENU_Shown", m.Menu, EventArgs.Empty)
                            End Using
                        End Sub
            ' Records the type of each form the start opens; any form other than the key dialog is
            ' closed with OK, and Close always returns True so the start goes on.
            Dim answer = Function(frm As Form) As Boolean
                             forms.Add(frm.GetType.Name)
                             If TypeOf frm Is frmYKU0008_SerialKey Then
                                 forms.Add(CType(frm, frmYKU0008_SerialKey).MODE.ToString)
                                 Return False                    ' the menu would end the program now
                             End If
                             Return MenuDriver.Close(frm)
                         End Function
            ' On a fresh database the trial dialog opens first; accepting it writes today as 登録日
            ' in the 会社CD 0 row, and a message box follows.
            MenuDriver.RunAnswering(shown, answer)
            Assert.Equal({"Dlg_体験版START", "MessageBoxForm"}, forms)
            Dim row = db.ICF.GetQueryDataSet("SELECT 登録日 FROM M_01_会社 WHERE 会社CD=0", "t_Tmp").Tables(0).Rows(0)
            Assert.Equal(CInt(Today.ToString("yyyyMMdd")), CInt(row("登録日")))

            ' 登録日 30 days back still starts with only the message box; 31 days back opens the key
            ' dialog in mode e体験版期限切れ, whose False answer aborts the start with that dialog open.
            For Each intDays In {30, 31}
                db.ICF.ExecQuery("UPDATE M_01_会社 SET 登録日=? WHERE 会社CD=0", CInt(Today.AddDays(-intDays).ToString("yyyyMMdd")))
                forms.Clear()
                MenuDriver.RunAnswering(shown, answer)
                If intDays = 30 Then
                    Assert.Equal({"MessageBoxForm"}, forms)
                Else
                    Assert.Equal({"frmYKU0008_SerialKey", "e体験版期限切れ"}, forms)
                End If
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CompanyForm_WritesWhatReadReadsBack()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Using frm As New frmYKU0001_会社登録
                               frm.ConectionString = db.ConnectionString
                               ' 会社CD 0 makes Load start a blank form and 登録 add a company, which
                               ' then has 会社CD 1.
                               frm.会社CD = 0
                               MenuDriver.CallOn(frm, "frmYKU0001_会社登録_Load", frm, EventArgs.Empty)
                               frm.txt_会社名.Text = "テスト商事"
                               frm.txt_会社名カナ.Text = "テストショウジ"
                               frm.txt_郵便番号.Text = "700-0001"
                               frm.txt_住所.Text = "岡山市北区1-2"
                               frm.txt_代表者名.Text = "山田　太郎"
                               frm.txt_TEL.Text = "086-000-0000"
                               ' Index 1 of both lists is read back as e繰越から and e初年度基準.
                               frm.cmb_有給取得条件.SelectedIndex = 1
                               frm.cmb_有給付与条件.SelectedIndex = 1
                               ' Month and day are kept as one number: 4 × 100 + 1 = 401.
                               frm.num_一斉付与月.Value = 4
                               frm.num_一斉付与日.Value = 1
                               frm.chk_付与方法_1日.Checked = True
                               frm.chk_付与方法_半日.Checked = False
                               frm.chk_付与方法_時間.Checked = True
                               ' 7 h and 30 min come back from Get_所定労働時間値 as 7 + 30 / 60 = 7.5.
                               frm.num_所定労働時間.Value = 7
                               frm.num_所定労働分.Value = 30
                               frm.chk_PASS管理.Checked = True
                               frm.txt_PASS.Text = "abc"
                               frm.chk_自動BKUP.Checked = True
                               frm.txt_BKUP_Folder1.Text = "/tmp/a"
                               frm.txt_BKUP_Folder3.Text = "/tmp/c"
                               ' 登録 opens no dialog here, so it runs on this thread and sets
                               ' DialogResult OK itself.
                               MenuDriver.CallOn(frm, "btn_登録_Click", Nothing, EventArgs.Empty)
                               Assert.Equal(DialogResult.OK, frm.DialogResult)
                               Assert.Equal(1, frm.会社CD)
                           End Using
                           ' cls_YKU会社 reads the saved row apart from the form, so the checks see
                           ' what was written, not the form's fields.
                           Dim cmp As New cls_YKU会社
                           cmp.ConnectionString = db.ConnectionString
                           cmp.会社CD = 1
                           ' Read(0) returns True when the row is found; each field below is
                           ' compared with what the form was given.
                           Assert.True(cmp.Read(0))
                           Assert.Equal({"テスト商事", "テストショウジ", "700-0001", "岡山市北区1-2", "山田　太郎", "086-000-0000"},
                                        {cmp.会社名, cmp.ITEM("会社名カナ"), cmp.ITEM("郵便番号"), cmp.住所, cmp.代表者名, cmp.TEL})
                           Assert.Equal(cls_YKU会社.EN_有給取得方法.e繰越から, cmp.有給取得方法)
                           Assert.Equal(cls_YKU会社.EN_付与タイミング.e初年度基準, cmp.有給付与タイミング)
                           Assert.Equal(401, cmp.有給一斉付与年月)
                           Assert.Equal({True, False, True}, {cmp.有給付与_1日, cmp.有給付与_半日, cmp.有給付与_時間})
                           Assert.Equal(7.5D, cmp.Get_所定労働時間値())
                           Assert.Equal({True, True}, {cmp.Pass管理, cmp.自動BKUP})
                           Assert.Equal({"abc", "/tmp/a", "", "/tmp/c"}, {cmp.PassWord, cmp.BKUP_Folder1, cmp.BKUP_Folder2, cmp.BKUP_Folder3})

                           ' Edited: the same row, read into the form and written back.
                           Using frm As New frmYKU0001_会社登録
                               frm.ConectionString = db.ConnectionString
                               ' The second pass loads company 1; its カナ showing in the box proves
                               ' the saved row reached the form.
                               frm.会社CD = 1
                               MenuDriver.CallOn(frm, "frmYKU0001_会社登録_Load", frm, EventArgs.Empty)
                               Assert.Equal("テストショウジ", frm.txt_会社名カナ.Text)
                               frm.txt_会社名.Text = "テスト物産"
                               ' Turning PASS管理 off also leaves the saved password empty.
                               frm.chk_PASS管理.Checked = False
                               MenuDriver.CallOn(frm, "btn_登録_Click", Nothing, EventArgs.Empty)
                           End Using
                           Assert.True(cmp.Read(0))
                           Assert.Equal({"テスト物産", "岡山市北区1-2", ""}, {cmp.会社名, cmp.住所, cmp.PassWord})
                           Assert.False(cmp.Pass管理)
                           ' Still one row: the edit updated company 1 rather than adding another.
                           Assert.Equal(1, db.ICF.GetQueryDataSet("SELECT * FROM M_01_会社", "t_Tmp").Tables(0).Rows.Count)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub DebugDate_MovesAMonthAndIsReadAtTheNextStart()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Using m As New MenuDriver(db, #1/31/2024#)
                               ' btn_月送る as the sender moves the date a month on: 1/31 has no
                               ' 2/31, so it lands on 2/29, the end of leap-year February.
                               m.Call("btn_日付_Click", m.Menu.btn_月送る, EventArgs.Empty)
                               Assert.Equal(#2/29/2024#, m.Local("dteシステム日付"))
                               Assert.StartsWith("2024年02月29日", m.Menu.lbl_日付.Text)
                           End Using
                           ' A new driver set to Now still gets 2/29/2024 from DEBUG_Getシステム日付, so
                           ' the moved date was kept past the first menu's end.
                           Using m As New MenuDriver(db, Now)
                               Assert.Equal(#2/29/2024#, m.Call("DEBUG_Getシステム日付"))
                           End Using
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub Backup_WritesATimestampedCopyIntoTheCompanysFolder()
        Using db As New TestDb
            Dim strTo As String = Path.Combine(db.Folder, "bk")
            Directory.CreateDirectory(strTo)
            db.Add会社(1)
            ' The company's first backup folder is the empty folder just made.
            db.ICF.ExecQuery("UPDATE M_01_会社 SET BKUP_Folder1=?", strTo)
            Dim forms As New List(Of String)
            ' The backup shows one box, titled バックアップ, so it runs under RunAnswering and the box
            ' is closed with OK.
            MenuDriver.RunAnswering(Sub()
                                        Using m As New MenuDriver(db, Today)
                                            m.Call("btn_bkup_Click", Nothing, EventArgs.Empty)
                                        End Using
                                    End Sub,
                                    Function(frm)
                                        forms.Add(frm.Text)
                                        Return MenuDriver.Close(frm)
                                    End Function)
            Assert.Equal({"バックアップ"}, forms)
            Dim files = Directory.GetFiles(strTo)
            Assert.Single(files)
            ' The name is Holiday_ with the date's year, month and day, then six digits of time,
            ' each part split by an underscore.
            Assert.Matches("^Holiday_\d{4}_\d{2}_\d{2}_\d{6}\.mdb$", Path.GetFileName(files(0)))
            ' The copy is byte for byte the database file.
            Assert.Equal(File.ReadAllBytes(Path.Combine(db.Folder, "Holiday.mdb")), File.ReadAllBytes(files(0)))
        End Using
    End Sub

    ''' <summary>
    ''' 有給一括入力 on dte, the kind at int種別 in its list, for the employees 社員No picked in
    ''' frmYKU0009; returns the texts of the message boxes it shows.
    ''' </summary>
    Private Shared Function 一括入力(db As TestDb, dte As Date, int種別 As Integer, ParamArray 社員No() As Integer) As List(Of String)
        Dim boxes As New List(Of String)
        MenuDriver.RunAnswering(
            Sub()
                ' The form is made, loaded and driven on RunAnswering's background thread, so the
                ' modal picker and the boxes it opens can be answered from this side.
                Using frm As New frmYKU0016_有給一括入力
                    frm.ConectionString = db.ConnectionString
                    frm.会社CD = 1
                    frm.システム日付 = dte
                    MenuDriver.CallOn(frm, "frmYKU0016_有給一括入力_Load", frm, EventArgs.Empty)
                    ' 社員選択 opens frmYKU0009 modally; the answer below ticks the picked employees,
                    ' and lst_社員 then holds one item for each.
                    MenuDriver.CallOn(frm, "btn_社員選択_Click", Nothing, EventArgs.Empty)
                    Assert.Equal(社員No.Length, frm.lst_社員.Items.Count)
                    ' int種別 is an index into the kinds Load put in cmb_有給種別.
                    frm.cmb_有給種別.SelectedIndex = int種別
                    MenuDriver.CallOn(frm, "btn_登録_Click", Nothing, EventArgs.Empty)
                    Assert.Equal(DialogResult.OK, frm.DialogResult)
                End Using
            End Sub,
            Function(frm)
                ' Any form other than the picker is taken as a message box: its text is read from
                ' its class's non-public msgbox_text field, and it is closed with OK.
                Dim sel = TryCast(frm, frmYKU0009_社員選択)
                If sel Is Nothing Then
                    boxes.Add(CStr(frm.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frm)))
                    Return MenuDriver.Close(frm)
                End If
                ' Column 0 is the tick and column 1 the 社員No; the grid's new-row line has neither
                ' and is skipped.
                For Each r As DataGridViewRow In sel.dgv_社員選択.Rows
                    If Not r.IsNewRow Then r.Cells(0).Value = 社員No.Contains(CInt(r.Cells(1).Value))
                Next
                ' 確定 closes the picker; True lets the body go on to 登録.
                sel.btn_確定.PerformClick()
                Return True
            End Function)
        Return boxes
    End Function

    <Fact>
    Public Sub BulkInput_WritesOneUsageRowPerPickedEmployee()
        Using db As New TestDb
            Add社員と有給(db)
            ' A third employee with his own 10-day grant, so both picked employees have a balance.
            db.Add社員(3, 20240401, 5, 8, 0)
            db.Add有給(3, 20241001, 2, 0, 0, 10)
            db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給付与方法_1日=1, 有給付与方法_半日=1")
            ' One box only, the confirmation, for employees 1 and 3.
            Assert.Single(一括入力(db, #3/10/2025#, 1, 1, 3))                   ' 半日
            Dim rows = db.ICF.GetQueryDataSet("SELECT * FROM D_10_有給情報 WHERE 日付=20250310 ORDER BY 社員No", "t_Tmp").Tables(0).Rows
            ' Each new row has DATA区分 3 and 有給種別CD 12 with 0.5 days and no hours, the same form as
            ' the half-day rows Add社員と有給 writes.
            Assert.Equal({"1:3:12:0.5:0:山田", "3:3:12:0.5:0:山田"},
                         From r As DataRow In rows Select String.Join(":", r("社員No"), r("DATA区分"), r("有給種別CD"), r("使用日数"), r("使用時間数"), r("氏名")))
        End Using
    End Sub

    ''' <summary>A day the employee already has, and a day with no grant to take it from, are refused for him alone.</summary>
    <Fact>
    Public Sub BulkInput_RefusesTheSameDayAndMoreThanTheBalance()
        Using db As New TestDb
            Add社員と有給(db)
            db.Add社員(3, 20240401, 5, 8, 0)                                  ' no grant yet
            ' Only the 1日 setting is turned on here; hours remain as Add会社 set them.
            db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給付与方法_1日=1")
            Dim boxes = 一括入力(db, #1/15/2025#, 0, 1, 2, 3)                 ' 1日; 山田 (1) has 2H that day
            ' One box for the whole run, split on line breaks: the count entered, a heading, then
            ' one line per refused employee with the reason.
            Assert.Equal({"1名分の有給（1日）を登録しました。", "登録できなかった社員:", "1　山田：同じ日の有給が登録済みです",
                          "3　山田：有給の残りを超えるため登録できません"}, boxes.Single.Split({vbNewLine}, StringSplitOptions.None))
            Dim rows = db.ICF.GetQueryDataSet("SELECT 社員No,有給種別CD FROM D_10_有給情報 WHERE 日付=20250115 ORDER BY 社員No", "t_Tmp").Tables(0).Rows
            ' That day holds 山田's own 2H row (code 2) and 佐藤's new 1日 (code 24); none for employee
            ' 3.
            Assert.Equal({"1:2", "2:24"}, From r As DataRow In rows Select String.Join(":", r.ItemArray))
        End Using
    End Sub

    ''' <summary>A day in an earlier grant year: the later grant's 繰越残 and the list's 有給残 are taken down, as 有給個別入力 does.</summary>
    <Fact>
    Public Sub BulkInput_RecalculatesTheLaterGrants()
        Using db As New TestDb
            Add社員と有給(db)
            ' The next grant date 20251001 lies before the listing date 10/15/2025, so the first
            ' listing makes that grant.
            db.ICF.ExecQuery("UPDATE M_09_社員 SET 次回付与日=20251001")
            db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給付与方法_1日=1")
            Dim lst一覧 As New List(Of String)
            ' Records 山田's carried days (cell 9) and remaining days (cell 56) from a fresh menu
            ' each time.
            Dim 一覧 = Sub()
                         Using m As New MenuDriver(db, #10/15/2025#)
                             m.Call("Set_Data")
                             lst一覧.AddRange({m.Cell(0, 9), m.Cell(0, 56)})
                         End Using
                     End Sub
            ' First listing: 8.5 days carried plus 12 granted = 20.5 remaining.
            TestDb.Run(一覧)                                                  ' makes the grants of 2025/10/01
            ' The whole day on 3/10/2025 falls in the 20241001 grant year; the second listing
            ' shows 7.5 carried and 19.5 remaining, one day less each.
            Assert.Single(一括入力(db, #3/10/2025#, 0, 1))                     ' 1日 for 山田
            TestDb.Run(一覧)
            ' 山田: 8.5 days carried into 2025/10/01 and 12 granted; one day less after.
            Assert.Equal({"8.5", "20.5", "7.5", "19.5"}, lst一覧)
        End Using
    End Sub

    <Fact>
    Public Sub Upgrade_AddsWhatAnOlderDatabaseLacks()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           ' The database is made to lack work rows above 3, the 会社名カナ column and
                           ' the LOG table, so Run_Upgrade has each of them to add back.
                           db.ICF.ExecQuery("DELETE FROM S_03_作業管理 WHERE 作業ID>3")
                           db.ICF.ExecQuery("ALTER TABLE M_01_会社 DROP COLUMN 会社名カナ")
                           db.ICF.ExecQuery("DROP TABLE S_99_LOG")
                           db.Add会社(1)
                           Using frm As New frmYKU0003_Upgrade
                               frm.ConectionString = db.ConnectionString
                               frm.Run_Upgrade()
                           End Using
                           Dim ds = db.ICF.GetQueryDataSet("SELECT COUNT(*) AS 件数, MAX(作業ID) AS 最大値 FROM S_03_作業管理", "t_Tmp")
                           ' Row count and largest 作業ID are both 62 after the upgrade.
                           Assert.Equal({62, 62}, {CInt(ds.Tables(0).Rows(0)("件数")), CInt(ds.Tables(0).Rows(0)("最大値"))})
                           Dim cmp As New cls_YKU会社
                           cmp.ConnectionString = db.ConnectionString
                           cmp.会社CD = 1
                           Assert.True(cmp.Read(0))
                           ' The re-added column reads as empty for the company row that existed
                           ' before it.
                           Assert.Equal("", cmp.ITEM("会社名カナ"))
                           ' The LOG table exists again and holds no rows.
                           Assert.Equal(0, db.ICF.GetQueryDataSet("SELECT * FROM S_99_LOG", "t_Tmp").Tables(0).Rows.Count)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' The program's own start (frmYKU0000_MENU_Load, Shown) in a folder whose pellalin\有給 holds db's file, each
    ''' form it opens answered OK (or by answer); body runs on the started menu, which is then closed (終了).
    ''' </summary>
    Private Shared Sub Start(db As TestDb, body As Action(Of frmYKU0000_MENU), Optional answer As Func(Of Form, Boolean) = Nothing)
        ' The folder is restored in Finally even when an assertion in body fails.
        Dim strCwd As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = db.Folder
        Try
            Directory.CreateDirectory(Path.Combine(db.Folder, "pellalin", "有給"))
            ' The copy overwrites any left by an earlier Start with the same db.
            File.Copy(Path.Combine(db.Folder, "Holiday.mdb"), Path.Combine(db.Folder, "pellalin", "有給", "Holiday.mdb"), True)
            MenuDriver.RunAnswering(Sub()
                                        Using frm As New frmYKU0000_MENU
                                            ' This form is not made by MenuDriver, so Show runs
                                            ' its real Load and Shown; body then sees the started
                                            ' menu.
                                            frm.Show()
                                            body(frm)
                                            frm.btn_終了.PerformClick()
                                        End Using
                                    End Sub, If(answer, Function(frm) MenuDriver.Close(frm)))
        Finally
            Environment.CurrentDirectory = strCwd
        End Try
    End Sub

    <Fact>
    Public Sub Start_KeepsTheChosenOrder()
        Using db As New TestDb
            Add社員と有給(db)
            Start(db, Sub(frm) frm.rdo_表示順2.Checked = True)
            Start(db, Sub(frm)
                          Assert.True(frm.rdo_表示順2.Checked)
                          Assert.Equal({"2", "1"}, {frm.spd_Info.ActiveSheet.GetText(0, 2), frm.spd_Info.ActiveSheet.GetText(1, 2)})
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Close_AutomaticBackupLeavesOnlyTheNewOne()
        Using db As New TestDb
            Dim strTo As String = Path.Combine(db.Folder, "bk")
            Directory.CreateDirectory(strTo)
            db.Add会社(1)
            ' Automatic backup is on, into the empty folder just made.
            db.ICF.ExecQuery("UPDATE M_01_会社 SET 自動BKUP区分CD=1, BKUP_Folder1=?", strTo)
            ' Two empty files named like earlier backups stand in the folder before closing.
            For Each strOld In {"Holiday_2024_01_05_093000.mdb", "Holiday_2024_02_05_093000.mdb"}
                File.WriteAllText(Path.Combine(strTo, strOld), "")
            Next
            TestDb.Run(Sub()
                           Using m As New MenuDriver(db, Today)
                               ' The closing handler is called directly with a user close;
                               ' afterwards only one file, a full copy of the database, is left
                               ' there.
                               m.Call("frmYKU0000_MENU_FormClosing", m.Menu, New FormClosingEventArgs(CloseReason.UserClosing, False))
                           End Using
                       End Sub)
            Dim files = Directory.GetFiles(strTo)
            Assert.Single(files)
            Assert.Equal(File.ReadAllBytes(Path.Combine(db.Folder, "Holiday.mdb")), File.ReadAllBytes(files(0)))
        End Using
    End Sub

    ''' <summary>The login at the start: a wrong password is refused, the right one lets in; the menu works on.</summary>
    <Fact>
    Public Sub Login_WrongThenRightPassword_TheMenuWorksOn()
        Using db As New TestDb
            Add社員と有給(db)
            ' Password management on with password abc, so the start opens the login form.
            db.ICF.ExecQuery("UPDATE M_01_会社 SET PASS管理FLG=1, PASS='abc'")
            Dim forms As New List(Of String)
            Start(db, Sub(menu)
                          GC.Collect()                                  ' the refused login's box is not left to the finalizer
                          GC.WaitForPendingFinalizers()
                          Assert.Equal(2, menu.spd_Info.ActiveSheet.RowCount)
                      End Sub,
                  Function(frm)
                      forms.Add(frm.Text)
                      ' Any other form, such as the box the refused login opens, is closed with
                      ' OK.
                      Dim login = TryCast(frm, frmYKU0005_Login)
                      If login Is Nothing Then Return MenuDriver.Close(frm)
                      forms.Add(login.lbl_会社名.Text)
                      ' The answer runs inside the polling thread's Invoke; clicking OK there
                      ' would open the refused-login box and block that thread, which alone
                      ' answers boxes. BeginInvoke posts the clicks to run once the answer has
                      ' returned.
                      login.BeginInvoke(Sub()
                                            login.txt_PASS.Text = "xyz"
                                            login.btn_OK.PerformClick()       ' its box is answered meanwhile
                                            ' Once the box has been closed, the login owns no
                                            ' forms.
                                            forms.Add("owned " & login.OwnedForms.Length)
                                            login.txt_PASS.Text = "abc"
                                            login.btn_OK.PerformClick()
                                        End Sub)
                      ' The login is not closed here; it is now in the seen set, so it is not
                      ' answered again.
                      Return True
                  End Function)
            ' Only the first four entries are checked: the login's title and company name, the
            ' refused login's box title, and the owned-form count.
            Assert.Equal({"ログイン【お試し版】", "テスト商事", "ログイン", "owned 0"}, forms.Take(4))
        End Using
    End Sub
End Class
