''' <summary>The leave ledgers (rptYKU0810, rptYKU0811) and the under-5-days list (rptYKU0830), run by the engine.</summary>
Public Class ReportTests

    ''' <summary>Company (本年から) and employees 1 and 2 (8 h a day) with a grant on 20240401: 繰越 2, 本年 10.</summary>
    Private Shared Sub Add付与(db As TestDb)
        ' Company 1 is set up with 有給取得条件CD 1, so days taken are drawn from the current year's
        ' grant before the carried-over days.
        db.Add会社(1)
        For int社員No As Integer = 1 To 2
            ' Both employees joined 20231001, work 5 days a week and 8 h 0 min a day, so 4 h
            ' counts as half a day.
            db.Add社員(int社員No, 20231001, 5, 8, 0)
            ' Sets the employee's latest grant date to the date of the grant row added below.
            db.ICF.ExecQuery("UPDATE M_09_社員 SET 最新付与日=20240401 WHERE 社員No=?", int社員No)
            ' The grant row holds 2 carried-over days and 10 days for this year.
            db.Add有給(int社員No, 20240401, cls_YKU.EN_有給DATA区分CD.e付与DATA, 0, 2, 10)
        Next
    End Sub

    ''' <summary>A usage row as frmYKU0015 writes it.</summary>
    Private Shared Sub Add使用(db As TestDb, int社員No As Integer, int日付 As Integer, int種別 As Integer, dbl日数 As Double, dbl時間 As Double)
        ' 連番 is always 1, so each usage row for an employee is told apart by its date.
        db.ICF.ExecQuery("INSERT INTO D_10_有給情報 (会社CD,日付,DATA区分,社員No,連番,有給種別CD,使用日数,使用時間数) VALUES (1,?,?,?,1,?,?,?)",
                         int日付, CInt(cls_YKU.EN_有給DATA区分CD.e有給利用DATA), int社員No, int種別, dbl日数, dbl時間)
    End Sub

    ''' <summary>
    ''' The system date is 2025/03/31, the last day of the leave year that starts at the 20240401
    ''' grant.
    ''' </summary>
    Private Shared Function New0810(db As TestDb, str選択社員 As String) As rptYKU0810_有給管理簿_個人
        Dim rpt As New rptYKU0810_有給管理簿_個人
        rpt.ConnectionString = db.ConnectionString
        rpt.会社CD = 1
        rpt.選択社員 = str選択社員
        rpt.システム日付 = #3/31/2025#
        Return rpt
    End Function

    ''' <summary>
    ''' Month index 1 is April, so 20240502 lands in DATA2_2 and 20250320 in DATA12_20.
    ''' </summary>
    <Fact>
    Public Sub Ledger0810_MarksDaysAndTotalsOnePagePerEmployee()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add付与(db)
                           Add使用(db, 1, 20240410, cls_YKU.EN_有給種別CD.e1日, 1, 0)
                           Add使用(db, 1, 20240415, cls_YKU.EN_有給種別CD.e半日, 0.5, 0)
                           ' At 8 h a day, 4 h counts as 0.5 day, which is why 消化状況2 is 0.5.
                           Add使用(db, 1, 20240502, cls_YKU.EN_有給種別CD.e4H, 0, 4)
                           Add使用(db, 1, 20250320, cls_YKU.EN_有給種別CD.e1日, 1, 0)
                           Add使用(db, 1, 20250401, cls_YKU.EN_有給種別CD.e1日, 1, 0)     ' the next year: not in this ledger
                           Dim rpt = New0810(db, "1;2")
                           rpt.Run()
                           Assert.False(rpt.NoPrintData)
                           Dim tbl = CType(rpt.DataSource, DataTable)
                           ' Employee 2 has no usage but still gets a row and a page.
                           Assert.Equal(2, tbl.Rows.Count)
                           Assert.Equal(2, rpt.Document.Pages.Count)
                           Dim r = tbl.Rows(0)
                           Assert.Equal("2024年04月01日", r("年度開始"))
                           Assert.Equal("2025年03月31日", r("年度終了"))
                           Assert.Equal("4月", r("月名1"))
                           Assert.Equal("3月", r("月名12"))
                           Assert.Equal("〇", r("DATA1_10"))
                           Assert.Equal("半", r("DATA1_15"))
                           Assert.Equal("4H", r("DATA2_2"))
                           Assert.Equal("〇", r("DATA12_20"))
                           Assert.Equal(DBNull.Value, r("DATA1_1"))
                           Assert.Equal(1.5D, CDec(r("消化状況1")))
                           Assert.Equal(0.5D, CDec(r("消化状況2")))
                           Assert.Equal(1D, CDec(r("消化状況12")))
                           Assert.Equal(3D, CDec(r("消化状況合計")))
                           ' At the grant 2 + 10; at the year's end 2.5 days and 4 h taken from this year's days.
                           Assert.Equal(12D, CDec(r("今年度合計")))
                           Assert.Equal(2D, CDec(r("今年度残日数_前年")))
                           ' 10 − 1 − 0.5 − 1 leaves 7.5 days; the 4 h then break one more day,
                           ' leaving 6.5 days and 4 h. The carried-over 2 days stay untouched.
                           Assert.Equal(6.5D, CDec(r("今年度残日数_本年")))
                           Assert.Equal(4D, CDec(r("今年度残日数_残時間数")))
                           Assert.Equal(0D, CDec(tbl.Rows(1)("消化状況合計")))
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' This report gets no system date, unlike New0810.
    ''' </summary>
    <Fact>
    Public Sub Ledger0811_TwelveMonthRowsOnePagePerEmployee()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add付与(db)
                           Add使用(db, 2, 20240702, cls_YKU.EN_有給種別CD.e1日, 1, 0)
                           Dim rpt As New rptYKU0811_有給管理簿_個人
                           rpt.ConnectionString = db.ConnectionString
                           rpt.会社CD = 1
                           rpt.選択社員 = "1;2"
                           rpt.Run()
                           Dim tbl = CType(rpt.DataSource, DataTable)
                           ' Each employee gets 12 month rows, 24 in all: employee 1 fills rows
                           ' 0–11 and employee 2 rows 12–23.
                           Assert.Equal(24, tbl.Rows.Count)
                           Assert.Equal(2, rpt.Document.Pages.Count)
                           ' Row 15 is employee 2's fourth month, July, and the 20240702 usage
                           ' marks its DATA2 day column.
                           Assert.Equal("7月", tbl.Rows(15)("月名"))
                           Assert.Equal("〇", tbl.Rows(15)("DATA2"))
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub NoEmployee_NoPrintData()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add付与(db)
                           ' No employee 9 exists, so nothing is selected.
                           Dim rpt = New0810(db, "9")
                           rpt.Run()
                           Assert.True(rpt.NoPrintData)
                           Assert.Equal(0, rpt.Document.Pages.Count)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' Employee 1 takes 3 days and employee 2 takes 5, so only employee 1 is still under 5 days by
    ''' 20241101.
    ''' </summary>
    <Fact>
    Public Sub Under5Days0830_ListsThreeDaysTakenLeavesOutFive()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Add付与(db)
                           For intDay As Integer = 1 To 5
                               ' 20240500 + intDay gives the dates 20240501 to 20240505.
                               If intDay <= 3 Then Add使用(db, 1, 20240500 + intDay, cls_YKU.EN_有給種別CD.e1日, 1, 0)
                               Add使用(db, 2, 20240500 + intDay, cls_YKU.EN_有給種別CD.e1日, 1, 0)
                           Next
                           Dim rpt As New rptYKU0830_有給未消化一覧
                           rpt.ConnectionString = db.ConnectionString
                           rpt.会社CD = 1
                           rpt.指定日 = 20241101
                           rpt.システム日付 = #11/1/2024#
                           rpt.Run()
                           Assert.False(rpt.NoPrintData)
                           Dim tbl = CType(rpt.DataSource, DataTable)
                           Assert.Equal(1, tbl.Rows.Count)
                           Assert.Equal(1, tbl.Rows(0)("社員No"))
                           Assert.Equal(3D, CDec(tbl.Rows(0)("累計使用日数")))
                           ' 未消化日数 is the 5 days required minus the 3 days taken, which is 2.
                           Assert.Equal(2D, CDec(tbl.Rows(0)("未消化日数")))
                       End Using
                   End Sub)
    End Sub
End Class
