Imports System.Windows.Forms
Imports GrapeCity.Win.Input.Interop

''' <summary>frmYKU9100_従業員入力 driven through its own controls and buttons, on a fresh database.</summary>
Public Class EmpFormTests

    ''' <summary>The form as the menu opens it (company 1, system date 2024/06/01), shown.</summary>
    Private Shared Function Open(db As TestDb, Optional int社員No As Integer = 0) As frmYKU9100_従業員入力
        ' Sets the form up the same way the menu does. Show runs its Load, so the grid and labels
        ' are filled before a test touches them.
        Dim frm As New frmYKU9100_従業員入力
        frm.ConectionString = db.ConnectionString
        frm.会社CD = 1
        frm.システム日付 = #6/1/2024#
        ' 選択社員No 0 opens the form empty, while a number opens it on that employee for renumbering
        ' or deletion.
        frm.選択社員No = int社員No
        frm.Show()
        Return frm
    End Function

    Private Shared Function Ctl(Of T As Control)(frm As Form, strName As String) As T
        ' Controls.Find with True also searches nested containers. The first match is taken, so a
        ' misspelt name throws IndexOutOfRangeException.
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    Private Shared Sub Fill(frm As Form, int社員No As Integer, str氏名 As String, int入社日 As Integer)
        Ctl(Of Number)(frm, "txt_社員番号").Value = int社員No
        Ctl(Of Edit)(frm, "txt_氏名").Text = str氏名
        Ctl(Of ClassicComboBox)(frm, "cmb_性別").Value = 2
        For Each d In {("生年月日", 19900215), ("入社日付", int入社日)}
            ' Each yyyymmdd number is split into the three combo values: 19900215 gives 1990, then
            ' (19900215 \ 100) Mod 100 = 2, then 15. \ binds tighter than Mod.
            Ctl(Of ClassicComboBox)(frm, "cmb_" & d.Item1 & "_年").Value = d.Item2 \ 10000
            Ctl(Of ClassicComboBox)(frm, "cmb_" & d.Item1 & "_月").Value = d.Item2 \ 100 Mod 100
            Ctl(Of ClassicComboBox)(frm, "cmb_" & d.Item1 & "_日").Value = d.Item2 Mod 100
        Next
    End Sub

    ''' <summary>
    ''' Answers the next modal box (MsgBox, InputBox) from a watcher thread: types strText into its
    ''' text box, if given, and presses its first button (Yes / OK).
    ''' </summary>
    Private Shared Function Answer(Optional strText As String = Nothing) As Func(Of String)
        Return Answer(Sub(box)
                          If strText IsNot Nothing Then box.Controls.OfType(Of TextBox)().First().Text = strText
                          box.Controls.OfType(Of Button)().First().PerformClick()
                      End Sub)
    End Function

    ''' <summary>
    ''' Runs act on the next modal form the code under test opens, on that form's thread, from a
    ''' watcher thread; forms already open (left by other tests) are let be. The returned function
    ''' waits for that and gives the form's title, "" when none opened within 10 s.
    ''' </summary>
    Private Shared Function Answer(act As Action(Of Form)) As Func(Of String)
        Dim strTitle As String = ""
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim t As New Threading.Thread(
            Sub()
                ' Polls every 100 ms, up to 100 times, giving the 10 s limit. The test thread is
                ' blocked inside PerformClick meanwhile, so Answer must be called before the click
                ' that opens the box.
                For i As Integer = 1 To 100
                    Threading.Thread.Sleep(100)
                    Dim box As Form = Nothing
                    Try
                        ' OpenForms can change while this thread enumerates it, which throws
                        ' InvalidOperationException. That poll is skipped and retried.
                        box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not before.Contains(f))
                    Catch ex As InvalidOperationException
                    End Try
                    If box Is Nothing Then Continue For
                    ' The title is read before the action runs, so the caller still gets it after
                    ' the action has closed the box.
                    strTitle = box.Text
                    ' BeginInvoke queues the action on the form's own thread, where the modal loop
                    ' runs it; the watcher does not wait for it.
                    box.BeginInvoke(Sub() act(box))
                    Exit For
                Next
            End Sub)
        ' As a background thread, it cannot keep the test process alive if no box ever appears.
        t.IsBackground = True
        t.Start()
        Return Function()
                   ' Join waits for the watcher to end, so strTitle is read only after it was set
                   ' or the 10 s ran out.
                   t.Join()
                   Return strTitle
               End Function
    End Function

    Private Shared Function Rows(db As TestDb, strSQL As String, ParamArray values() As Object) As DataRowCollection
        ' The values go to GetQueryDataSet as parameters for the ? marks in strSQL.
        Return db.ICF.GetQueryDataSet(strSQL, "t_Tmp", values).Tables(0).Rows
    End Function

    <Fact>
    Public Sub 登録_WritesTheEmployeeAndItsOpeningBalance()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)                              ' 本年から, 入社日基準, 7 h 30 min
                           Using frm = Open(db)
                               ' Joined 2020/04/01: grants on 1 October, the last one 2023/10/01.
                               Fill(frm, 3, "佐藤", 20200401)
                               ' With system date 2024/06/01 and 入社日基準, the latest grant date
                               ' already passed is shown as soon as the join date is entered.
                               Assert.Equal("2023/10/01", Ctl(Of Label)(frm, "lbl_前回付与日2").Text)
                               ' The opening figures are 14 days granted on that date, 5 carried
                               ' over and 3 already used.
                               Ctl(Of Number)(frm, "txt_初期時_前回付与日数").Value = 14
                               Ctl(Of Number)(frm, "txt_初期時_繰越日数").Value = 5
                               Ctl(Of Number)(frm, "txt_初期時_使用日数").Value = 3
                               frm.btn_登録.PerformClick()

                               Dim s = Rows(db, "SELECT * FROM M_09_社員 WHERE 社員No=3")(0)
                               Assert.Equal({"佐藤", "2"}, {s("氏名").ToString, s("性別").ToString})
                               Dim got = From c In {"入社日付", "初回付与日", "最新付与日", "次回付与日", "日所定労働時間", "日所定労働分", "週所定労働日数"}
                                         Select CInt(s(c))
                               ' No day length was typed, and the saved 7 h 30 min are the
                               ' company's. The first grant falls six months after joining, and
                               ' the next a year after 2023/10/01.
                               Assert.Equal({20200401, 20201001, 20231001, 20241001, 7, 30, 5}, got.ToArray())
                               Dim r = Rows(db, "SELECT * FROM D_10_有給情報 WHERE 社員No=3")
                               Assert.Equal(1, r.Count)
                               ' The opening balance is a single DATA区分 1 row dated at the last
                               ' grant. Val turns each field into a Double, so the row compares as
                               ' one array.
                               Assert.Equal({1.0, 20231001, 5, 14, 3}, {r(0)("DATA区分"), r(0)("日付"), r(0)("繰越残日数"), r(0)("本年残日数"), r(0)("本年使用日数")}.Select(Function(v) Val(v.ToString)).ToArray())
                               ' The list shows the employee; the form is ready for the next one.
                               Assert.Equal(1, frm.dgv_従業員.Rows.Count)
                               ' After saving, the number moves on to 3 + 1 = 4.
                               Assert.Equal(4D, Ctl(Of Number)(frm, "txt_社員番号").Value)
                           End Using
                           ' The menu's list: the grant date, 14 days, 5 carried and 5 + 14 - 3 left.
                           Using m As New MenuDriver(db, #6/1/2024#)
                               m.Call("Set_Data")
                               ' Column 7 shows the grant date as yy/MM/dd, and column 56 shows
                               ' the remainder, 5 + 14 − 3 = 16.
                               Assert.Equal({"3", "佐藤", "23/10/01", "14", "5", "16"}, {m.Cell(0, 2), m.Cell(0, 3), m.Cell(0, 7), m.Cell(0, 8), m.Cell(0, 9), m.Cell(0, 56)})
                           End Using
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub 登録_RefusesAnEmptyNameOrAUsedNumber()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)
                           db.Add社員(1, 20200401, 5, 8, 0)
                           Using frm = Open(db)
                               Fill(frm, 1, "佐藤", 20200401)
                               ' Number 1 is already taken, so saving opens a 確認 box.
                               Dim box = Answer()
                               frm.btn_登録.PerformClick()
                               Assert.Equal("確認", box())
                               ' A name of only spaces is refused the same way.
                               Fill(frm, 2, "  ", 20200401)
                               box = Answer()
                               frm.btn_登録.PerformClick()
                               Assert.Equal("確認", box())
                               ' Neither attempt touched the master: the seeded employee is still
                               ' the only row.
                               Assert.Equal("山田", Rows(db, "SELECT 氏名 FROM M_09_社員")(0)(0).ToString)
                               Assert.Equal(1, Rows(db, "SELECT * FROM M_09_社員").Count)
                           End Using
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub 社員番号変更_MovesTheLeaveRows()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)
                           db.Add社員(1, 20200401, 5, 8, 0)
                           db.Add有給(1, 20231001, 2, 0, 0, 14)
                           db.Add有給(1, 20240105, 3, 24)
                           Using frm = Open(db, 1)
                               ' The InputBox is answered with the new number 7.
                               Dim box = Answer("7")
                               frm.btn_社員番号変更.PerformClick()
                               Assert.Equal("社員番号変更", box())
                               Assert.Equal(7D, Ctl(Of Number)(frm, "txt_社員番号").Value)
                           End Using
                           ' Both the grant row and the use row move with the employee, none stay
                           ' under 1, and the master row itself is renumbered.
                           Assert.Equal(0, Rows(db, "SELECT * FROM D_10_有給情報 WHERE 社員No=1").Count)
                           Assert.Equal(2, Rows(db, "SELECT * FROM D_10_有給情報 WHERE 社員No=7").Count)
                           Assert.Equal("7", Rows(db, "SELECT 社員No FROM M_09_社員")(0)(0).ToString)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub 削除_HidesTheEmployeeFromTheList()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)
                           db.Add社員(1, 20200401, 5, 8, 0)
                           db.Add社員(2, 20210401, 5, 8, 0)
                           db.ICF.ExecQuery("UPDATE M_09_社員 SET 最新付与日=20231001")
                           Using frm = Open(db, 2)
                               Assert.Equal(2, frm.dgv_従業員.Rows.Count)
                               Dim box = Answer()
                               ' Once deletion is confirmed, employee 2 leaves the form's grid,
                               ' and the menu's sheet below shows one row as well.
                               frm.btn_削除.PerformClick()
                               Assert.Equal("削除の確認", box())
                               Assert.Equal(1, frm.dgv_従業員.Rows.Count)
                               Assert.Equal(1, CInt(frm.dgv_従業員.Rows(0).Cells(0).Value))
                           End Using
                           Using m As New MenuDriver(db, #6/1/2024#)
                               m.Call("Set_Data")
                               Assert.Equal(1, m.Menu.spd_Info.ActiveSheet.RowCount)
                           End Using
                       End Using
                   End Sub)
    End Sub

    ''' <summary>A leaver's last grant is the last grant date on or before leaving, and the menu makes none after it.</summary>
    <Fact>
    Public Sub 登録_Leaver_LastGrantBeforeLeaving()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)
                           db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給付与条件CD=2,有給一斉付与日=1001")   ' 初年度基準, 10月1日
                           Using frm = Open(db)
                               ' The employee joined 2012/05/16 and leaves 2023/03/31. The last 1
                               ' October on or before leaving is 2022/10/01, and the next-grant
                               ' label stays blank.
                               Fill(frm, 3, "佐藤", 20120516)
                               For Each c In {("年", 2023), ("月", 3), ("日", 31)}
                                   Ctl(Of ClassicComboBox)(frm, "cmb_退職日付_" & c.Item1).Value = c.Item2
                               Next
                               Assert.Equal({"2022/10/01", ""}, {Ctl(Of Label)(frm, "lbl_前回付与日1").Text, Ctl(Of Label)(frm, "lbl_次回付与日").Text})
                               frm.btn_登録.PerformClick()
                           End Using
                           Using m As New MenuDriver(db, #6/1/2024#)
                               m.Menu.rdo_絞込条件2.Checked = True
                               m.Call("Set_Data")
                               ' The menu, switched to its second filter, lists the leaver with
                               ' the 2022/10/01 grant of 20 days.
                               Assert.Equal({"3", "22/10/01", "20"}, {m.Cell(0, 2), m.Cell(0, 7), m.Cell(0, 8)})
                           End Using
                           ' No leave row is dated after the leaving day.
                           Assert.Equal(0, Rows(db, "SELECT * FROM D_10_有給情報 WHERE 日付>20230331").Count)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>The menu's 従業員入力 opens the form on the menu's database, company and date.</summary>
    <Fact>
    Public Sub Menu_従業員入力_OpensTheFormOnTheMenusData()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)
                           db.Add社員(1, 20200401, 5, 8, 0)
                           Dim intRows As Integer, str前回 As String = ""
                           ' Acts on the employee form the menu opens modally. It records the grid
                           ' size and the label for a new employee who joined 2020/04/01, then
                           ' cancels and closes so the menu's call can return.
                           Dim opened = Answer(Sub(frm)
                                                   Dim emp = CType(frm, frmYKU9100_従業員入力)
                                                   intRows = emp.dgv_従業員.Rows.Count
                                                   Fill(emp, 2, "佐藤", 20200401)
                                                   str前回 = Ctl(Of Label)(emp, "lbl_前回付与日2").Text
                                                   emp.btn_入力取消.PerformClick()
                                                   emp.Close()
                                               End Sub)
                           Using m As New MenuDriver(db, #6/1/2024#)
                               ' The click handler is called directly and blocks until the
                               ' answering action has closed the modal form.
                               m.Call("btn_従業員入力_Click", Nothing, EventArgs.Empty)
                           End Using
                           Assert.StartsWith("従業員入力", opened())
                           ' The form saw the menu's single employee and its date 2024/06/01,
                           ' since 2023/10/01 is the last grant before that date.
                           Assert.Equal({1, "2023/10/01"}, {CObj(intRows), str前回})
                       End Using
                   End Sub)
    End Sub
End Class
