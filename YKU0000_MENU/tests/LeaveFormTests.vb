Imports System.Reflection
Imports System.Windows.Forms

''' <summary>frmYKU0015_個別有給入力 driven through its own controls and handlers.</summary>
Public Class LeaveFormTests

    ''' <summary>
    ''' Company 1 (本年から, 1日/半日/時間 allowed) and employee 1 (8 h a day) with a grant of 2 days
    ''' carried and 本年 days on 20240401, his 最新付与日.
    ''' </summary>
    Private Shared Sub Add有給(db As TestDb, dec本年 As Decimal)
        db.Add会社(1)
        db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給付与方法_1日=1,有給付与方法_半日=1")
        db.Add社員(1, 20231001, 5, 8, 0)
        db.ICF.ExecQuery("UPDATE M_09_社員 SET 最新付与日=20240401")
        db.Add有給(1, 20240401, 2, 0, 2, dec本年)
    End Sub

    ''' <summary>The form on db for June 2024, shown (Load has run).</summary>
    Private Shared Function Open(db As TestDb) As frmYKU0015_個別有給入力
        Dim frm As New frmYKU0015_個別有給入力
        frm.ConectionString = db.ConnectionString
        frm.会社CD = 1
        frm.システム日付 = #6/15/2024#
        frm.Show()
        Return frm
    End Function

    Private Shared Function 使用行(db As TestDb) As String()
        Return (From r As DataRow In db.ICF.GetQueryDataSet("SELECT 日付,有給種別CD,使用日数,使用時間数 FROM D_10_有給情報 WHERE DATA区分=3 ORDER BY 日付", "t_Tmp").Tables(0).Rows
                Select String.Join(":", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub FromTheMenu_ThreeDaysRegistered_TheListShowsThemAndTheRest()
        Using db As New TestDb
            Add有給(db, 10)
            Dim lst一覧 As New List(Of String)
            MenuDriver.RunAnswering(
                Sub()
                    ' The menu made and shown on this thread, so that its 更新 answers PerformClick.
                    Using m As New MenuDriver(db, #6/15/2024#)
                        m.SetLocal("blnFirst", False)          ' its start has run
                        m.Menu.Show()
                        m.Call("btn_有給個別入力_Click", Nothing, EventArgs.Empty)
                        For Each intCol In {13, 14, 15, 16, 54, 55, 56, 57}
                            lst一覧.Add(m.Cell(0, intCol))
                        Next
                    End Using
                End Sub,
                Function(frm)
                    Dim f = CType(frm, frmYKU0015_個別有給入力)
                    ' Employee 1 picked in the grid, its only row.
                    MenuDriver.CallOn(f, "dgv_従業員_CellClick", f.dgv_従業員, New DataGridViewCellEventArgs(0, 0))
                    Assert.Equal({"山田", "2024年06月分", "12日"}, {f.lbl_氏名.Text, f.lbl_給与年月.Text, f.lbl_有給残日数.Text})
                    ' June 2024 starts on a Saturday (slot 7): the 3rd to the 5th are slots 9 to 11.
                    Assert.True(f.pic_Gray6.Visible)
                    Assert.Equal("3", f.lbl_Day9.Text)
                    f.cmb_Day9.SelectedItem = "1日"
                    f.cmb_Day10.SelectedItem = "半日"
                    f.cmb_Day11.SelectedItem = "2H"
                    f.btn_登録.PerformClick()
                    f.btn_登録.PerformClick()                    ' again: replaces, not doubles
                    Assert.Equal({"9.5日", "6時間", "1.5日 2時間", "2H"}, {f.lbl_有給残日数.Text, f.lbl_有給残時間.Text, f.lbl_使用日数.Text, f.cmb_Day11.Text})
                    ' A mark not registered is dropped by 入力取消.
                    f.cmb_Day12.SelectedItem = "1日"
                    f.btn_入力取消.PerformClick()
                    Assert.Equal("", f.cmb_Day12.Text)
                    f.btn_閉じる.PerformClick()
                    Return True
                End Function)
            Assert.Equal({"20240603:24:1:0", "20240604:12:0.5:0", "20240605:2:0:2"}, 使用行(db))
            ' 12 days less 1.5 days less 2 h, which borrow one 8 h day: 9.5 days and 6 h.
            Dim cls As New cls_有給管理
            cls.ConnectionString = db.ConnectionString
            cls.会社CD = 1
            cls.社員No = 1
            Dim 前年 As Decimal, 本年 As Decimal, 時間 As Decimal
            cls.Get_指定日残(20240630, 前年, 本年, 時間, True)
            Assert.Equal({2D, 7.5D, 6D}, {前年, 本年, 時間})
            ' The menu's list, read again when the form closed: the three uses, used, remaining.
            Assert.Equal({"6/3" & vbNewLine & "1日", "6/4" & vbNewLine & "半日", "6/5" & vbNewLine & "2H", "", "1.5", "2", "9.5", "6"}, lst一覧)
        End Using
    End Sub

    <Fact>
    Public Sub UnknownEmployeeNumber_IsRefused()
        Using db As New TestDb
            Add有給(db, 10)
            Dim boxes As New List(Of String)
            MenuDriver.RunAnswering(
                Sub()
                    Dim frm = Open(db)
                    frm.txt_社員番号.Value = 999
                    MenuDriver.CallOn(frm.txt_社員番号, "OnLeave", EventArgs.Empty)
                    Assert.Equal(1, boxes.Count)
                    Assert.Equal("", frm.lbl_氏名.Text)
                    Assert.Null(frm.txt_社員番号.Value)
                    Assert.False(frm.cmb_Day9.Enabled)
                    frm.btn_登録.PerformClick()               ' nothing to register for
                    Assert.Equal(2, boxes.Count)
                    frm.Close()
                End Sub,
                Function(f)
                    boxes.Add(f.Text)
                    Return MenuDriver.Close(f)
                End Function)
            Assert.Equal({"確認", "確認"}, boxes)
            Assert.Empty(使用行(db))
        End Using
    End Sub

    <Fact>
    Public Sub MoreThanTheBalance_IsRefused()
        Using db As New TestDb
            Add有給(db, 0)                                     ' only the 2 carried days
            Dim intBoxes As Integer = 0
            MenuDriver.RunAnswering(
                Sub()
                    Dim frm = Open(db)
                    frm.txt_社員番号.Value = 1
                    frm.btn_更新.PerformClick()
                    frm.cmb_Day9.SelectedItem = "1日"
                    frm.cmb_Day10.SelectedItem = "1日"
                    frm.btn_登録.PerformClick()
                    Assert.Equal(0, intBoxes)
                    ' One hour more is over: refused, the two days stay as they were and the
                    ' marks on screen to be corrected.
                    frm.cmb_Day11.SelectedItem = "1H"
                    frm.btn_登録.PerformClick()
                    Assert.Equal(1, intBoxes)
                    Assert.Equal({"1H", "0日"}, {frm.cmb_Day11.Text, frm.lbl_有給残日数.Text})
                    frm.Close()
                End Sub,
                Function(f)
                    intBoxes += 1
                    Return MenuDriver.Close(f)
                End Function)
            Assert.Equal({"20240603:24:1:0", "20240604:24:1:0"}, 使用行(db))
        End Using
    End Sub
End Class
