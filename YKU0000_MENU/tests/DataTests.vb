Imports System.IO

''' <summary>The data layer through the program's own classes, each test on a fresh database.</summary>
Public Class DataTests

    ''' <summary>
    ''' Builds the leave class on the test database for company 1. Callers set 社員No and 最終付与日
    ''' themselves before calling the grant methods.
    ''' </summary>
    Private Shared Function New有給(db As TestDb) As cls_有給管理
        Dim cls As New cls_有給管理
        cls.ConnectionString = db.ConnectionString
        cls.会社CD = 1
        Return cls
    End Function

    <Fact>
    Public Sub FreshDatabase_HasTheWorkRowsAndNoLogSwitch()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           ' The menu opens its upgrade dialog while MAX(作業ID) < 5.
                           Dim ds = db.ICF.GetQueryDataSet("SELECT MAX(作業ID) AS 最大値 FROM S_03_作業管理 ;", "t_Tmp")
                           ' Val of the column text gives a Double, so the expected 62 is written
                           ' as 62.0. A fresh database already holds work rows up to 62, past the
                           ' threshold of 5, so the upgrade dialog would not open.
                           Assert.Equal(62.0, Val(ds.Tables(0).Rows(0)("最大値").ToString))
                           ' Without a 作業区分=43 row, LogWrite writes nothing.
                           Dim log As New cls_Log
                           log.ConnectionString = db.ConnectionString
                           log.LogWrite(1, "山田", cls_Log.EN_処理ID.eログイン, "mdl", "sql", "作業")
                           Assert.Equal(0, db.ICF.GetQueryDataSet("SELECT * FROM S_99_LOG", "t_Tmp").Tables(0).Rows.Count)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub SYSDATA_RoundTrip()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim yku As New cls_YKU
                           yku.ConectionString = db.ConnectionString
                           Assert.Equal("", yku.Get_SYSDATA(cls_YKU.EN_SYSDATA.eDEBUG日付))
                           ' Saving the same key twice must overwrite. The second value is what
                           ' reads back, and S_98_SYSTEMDATA still holds a single row.
                           yku.Save_SYSDATA(cls_YKU.EN_SYSDATA.eDEBUG日付, "20240401")
                           yku.Save_SYSDATA(cls_YKU.EN_SYSDATA.eDEBUG日付, "20250101")
                           Assert.Equal("20250101", yku.Get_SYSDATA(cls_YKU.EN_SYSDATA.eDEBUG日付))
                           Assert.Equal(1, db.ICF.GetQueryDataSet("SELECT * FROM S_98_SYSTEMDATA", "t_Tmp").Tables(0).Rows.Count)
                           ' A single quote comes back as the full-width ’.
                           yku.Save_SYSDATA(cls_YKU.EN_SYSDATA.e従業員有給取得状況一覧_備考, "山田's 備考")
                           Assert.Equal("山田’s 備考", yku.Get_SYSDATA(cls_YKU.EN_SYSDATA.e従業員有給取得状況一覧_備考))
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub LogFile_IniRoundTrip()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim log As New cls_Log
                           ' The 設定 folder is absent in a fresh test folder, so the File.Exists
                           ' check below proves the write made both the folder and the file.
                           log.FilePath = db.Folder & "\設定"          ' made by LogFileWrite
                           Const INI As String = "環境設定.ini"
                           log.LogFileWrite("0000", "表示順", "3", INI)
                           log.LogFileWrite("MENU", "MDB", "C:\pellalin\有給\Holiday.mdb", INI)
                           ' Writing 表示順 again, after another section was added, replaces the
                           ' value in place, so the reads below give 4 and not the first 3.
                           log.LogFileWrite("0000", "表示順", "4", INI)
                           Assert.True(File.Exists(Path.Combine(db.Folder, "設定", INI)))
                           Assert.Equal("4", log.LogFileRead("0000", "表示順", "", INI))
                           ' With an Integer default, the same entry comes back as the number 4
                           ' rather than the text "4".
                           Assert.Equal(4, log.LogFileRead("0000", "表示順", 0, INI))
                           Assert.Equal("C:\pellalin\有給\Holiday.mdb", log.LogFileRead("MENU", "MDB", "", INI))
                           ' A key missing from an existing section gives back whatever default is
                           ' passed, text or number.
                           Assert.Equal("既定", log.LogFileRead("MENU", "無い", "既定", INI))
                           Assert.Equal(7, log.LogFileRead("MENU", "無い", 7, INI))
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub 会社_Read()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim cmp As New cls_YKU会社
                           cmp.ConnectionString = db.ConnectionString
                           cmp.会社CD = 1
                           ' Read(0) fails while M_01_会社 has no row for 会社CD 1.
                           Assert.False(cmp.Read(0))
                           ' The argument becomes the 有給取得条件CD: 2 reads back as e繰越から. The other
                           ' columns give 入社日基準, hour grants on, day grants off and a 7 h 30 min
                           ' day.
                           db.Add会社(2)
                           Assert.True(cmp.Read(0))
                           Assert.Equal("テスト商事", cmp.会社名)
                           Assert.Equal(cls_YKU会社.EN_有給取得方法.e繰越から, cmp.有給取得方法)
                           Assert.Equal(cls_YKU会社.EN_付与タイミング.e入社日基準, cmp.有給付与タイミング)
                           Assert.True(cmp.有給付与_時間)
                           Assert.False(cmp.有給付与_1日)
                           ' The company's working day of 7 h 30 min comes back as 7.5 hours.
                           Assert.Equal(7.5D, cmp.Get_所定労働時間値())
                           ' Setting 削除済FLG, without removing the row, is enough for Read to fail
                           ' again.
                           db.ICF.ExecQuery("UPDATE M_01_会社 SET 削除済FLG=1 WHERE 会社CD=?", 1)
                           Assert.False(cmp.Read(0))
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub 会社_Cacl_日数計算マイナス()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           Dim cmp As New cls_YKU会社
                           cmp.ConnectionString = db.ConnectionString
                           cmp.会社CD = 1
                           Dim 前年 As Decimal, 本年 As Decimal
                           ' No company read: the carry-over goes first.
                           前年 = 5 : 本年 = 3 : cmp.Cacl_日数計算マイナス(前年, 本年, 2)
                           Assert.Equal({3D, 3D}, {前年, 本年})
                           db.Add会社(1)                              ' 本年から
                           cmp.Read(0)
                           前年 = 5 : 本年 = 3 : cmp.Cacl_日数計算マイナス(前年, 本年, 2)
                           ' With 本年から, the 2 days come out of this year's 3, leaving 5 carried
                           ' and 1.
                           Assert.Equal({5D, 1D}, {前年, 本年})
                           前年 = 5 : 本年 = 3 : cmp.Cacl_日数計算マイナス(前年, 本年, 4)
                           ' This year's 3 cannot cover 4 days, so it drops to 0 and the 1 day
                           ' left over comes out of the carried 5, giving 4.
                           Assert.Equal({4D, 0D}, {前年, 本年})
                           db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給取得条件CD=?", 2)   ' 繰越から
                           cmp.Read(0)
                           前年 = 5 : 本年 = 3 : cmp.Cacl_日数計算マイナス(前年, 本年, 7)
                           ' With 繰越から and 7 days, the carried 5 are used up first and the
                           ' remaining 2 come out of this year's 3, leaving 0 and 1.
                           Assert.Equal({0D, 1D}, {前年, 本年})
                       End Using
                   End Sub)
    End Sub

    ' Statutory grant table as coded; joined 2020/04/01, so grants fall on 1 October from 2020.
    <Theory>
    <InlineData(20200401, 5, 40, 10)>
    <InlineData(20201001, 5, 40, 10)>
    <InlineData(20211001, 5, 40, 11)>
    <InlineData(20221001, 5, 40, 12)>
    <InlineData(20231001, 5, 40, 14)>
    <InlineData(20251001, 5, 40, 18)>
    <InlineData(20261001, 5, 40, 20)>
    <InlineData(20301001, 5, 40, 20)>
    <InlineData(20201001, 4, 32, 10)>
    <InlineData(20201001, 4, 28, 7)>
    <InlineData(20241001, 4, 28, 12)>
    <InlineData(20271001, 4, 28, 15)>
    <InlineData(20211001, 3, 21, 6)>
    <InlineData(20231001, 2, 14, 5)>
    <InlineData(20261001, 1, 7, 3)>
    <InlineData(20201001, 0, 20, 0)>
    Public Sub Get_付与日数(int最終付与日 As Integer, int週日数 As Integer, int週時間 As Integer, intExpected As Integer)
        ' No database is touched: the result depends only on the join date, 最終付与日 and the weekly
        ' days and hours. For 5 days and 40 h the grants run 10, 11, 12, 14 and so on, and stay at
        ' 20 from 20261001. With 4 days, 32 h gets the full 10 on 20201001 but 28 h only 7, and 0
        ' days give nothing.
        Dim cls As New cls_有給管理
        cls.最終付与日 = int最終付与日
        Assert.Equal(intExpected, cls.Get_付与日数(#4/1/2020#, int週日数, int週時間))
    End Sub

    <Fact>
    Public Sub Get_付与回数_CountsGrantDatesBeforeTheLastGrant()
        Dim cls As New cls_有給管理
        Dim count = Function(int最終付与日 As Integer)
                        cls.最終付与日 = int最終付与日
                        Return cls.Get_付与回数(#4/1/2020#)
                    End Function
        ' The lambda resets 最終付与日 on the shared instance before each call. The join date gives 0,
        ' the first grant date 20201001 gives 1, the day after gives 2, and 20261001 gives 7.
        Assert.Equal(0, count(20200401))
        Assert.Equal(1, count(20201001))
        Assert.Equal(2, count(20201002))
        Assert.Equal(7, count(20261001))
    End Sub

    <Fact>
    Public Sub Create_付与DATA_CarriesTheRestAndGrantsTheNextDays()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           ' The arguments are number, join date, weekly days, then the day length
                           ' in hours and minutes; this employee works 8 h 0 min.
                           db.Add会社(1)                              ' 本年から, 7 h 30 min a day
                           db.Add社員(1, 20200401, 5, 8, 0)
                           db.Add有給(1, 20201001, 2, 0, 0, 10)       ' first grant: 10 days
                           ' These DATA区分 3 rows are uses whose code is 24 for a whole day, 12 for
                           ' a half day and otherwise a count of hours. The use dated 20211001
                           ' falls on the grant day itself and is not in the used total.
                           For Each row In {(20201101, 24), (20201201, 24), (20210105, 24), (20210210, 12),
                                            (20210301, 2), (20210401, 7), (20211001, 24)}
                               db.Add有給(1, row.Item1, 3, row.Item2)
                           Next
                           Dim cls = New有給(db)
                           cls.社員No = 1
                           cls.氏名 = "山田"
                           ' 最終付与日 names the grant to create. Create_付与DATA sums the uses before
                           ' that date and writes a single DATA区分 2 row on it.
                           cls.最終付与日 = 20211001
                           Assert.True(cls.Create_付与DATA())

                           ' Used before 20211001: 3.5 days and 9 h, which is 4.5 days and 1 h at the
                           ' employee's 8 h. The rest, 10 - 4.5 days less 1 h, borrows a day of the
                           ' company's 7 h 30 min: 4.5 days 6.5 h carried; the second grant is 11 days.
                           Dim r = db.ICF.GetQueryDataSet("SELECT * FROM D_10_有給情報 WHERE 日付=? AND DATA区分=?", "t_Tmp", 20211001, 2).Tables(0)
                           Assert.Equal(1, r.Rows.Count)
                           Dim got = From c In {"連番", "繰越使用日数", "繰越使用時間", "繰越残日数", "繰越残時間", "本年残日数", "本年残時間"}
                                     Select Val(r.Rows(0)(c).ToString)
                           Assert.Equal({1, 4.5, 1, 4.5, 6.5, 11, 0}, got.ToArray())
                           Dim s = db.ICF.GetQueryDataSet("SELECT 最新付与日,次回付与日 FROM M_09_社員 WHERE 社員No=1", "t_Tmp").Tables(0).Rows(0)
                           ' The employee master is moved on: the new grant becomes 最新付与日, and the
                           ' next one falls a year later.
                           Assert.Equal({20211001, 20221001}, {CInt(s("最新付与日")), CInt(s("次回付与日"))})
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub Update_付与DATA_EndsForAnEmployeeWithNoDayLength()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)                              ' 本年から
                           ' This employee's day length is 0 h 0 min, so hours owed can never be
                           ' turned into a borrowed day.
                           db.Add社員(1, 20200401, 5, 0, 0)
                           db.Add有給(1, 20201001, 2, 0, 0, 10)
                           db.Add有給(1, 20211001, 2, 0, 0, 11)
                           db.Add有給(1, 20210105, 3, 3)               ' 3 h
                           Dim cls = New有給(db)
                           cls.社員No = 1
                           ' Both 取得条件CD values run over the same rows and must give the same
                           ' result. 最終付与日 is set again before each pass.
                           For Each int取得条件CD In {1, 2}           ' 本年から, 繰越から
                               db.ICF.ExecQuery("UPDATE M_01_会社 SET 有給取得条件CD=?", int取得条件CD)
                               cls.最終付与日 = 20211001
                               Assert.True(cls.Update_付与DATA())
                               ' No day to borrow: the 3 h stay owed.
                               Dim r = db.ICF.GetQueryDataSet("SELECT 繰越残日数,繰越残時間 FROM D_10_有給情報 WHERE 日付=? AND DATA区分=?", "t_Tmp", 20211001, 2).Tables(0).Rows(0)
                               Assert.Equal({10.0, -3.0}, {Val(r(0).ToString), Val(r(1).ToString)})
                           Next
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub Get_指定日残_TakesTheUseSinceTheLastGrant()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add会社(1)                              ' 本年から
                           db.Add社員(1, 20200401, 5, 8, 0)
                           db.Add有給(1, 20201001, 2, 0, 0, 10)
                           ' The stored 20211001 grant row carries 4.5 days and grants 11; the
                           ' later uses are read against this row.
                           db.Add有給(1, 20211001, 2, 0, 4.5D, 11)
                           db.Add有給(1, 20211001, 3, 24)              ' 1 day
                           db.Add有給(1, 20211201, 3, 12)              ' half a day
                           db.Add有給(1, 20220110, 3, 3)               ' 3 h
                           db.Add有給(1, 20211115, 3, 24)              ' deleted: not counted
                           ' Only the 削除済FLG flag marks the 20211115 use, and that use must then
                           ' be left out of every sum below.
                           db.ICF.ExecQuery("UPDATE D_10_有給情報 SET 削除済FLG=1 WHERE 日付=?", 20211115)
                           Dim cls = New有給(db)
                           cls.社員No = 1
                           Dim 前年 As Decimal, 本年 As Decimal, 時間 As Decimal
                           ' On the grant date: the stored balance.
                           Assert.True(cls.Get_指定日残(20211001, 前年, 本年, 時間, False))
                           Assert.Equal({4.5D, 11D, 0D}, {前年, 本年, 時間})
                           ' 1.5 days used, the hours of the day itself not counted.
                           cls.Get_指定日残(20220110, 前年, 本年, 時間, False)
                           Assert.Equal({4.5D, 9.5D, 0D}, {前年, 本年, 時間})
                           ' Counted: 3 h borrow one 8 h day, 5 h are left.
                           cls.Get_指定日残(20220110, 前年, 本年, 時間, True)
                           Assert.Equal({4.5D, 8.5D, 5D}, {前年, 本年, 時間})
                           ' Grants more than two years back are not read.
                           Assert.True(cls.Get_指定日残(20240115, 前年, 本年, 時間, True))
                           Assert.Equal({0D, 0D, 0D}, {前年, 本年, 時間})
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub Calc_時間計算マイナス_BorrowsWholeDays()
        TestDb.Run(Sub()
                       Using db As New TestDb
                           db.Add社員(1, 20200401, 5, 8, 0)
                           db.Add社員(2, 20200401, 5, 7, 30)
                           Dim cls = New有給(db)
                           ' Calc_時間計算マイナス changes the days and hours passed to it, and the lambda
                           ' hands both back after the call. Its arguments are employee, days,
                           ' hours and hours used.
                           Dim calc = Function(int社員No As Integer, d As Decimal, h As Decimal, intUse As Integer)
                                          cls.Calc_時間計算マイナス(int社員No, d, h, intUse)
                                          Return {d, h}
                                      End Function
                           ' 10 days 2 h less 5 h leaves the hours 3 h short, so one 8 h day is
                           ' borrowed: 2 + 8 − 5 = 5 h, and 9 days remain.
                           Assert.Equal({9D, 5D}, calc(1, 10, 2, 5))
                           Assert.Equal({10D, 0D}, calc(1, 10, 2, 2))
                           ' 17 h against 0 h borrows three 8 h days: 24 − 17 = 7 h, and 10 − 3 =
                           ' 7 days.
                           Assert.Equal({7D, 7D}, calc(1, 10, 0, 17))
                           Assert.Equal({9D, 4D}, calc(2, 10, 0, 3))      ' 4.5 h left, cut to 4
                           ' An employee number of 0, an unknown employee or a negative use each
                           ' leave both values unchanged.
                           Assert.Equal({10D, 2D}, calc(0, 10, 2, 5))     ' no employee number
                           Assert.Equal({10D, 2D}, calc(3, 10, 2, 5))     ' no such employee
                           Assert.Equal({10D, 2D}, calc(1, 10, 2, -1))
                       End Using
                   End Sub)
    End Sub
End Class
