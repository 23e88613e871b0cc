Imports System.Reflection
Imports System.Windows.Forms

''' <summary>frmYKU0015_個別有給入力 driven through its own controls and handlers.</summary>
Public Class LeaveFormTests

    ''' <summary>
    ''' Company 1 (本年から, 1日/半日/時間 allowed) and employee 1 (8 h a day) with a grant of
    ''' 2 days carried and 本年 days on 20240401, his 最新付与日; the form shown for June 2024.
    ''' </summary>
    Private Shared Function Open(db As TestDb, dec本年 As Decimal) As frmYKU0015_個別有給入力
        db.Add会社(1)
        db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給付与方法_1日=1,有給付与方法_半日=1")
        db.Add社員(1, 20231001, 5, 8, 0)
        db.ICF.ExecQuery("UPDATE M_09_社員 SET 最新付与日=20240401")
        db.Add有給(1, 20240401, 2, 0, 2, dec本年)
        Dim frm As New frmYKU0015_個別有給入力
        frm.ConectionString = db.ConnectionString
        frm.会社CD = 1
        frm.システム日付 = #6/15/2024#
        frm.Show()
        Return frm
    End Function

    ''' <summary>Runs act, closing each message box it opens; returns how many there were.</summary>
    Private Shared Function CloseMsgBoxes(act As Action) As Integer
        Dim closed As New HashSet(Of Form)
        Dim blnEnd As Boolean = False
        Dim watcher As New Threading.Thread(
            Sub()
                Do Until blnEnd
                    Try
                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso closed.Add(f) Then f.BeginInvoke(New Action(AddressOf f.Close))
                        Next
                    Catch ex As InvalidOperationException        ' the list changed meanwhile
                    End Try
                    Threading.Thread.Sleep(50)
                Loop
            End Sub)
        watcher.IsBackground = True
        watcher.Start()
        act()
        blnEnd = True
        watcher.Join()
        Return closed.Count
    End Function

    Private Shared Function 使用行(db As TestDb) As DataTable
        ' The menu's list (Set_使用状況表示) reads these from the employee's 最新付与日 on.
        Return db.ICF.GetQueryDataSet("SELECT 日付,有給種別CD,使用日数,使用時間数 FROM D_10_有給情報 WHERE 会社CD=1 AND 日付>=20240401" &
                                      " AND 削除済FLG=0 AND 社員No=1 AND DATA区分 IN(3,4,1) ORDER BY 日付,DATA区分", "t_Tmp").Tables(0)
    End Function

    <Fact>
    Public Sub Register_WritesTheMonthsUseAndTheBalanceDrops()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim frm = Open(db, 10)
                           ' From the grid: employee 1 is its only row.
                           Dim click = GetType(frmYKU0015_個別有給入力).GetMethod("dgv_従業員_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                           click.Invoke(frm, {frm.dgv_従業員, New DataGridViewCellEventArgs(0, 0)})
                           Assert.Equal("山田", frm.lbl_氏名.Text)
                           Assert.Equal("2024年06月分", frm.lbl_給与年月.Text)
                           Assert.Equal("12日", frm.lbl_有給残日数.Text)
                           ' June 2024 starts on a Saturday (slot 7): the 3rd to the 5th are slots 9 to 11.
                           Assert.True(frm.pic_Gray6.Visible)
                           Assert.Equal("3", frm.lbl_Day9.Text)
                           frm.cmb_Day9.SelectedItem = "1日"
                           frm.cmb_Day10.SelectedItem = "半日"
                           frm.cmb_Day11.SelectedItem = "2H"
                           frm.btn_登録.PerformClick()
                           frm.btn_登録.PerformClick()             ' again: replaces, not doubles

                           Dim rows = 使用行(db)
                           Assert.Equal({"20240603:24:1:0", "20240604:12:0.5:0", "20240605:2:0:2"},
                                        rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray)).ToArray())
                           ' 12 days less 1.5 days less 2 h, which borrow one 8 h day: 9.5 days and 6 h.
                           Dim cls As New cls_有給管理
                           cls.ConnectionString = db.ConnectionString
                           cls.会社CD = 1
                           cls.社員No = 1
                           Dim 前年 As Decimal, 本年 As Decimal, 時間 As Decimal
                           cls.Get_指定日残(20240630, 前年, 本年, 時間, True)
                           Assert.Equal({2D, 7.5D, 6D}, {前年, 本年, 時間})
                           Assert.Equal({"9.5日", "6時間", "1.5日 2時間"}, {frm.lbl_有給残日数.Text, frm.lbl_有給残時間.Text, frm.lbl_使用日数.Text})
                           Assert.Equal("2H", frm.cmb_Day11.Text)

                           ' A mark not registered is dropped by 入力取消.
                           frm.cmb_Day12.SelectedItem = "1日"
                           frm.btn_入力取消.PerformClick()
                           Assert.Equal("", frm.cmb_Day12.Text)
                           frm.Close()
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub UnknownEmployeeNumber_IsRefused()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim frm = Open(db, 10)
                           frm.txt_社員番号.Value = 999
                           Dim leave = GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance)
                           Assert.Equal(1, CloseMsgBoxes(Sub() leave.Invoke(frm.txt_社員番号, {EventArgs.Empty})))
                           Assert.Equal("", frm.lbl_氏名.Text)
                           Assert.Null(frm.txt_社員番号.Value)
                           Assert.False(frm.cmb_Day9.Enabled)
                           ' Nothing to register for.
                           Assert.Equal(1, CloseMsgBoxes(Sub() frm.btn_登録.PerformClick()))
                           Assert.Equal(0, 使用行(db).Rows.Count)
                           frm.Close()
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub MoreThanTheBalance_IsRefused()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim frm = Open(db, 0)                  ' only the 2 carried days
                           frm.txt_社員番号.Value = 1
                           frm.btn_更新.PerformClick()
                           frm.cmb_Day9.SelectedItem = "1日"
                           frm.cmb_Day10.SelectedItem = "1日"
                           frm.btn_登録.PerformClick()
                           Assert.Equal(2, 使用行(db).Rows.Count)
                           ' One hour more is over: refused, and the two days stay as they were.
                           frm.cmb_Day11.SelectedItem = "1H"
                           Assert.Equal(1, CloseMsgBoxes(Sub() frm.btn_登録.PerformClick()))
                           Assert.Equal(2, 使用行(db).Rows.Count)
                           Assert.Equal("", frm.cmb_Day11.Text)
                           Assert.Equal("0日", frm.lbl_有給残日数.Text)
                           frm.Close()
                       End Using
                   End Sub)
    End Sub
End Class
