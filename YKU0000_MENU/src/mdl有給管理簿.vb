''' <summary>
''' 有給管理簿（個人別）のデータ作成。rptYKU0810（年間 12ヶ月×31日）と rptYKU0811（1ヶ月1行）が使う。
''' </summary>
Friend Module mdl有給管理簿

    ''' <summary>
    ''' 選択社員（"n;m;k"）の1人1行。年度は最新付与日（なければ入社日）からの1年で、
    ''' 升目 DATA月_日 の月は付与月から数えた暦月（付与日が月の途中なら、1行目の付与日より前の日は
    ''' 年度末の翌年同月の日）。印は 〇=1日、半=半日、nH=n時間（cls_YKU.EN_有給種別CD）。
    ''' 消化状況（月・合計）は日数で、時間は日所定労働時間で日数に換算する。
    ''' 今年度…は付与日の残、今年度残日数_…はシステム日付（年度内のとき、その日の使用を含む）か年度終了日の残。
    ''' cls有給 には ConnectionString と 会社CD を設定しておくこと。
    ''' </summary>
    Friend Function Get_有給管理簿DATA(clsICF As cls_PelnotraCommonFunction, cls有給 As cls_有給管理, int会社CD As Integer,
                                    str選択社員 As String, dteシステム日付 As Date) As DataTable
        ' The columns are created before any input check, so even a Nothing selection returns an
        ' empty table with every field the reports bind to.
        Dim tbl As New DataTable("work")
        With tbl.Columns
            .Add("社員No", GetType(Integer))
            For Each strCol As String In {"部門名", "氏名", "入社年月日", "付与基準日", "年度", "年度開始", "年度終了"}
                .Add(strCol, GetType(String))
            Next
            For Each strCol As String In {"今年度前年数", "今年度本年数", "今年度合計", "今年度残時間数", "今年度残日数_前年",
                                          "今年度残日数_本年", "今年度残日数_合計", "今年度残日数_残時間数", "消化状況合計"}
                .Add(strCol, GetType(Decimal))
            Next
            For intDay As Integer = 1 To 31
                .Add("日名" & intDay, GetType(String))
            Next
            For intMonth As Integer = 1 To 12
                .Add("月名" & intMonth, GetType(String))
                .Add("消化状況" & intMonth, GetType(Decimal))
                For intDay As Integer = 1 To 31
                    ' Each row has 12×31 mark cells. For example, DATA3_15 is the 15th of the
                    ' year's third month.
                    .Add("DATA" & intMonth & "_" & intDay, GetType(String))
                Next
            Next
        End With
        If str選択社員 Is Nothing Then Return tbl

        Dim strSQL As String = "SELECT 社員No,氏名,入社日付,最新付与日,日所定労働時間,日所定労働分,部署名 FROM M_09_社員"
        strSQL &= " LEFT JOIN M_03_部署 ON M_09_社員.会社CD=M_03_部署.会社CD AND M_09_社員.部署CD=M_03_部署.部署CD"
        strSQL &= " WHERE M_09_社員.会社CD=? AND 社員No=?"
        ' "3;15;27" gives three lookups. Pieces that do not parse and numbers with no row are
        ' skipped, so the table can have fewer rows than requested.
        For Each strNo As String In str選択社員.Split(";"c)
            Dim int社員No As Integer
            If Integer.TryParse(strNo.Trim, int社員No) = False Then Continue For
            Dim ds社員 As DataSet = clsICF.GetQueryDataSet(strSQL, "t_Tmp", int会社CD, int社員No)
            If ds社員.Tables(0).Rows.Count = 0 Then Continue For
            Dim row社員 As DataRow = ds社員.Tables(0).Rows(0)
            ds社員.Dispose()

            '年度（最新付与日からの1年）
            Dim int開始 As Integer = CInt(Val(row社員("最新付与日").ToString))
            If int開始 = 0 Then int開始 = CInt(Val(row社員("入社日付").ToString))
            ' A start value that is not a valid yyyyMMdd date drops the employee entirely.
            If IsDate(Format(int開始, "0000/00/00")) = False Then Continue For
            Dim dte開始 As Date = CDate(Format(int開始, "0000/00/00"))
            ' The year ends the day before the anniversary. For example, 2023/10/01 runs to
            ' 2024/09/30.
            Dim dte終了 As Date = dte開始.AddYears(1).AddDays(-1)

            Dim dRow As DataRow = tbl.NewRow
            dRow("社員No") = int社員No
            dRow("部門名") = row社員("部署名").ToString
            dRow("氏名") = row社員("氏名").ToString
            If IsDate(Format(Val(row社員("入社日付").ToString), "0000/00/00")) Then
                dRow("入社年月日") = Format(Val(row社員("入社日付").ToString), "0000/00/00")
            End If
            dRow("付与基準日") = dte開始.ToString("yyyy/MM/dd")
            dRow("年度") = dte開始.Year.ToString
            dRow("年度開始") = dte開始.ToString("yyyy年MM月dd日")
            dRow("年度終了") = dte終了.ToString("yyyy年MM月dd日")
            For intDay As Integer = 1 To 31
                dRow("日名" & intDay) = intDay.ToString
            Next
            For intMonth As Integer = 1 To 12
                ' Month headings start from the grant month. For example, a start in October gives
                ' 10月, 11月 … 9月.
                dRow("月名" & intMonth) = dte開始.AddMonths(intMonth - 1).Month & "月"
                dRow("消化状況" & intMonth) = 0D
            Next

            '日ごとの印と消化日数
            Dim dec日時間 As Decimal = CDec(Val(row社員("日所定労働時間").ToString)) + CDec(Val(row社員("日所定労働分").ToString)) / 60
            Dim dec合計 As Decimal = 0
            Dim ds使用 As DataSet = clsICF.GetQueryDataSet("SELECT 日付,有給種別CD FROM D_10_有給情報 WHERE 会社CD=? AND 社員No=? AND DATA区分=?" &
                                                          " AND 日付>=? AND 日付<=? AND 削除済FLG=0 ORDER BY 日付", "t_Tmp", int会社CD, int社員No,
                                                          CInt(cls_YKU.EN_有給DATA区分CD.e有給利用DATA), int開始, CInt(dte終了.ToString("yyyyMMdd")))
            For Each row使用 As DataRow In ds使用.Tables(0).Rows
                Dim dte日付 As Date = CDate(Format(row使用("日付"), "0000/00/00"))
                ' Example with a start of 2023/10/15: a usage on 2024/02/10 gives (12+2-10) Mod 12
                ' + 1 = 5, the fifth heading 2月. A usage on 2024/10/03 gives 12 Mod 12 + 1 = 1, so
                ' it lands in row 1 on day 3.
                Dim intMonth As Integer = ((dte日付.Year - dte開始.Year) * 12 + dte日付.Month - dte開始.Month) Mod 12 + 1
                Dim int種別 As Integer = CInt(row使用("有給種別CD"))
                Dim str印 As String
                Dim dec日数 As Decimal
                Select Case int種別
                    Case cls_YKU.EN_有給種別CD.e1日
                        str印 = "〇"
                        dec日数 = 1
                    Case cls_YKU.EN_有給種別CD.e半日
                        str印 = "半"
                        dec日数 = 0.5D
                    Case cls_YKU.EN_有給種別CD.e1H To cls_YKU.EN_有給種別CD.e7H
                        str印 = int種別 & "H"
                        ' The kind code itself is used as the hour count, both in the mark and in
                        ' the division. With code 3 and a 7.5-hour day, the usage counts 3/7.5 =
                        ' 0.4 day. A daily time of 0 counts 0.
                        dec日数 = If(dec日時間 > 0, int種別 / dec日時間, 0D)
                    Case Else
                        ' Any other kind gets no mark and adds nothing to the totals.
                        Continue For
                End Select
                ' Two usages on the same date keep only the later mark, but both are added to the
                ' totals.
                dRow("DATA" & intMonth & "_" & dte日付.Day) = str印
                dRow("消化状況" & intMonth) += dec日数
                dec合計 += dec日数
            Next
            ds使用.Dispose()
            dRow("消化状況合計") = dec合計

            '付与日の残と、システム日付（年度内）か年度終了日の残
            Dim dec前年 As Decimal = 0
            Dim dec本年 As Decimal = 0
            Dim dec時間 As Decimal = 0
            ' The same cls有給 instance is reused for every employee, so 社員No is set each time. The
            ' ByRef outputs are overwritten by each call.
            cls有給.社員No = int社員No
            cls有給.Get_指定日残(int開始, dec前年, dec本年, dec時間, False)
            dRow("今年度前年数") = dec前年
            dRow("今年度本年数") = dec本年
            dRow("今年度合計") = dec前年 + dec本年
            dRow("今年度残時間数") = dec時間
            Dim dte残 As Date = dte終了
            ' The system date is used only when it is on or after the start and before the end
            ' date. Otherwise the end date is used; for example, a system date after the year, or
            ' before its start, reports the end-of-year balance.
            If dteシステム日付 >= dte開始 AndAlso dteシステム日付 < dte終了 Then dte残 = dteシステム日付.Date
            cls有給.Get_指定日残(CInt(dte残.ToString("yyyyMMdd")), dec前年, dec本年, dec時間, True)
            dRow("今年度残日数_前年") = dec前年
            dRow("今年度残日数_本年") = dec本年
            dRow("今年度残日数_合計") = dec前年 + dec本年
            dRow("今年度残日数_残時間数") = dec時間
            tbl.Rows.Add(dRow)
        Next
        Return tbl
    End Function

End Module
