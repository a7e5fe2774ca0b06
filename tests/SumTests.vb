Imports HokenRoom

' The statistics window counts the checked months and grades and draws its charts.
Public Class SumTests

    ' Five visits: 佐藤 (1年1組1番, 男) on 5月20日 and 1月8日, 山田 (2年3組15番, 女) on 5月20日, 5月21日
    ' and 1月8日 (with 備考 1); 頭痛 is 内科 and 擦り傷 外科.
    Private Shared Function WithVisits() As HokenSum
        Dim main = StartMain()
        AddStudent(main, 1, 1, 1, "佐藤一郎", "男")
        AddStudent(main, 2, 3, 15, "山田花子", "女")
        ' Each entry is number, grid column and text. For example, {1, 2, "内科"} writes 内科 into
        ' column 2 at row 0 of the code grid, so code 1 of 傷病名 is classed 内科.
        SaveCodes(main, {1, 1, "頭痛"}, {1, 2, "内科"}, {2, 1, "擦り傷"}, {2, 2, "外科"}, {1, 3, "休養"}, {1, 4, "教室"}, {1, 6, "保護者連絡"})
        ShowDay(main, 5, 20)
        ' ill, result and place pick combo indices while the matching cell is current, so index 1
        ' means code 1 of that list.
        EnterVisit(main, 0, 1, 1, 1, ill:=1, result:=1, place:=1)
        EnterVisit(main, 1, 2, 3, 15, ill:=2)
        ShowDay(main, 5, 21)
        EnterVisit(main, 0, 2, 3, 15, ill:=1)
        ShowDay(main, 1, 8)
        EnterVisit(main, 0, 1, 1, 1, ill:=2, place:=1)
        EnterVisit(main, 1, 2, 3, 15, ill:=1)
        ' CheckBox3 shows the 備考 column, which the next lines fill.
        ChangeOptions(main, Sub(o) o.CheckBox3.Checked = True)   '表示 3: 備考
        ' Row 1 of the grid on 1月8日 is the second-grade visit; column 14 is the cell ComboBox9
        ' writes its code into.
        main.DataGridView1.CurrentCell = main.DataGridView1(14, 1)
        main.ComboBox9.SelectedIndex = 1   '備考
        main.利用者集計ToolStripMenuItem.PerformClick()
        Dim sum = Forms.HokenSum
        ' Only checked months are counted, so these two boxes select the 5月 and 1月 visits.
        sum.CheckBox2.Checked = True     '5月
        sum.CheckBox10.Checked = True    '1月
        Return sum
    End Function

    Private Shared Function Row(ByVal grid As DataGridView, ByVal y As Integer, ByVal ParamArray columns() As Integer) As String()
        ' CStr of an empty cell gives Nothing and Trim turns that into an empty string, so blank
        ' cells compare as "".
        Return columns.Select(Function(x) Trim(CStr(grid(x, y).Value))).ToArray()
    End Function

    <Fact>
    Sub SumCountsByAilmentMonthWeekdayAndCode()
        UI.Run(Sub()
                   Dim sum = WithVisits()
                   sum.ToolStripButton1.PerformClick()
                   ' One sheet row for each of the five visits.
                   Assert.Equal(5, sum.Sheet.Rows.Count)
                   ' The earliest visit comes first, with the day, weekday, grade, class, number,
                   ' name, sex, ailment and class of ailment in columns 1 to 9.
                   Assert.Equal({"5月20日", "水", "1", "1", "1", "佐藤一郎", "男", "頭痛", "内科"}, Row(sum.Sheet, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9))
                   ' 男 女 計 for 1年 and all grades: 頭痛, 擦り傷, 内科的, 外科的
                   Assert.Equal({"1", "", "1", "1", "2", "3"}, Row(sum.Grid1, 1, 2, 3, 4, 11, 12, 13))
                   ' For 擦り傷, 1年男 is 1 (the January visit) and 1年女 is empty, which shows a zero
                   ' count is left blank. All grades give 男 1 and 女 1, totalling 2.
                   Assert.Equal({"1", "", "1", "1", "1", "2"}, Row(sum.Grid1, 2, 2, 3, 4, 11, 12, 13))
                   ' Row 32 adds up every ailment whose 分類 is 内科, so it equals the three 頭痛
                   ' visits.
                   Assert.Equal({"内科的傷病", "1", "2", "3"}, Row(sum.Grid1, 32, 1, 11, 12, 13))
                   Assert.Equal({"外科的傷病", "1", "1", "2"}, Row(sum.Grid1, 33, 1, 11, 12, 13))
                   ' months: 5月 is column 2 and 1月 column 10, rows 1年 to 3年 and 合計
                   Assert.Equal({"1", "1", "2"}, Row(sum.Grid3, 0, 2, 10, 15))
                   ' 2年 has two May visits and one in January, 3 in all; column 15 is the row
                   ' total.
                   Assert.Equal({"2", "1", "3"}, Row(sum.Grid3, 1, 2, 10, 15))
                   ' Columns 13 and 14 hold 2 and 3, matching the two visits of the first-grade
                   ' boy and the three of the second-grade girl.
                   Assert.Equal({"3", "2", "2", "3", "5"}, Row(sum.Grid3, 3, 2, 10, 13, 14, 15))
                   ' weekdays from 月: 水, 木 and 金
                   Assert.Equal({"2", "1", "2"}, Row(sum.Grid4, 3, 3, 4, 5))
                   ' 処置, 場所 and 備考 by grade and sex: 1年男, 1年計, all 計
                   Assert.Equal({"1", "1", "1"}, Row(sum.Grid5, 1, 1, 3, 12))
                   Assert.Equal({"2", "2", "2"}, Row(sum.Grid6, 1, 1, 3, 12))
                   ' The single 備考 sits on a second-grade girl's visit, so it shows in columns 5
                   ' and 6 and in the total.
                   Assert.Equal({"1", "1", "1"}, Row(sum.Grid8, 1, 5, 6, 12))
                   ' Sheet row 4 is that last visit, and column 16 shows the text of code 1 from
                   ' grid column 6.
                   Assert.Equal("保護者連絡", sum.Sheet(16, 4).Value)
               End Sub)
    End Sub

    <Fact>
    Sub UncheckedMonthsAndGradesAreLeftOut()
        UI.Run(Sub()
                   Dim sum = WithVisits()
                   sum.CheckBox10.Checked = False   '1月
                   sum.CheckBox13.Checked = False   '1年
                   sum.ToolStripButton1.PerformClick()
                   ' With 1月 and 1年 left out, only the two May visits of the second-grade student
                   ' remain.
                   Assert.Equal({"山田花子", "山田花子"}, Enumerable.Range(0, sum.Sheet.Rows.Count).Select(Function(y) CStr(sum.Sheet(6, y).Value)))
                   ' Here an empty month counts as "0", unlike the blank zeros of Grid1.
                   Assert.Equal({"0", "2", "2"}, Row(sum.Grid3, 3, 10, 2, 15))
               End Sub)
    End Sub

    <Fact>
    Sub ThresholdKeepsFrequentStudentsAndDoubleClickOpensTheStudentView()
        UI.Run(Sub()
                   Dim sum = WithVisits()
                   ' Index 2 keeps students with at least three visits, which only the
                   ' second-grade student has; column 17 holds those three.
                   sum.ComboBox1.SelectedIndex = 2  '3回
                   sum.ToolStripButton1.PerformClick()
                   Assert.Equal(1, sum.Grid2.Rows.Count)
                   Assert.Equal({"2", "3", "15", "山田花子", "2", "1", "3"}, Row(sum.Grid2, 0, 1, 2, 3, 4, 6, 14, 17))
                   sum.ComboBox1.SelectedIndex = 1  '2回
                   sum.ToolStripButton1.PerformClick()
                   Assert.Equal(2, sum.Grid2.Rows.Count)

                   ' Row 1 is the second student kept by the two-visit threshold.
                   sum.Grid2.CurrentCell = sum.Grid2(1, 1)
                   ' OnDoubleClick is protected, so it is called through reflection to raise the
                   ' same event a user's double-click does.
                   DoubleClick(sum.Grid2)
                   Assert.Equal("山田花子", Forms.SeitoInfo.ToolStripLabel2.Text)
                   ' The student view lists that student's three visits.
                   Assert.Equal(3, Forms.SeitoInfo.DataGridView1.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Sub MonthChartHasOneSeriesForEachCheckedMonth()
        UI.Run(Sub()
                   Dim sum = WithVisits()
                   sum.ToolStripButton1.PerformClick()
                   ' Index 1 switches every series to horizontal bars.
                   sum.ComboBox2.SelectedIndex = 1  '横棒
                   Dim chart = sum.Chart1
                   ' There is one series per checked month in school-year order, May before
                   ' January, with legends in full-width digits.
                   Assert.Equal({"５月", "１月"}, chart.Series.Select(Function(s) s.LegendText))
                   Assert.All(chart.Series, Sub(s) Assert.Equal(DataVisualization.Charting.SeriesChartType.Bar, s.ChartType))
                   ' The May points are the visits per grade, 1年, 2年 and 3年: 1, 2 and 0.
                   Assert.Equal({1.0, 2.0, 0.0}, chart.Series(0).Points.Select(Function(p) p.YValue))
                   Assert.Equal("1年", chart.Series(0).Points(0).AxisLabel)
                   ' The #VALY keyword labels each bar with its own Y value.
                   Assert.Equal("#VALY", chart.Series(0).Label)
                   Assert.Equal("月別集計", chart.Titles(0).Text)
               End Sub)
    End Sub

End Class
