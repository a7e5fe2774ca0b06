Imports HokenRoom

' The main window's day records and the student view.
Public Class DayTests

    ''' <summary>
    ''' Parses the shown day from the joined texts of ComboBox1 to ComboBox3 with CDate, so each
    ''' check compares whole dates; text that is no date throws InvalidCastException.
    ''' </summary>
    Private Shared Function Shown(ByVal main As HokenRoom.HokenRoom) As Date
        Return CDate(main.ComboBox1.Text & main.ComboBox2.Text & main.ComboBox3.Text)
    End Function

    <Fact>
    Sub DayButtonsAndTheYearBoxChooseTheDay()
        UI.Run(Sub()
                   Dim main = StartMain()
                   ' The year box's text converts to Integer implicitly, and the checks below
                   ' treat it as a school year running from April 1 of that year into March of the
                   ' next.
                   Dim year As Integer = main.ComboBox10.Text
                   WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.OK)
                   main.ComboBox10.SelectedIndex -= 1
                   Assert.Equal(New Date(year - 1, 4, 1), Shown(main))
                   ' The new year's file, the year followed by 年.dat in the data folder, exists
                   ' once the year changes. Backslashes become slashes so that the check also
                   ' holds where / is the only separator.
                   Assert.True(IO.File.Exists(DataDrv.Replace("\", "/") & (year - 1) & "年.dat"))
                   main.Button1.PerformClick()
                   Assert.Equal(New Date(year - 1, 4, 1), Shown(main))
                   main.Button3.PerformClick()
                   Assert.Equal(New Date(year - 1, 4, 2), Shown(main))
                   Assert.Equal("(水曜日)", main.Label5.Text)
                   ShowDay(main, 4, 30)
                   ' Button3 steps into the next month and, from December 31, into the next
                   ' calendar year while the same school year stays shown.
                   main.Button3.PerformClick()
                   Assert.Equal(New Date(year - 1, 5, 1), Shown(main))
                   ShowDay(main, 12, 31)
                   main.Button3.PerformClick()
                   Assert.Equal(New Date(year, 1, 1), Shown(main))
                   main.Button1.PerformClick()
                   Assert.Equal(New Date(year - 1, 12, 31), Shown(main))
                   ' April 2 and December 31 of one year are 273 days apart, exactly 39 weeks, so
                   ' both days carry the same weekday label.
                   Assert.Equal("(水曜日)", main.Label5.Text)
                   main.Button2.PerformClick()
                   Assert.Equal(Date.Today, Shown(main))
                   Assert.Equal(CStr(year), main.ComboBox10.Text)
                   ShowDay(main, 1, 1)
                   WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.OK)
                   ' From January 1, raising the year box jumps to April 1 of the next school
                   ' year, which lies later in that same calendar year.
                   main.ComboBox10.SelectedIndex += 1
                   Assert.Equal(New Date(year + 1, 4, 1), Shown(main))
               End Sub)
    End Sub

    <Fact>
    Sub VisitIsLookedUpWrittenAndCounted()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   ' Code 1 gets 頭痛 with category 内科, and code 2 gets 擦り傷 with 外科. 休養 is saved
                   ' where result:=1 finds it, as the row read back below shows.
                   SaveCodes(main, {1, 1, "頭痛"}, {1, 2, "内科"}, {2, 1, "擦り傷"}, {2, 2, "外科"}, {1, 3, "休養"})
                   ShowDay(main, 5, 20)
                   EnterVisit(main, 0, 2, 3, 15, ill:=1, result:=1)
                   EnterVisit(main, 1, 2, 3, 15, ill:=2)
                   main.DataGridView1(8, 0).Value = "10:30"
                   main.DataGridView1(9, 0).Value = "11:00"
                   main.DataGridView1(10, 0).Value = "36.5"
                   ' The status bar counts the day's visits by category, one each for 内科 and 外科
                   ' from codes 1 and 2, with the total in item 3.
                   Assert.Equal("内科的 1人", main.StatusStrip1.Items(0).Text)
                   Assert.Equal("外科的 1人", main.StatusStrip1.Items(1).Text)
                   Assert.Equal("合　計 2人", main.StatusStrip1.Items(3).Text)

                   ShowDay(main, 5, 21)
                   Assert.Equal("", main.DataGridView1(4, 0).Value)
                   ShowDay(main, 5, 20)
                   ' Reading the row back after a day change proves it was written. Column 0 holds
                   ' 1, followed by grade, class, number, the looked-up name and sex, the code's
                   ' name and category, the typed text and the result.
                   Dim row = main.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) Trim(c.Value)).ToArray()
                   Assert.Equal({"1", "2", "3", "15", "山田花子", "女", "頭痛", "内科", "10:30", "11:00", "36.5", "休養"}, row.Take(12))
                   Assert.Equal("合　計 2人", main.StatusStrip1.Items(3).Text)
               End Sub)
    End Sub

    <Fact>
    Sub OutOfRangePartIsClearedAndNoNameWithoutAllThree()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   Dim grid = main.DataGridView1
                   ' Class 13 is refused and cleared at once, and with the class empty no name is
                   ' looked up for number 15.
                   grid(1, 0).Value = "2"
                   grid(2, 0).Value = "13"
                   Assert.Equal("", grid(2, 0).Value)
                   grid(3, 0).Value = "15"
                   Assert.Equal("", grid(4, 0).Value)
                   grid(2, 0).Value = "3"
                   Assert.Equal("山田花子", grid(4, 0).Value)
                   Assert.Equal("女", grid(5, 0).Value)
                   ' Number 101 is refused, and with it cleared the name goes blank again.
                   grid(3, 0).Value = "101"
                   Assert.Equal("", grid(3, 0).Value)
                   Assert.Equal("", grid(4, 0).Value)
               End Sub)
    End Sub

    <Fact>
    Sub LastDayOfMarchIsReadBack()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 1, 1, 1, "佐藤一郎", "男")
                   ShowDay(main, 3, 31)
                   ' Row 49 on March 31, the school year's last day, is written and then read back
                   ' after another day has been shown.
                   EnterVisit(main, 49, 1, 1, 1)
                   ShowDay(main, 3, 30)
                   ShowDay(main, 3, 31)
                   Assert.Equal("佐藤一郎", main.DataGridView1(4, 49).Value)
               End Sub)
    End Sub

    <Fact>
    Sub JournalIsSavedWhenTheDayChangesAndEmptyDayShowsTheTemplate()
        UI.Run(Sub()
                   Dim main = StartMain()
                   OrgDiary(0) = "来室者の様子"
                   ShowDay(main, 6, 2)
                   ' A day with no journal shows the four templates joined by line breaks: 来室者の様子
                   ' followed by three empty ones leaves three CrLf after it.
                   Assert.Equal("来室者の様子" & vbCrLf & vbCrLf & vbCrLf, main.TextBox2.Text)
                   main.TextBox2.Text = "発熱の生徒が多い"
                   main.ComboBox4.SelectedIndex = 2
                   main.TextBox1.Text = "24"
                   main.TextBox3.Text = "60"
                   ' Moving to another day saves the day that was left, as the return to June 2
                   ' shows; June 3 has only the template.
                   ShowDay(main, 6, 3)
                   Assert.Equal("来室者の様子" & vbCrLf & vbCrLf & vbCrLf, main.TextBox2.Text)
                   ShowDay(main, 6, 2)
                   Assert.Equal("発熱の生徒が多い", main.TextBox2.Text)
                   Assert.Equal("曇", main.ComboBox4.Text)
                   Assert.Equal("24", main.TextBox1.Text)
                   Assert.Equal("60", main.TextBox3.Text)

                   main.TextBox2.Text = "咳の生徒が多い"
                   ' Changing the year also saves the day shown. The previous year's June 2 has
                   ' only the template, and the text comes back with the year.
                   WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.OK)
                   main.ComboBox10.SelectedIndex -= 1
                   ShowDay(main, 6, 2)
                   Assert.Equal("来室者の様子" & vbCrLf & vbCrLf & vbCrLf, main.TextBox2.Text)
                   main.ComboBox10.SelectedIndex += 1
                   ShowDay(main, 6, 2)
                   Assert.Equal("咳の生徒が多い", main.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Sub RowDeleteEmptiesTheRowOnlyAfterYes()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   SaveCodes(main, {1, 1, "相談"})
                   ShowDay(main, 7, 1)
                   EnterVisit(main, 0, 2, 3, 15)
                   EnterVisit(main, 1, 2, 3, 15)
                   EnterVisit(main, 2, 2, 3, 15, ill:=1)
                   ' Each pair is a row and the answer to the confirmation: No leaves row 1, Yes
                   ' empties it, and then Yes empties row 2.
                   For Each deletion In {(1, DialogResult.No), (1, DialogResult.Yes), (2, DialogResult.Yes)}
                       main.DataGridView1.CurrentCell = main.DataGridView1(1, deletion.Item1)
                       WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = deletion.Item2)
                       main.行削除ToolStripMenuItem.PerformClick()
                   Next
                   Assert.Equal("", main.DataGridView1(6, 2).Value)
                   ' The record is read straight from the year file, so the cleared code is
                   ' checked on disk and not only in the grid.
                   Assert.Equal(0S, Stored(Of room.RoomDat)(DataDrv & main.ComboBox10.Text & "年.dat", 2410, 94).RoomData(2).Ill)
                   ShowDay(main, 7, 2)
                   ShowDay(main, 7, 1)
                   Assert.Equal("山田花子", main.DataGridView1(4, 0).Value)
                   Assert.Equal("", main.DataGridView1(4, 1).Value)
                   Assert.Equal("", main.DataGridView1(1, 1).Value)
               End Sub)
    End Sub

    <Fact>
    Sub DataInitMakesTheYearFileAnew()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   ShowDay(main, 7, 1)
                   EnterVisit(main, 0, 2, 3, 15)
                   main.TextBox2.Text = "発熱の生徒が多い"
                   WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.Yes)
                   ' Answering Yes empties the day's rows, the total and the journal. The journal
                   ' becomes three bare line breaks because the templates are empty here.
                   main.データ初期化ToolStripMenuItem.PerformClick()
                   Assert.Equal("", main.DataGridView1(4, 0).Value)
                   Assert.Equal("合　計 0人", main.StatusStrip1.Items(3).Text)
                   Assert.Equal(vbCrLf & vbCrLf & vbCrLf, main.TextBox2.Text)
                   ' Reloading the day shows the same, so the year file itself was remade.
                   ShowDay(main, 7, 2)
                   ShowDay(main, 7, 1)
                   Assert.Equal("", main.DataGridView1(4, 0).Value)
                   Assert.Equal(vbCrLf & vbCrLf & vbCrLf, main.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StudentViewListsTheVisitsAndStepsThroughNumbers()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   AddStudent(main, 2, 3, 16, "田中次郎", "男")
                   SaveCodes(main, {1, 1, "頭痛"}, {1, 2, "内科"})
                   ' Student 16 visits on March 31, and student 15 on May 20 and January 8, all
                   ' within one school year.
                   ShowDay(main, 3, 31)
                   EnterVisit(main, 0, 2, 3, 16)
                   ShowDay(main, 5, 20)
                   EnterVisit(main, 0, 2, 3, 15, ill:=1)
                   ShowDay(main, 1, 8)
                   EnterVisit(main, 3, 2, 3, 15)

                   main.DataGridView1.CurrentCell = main.DataGridView1(1, 3)
                   main.この生徒の利用状況ToolStripMenuItem.PerformClick()
                   Dim view = Forms.SeitoInfo
                   Assert.Equal("山田花子", view.ToolStripLabel2.Text)
                   Assert.Equal(2, view.DataGridView1.Rows.Count)
                   ' Month and day are padded to two characters, as in " 1月 8日", and the list runs
                   ' in school-year order, May before January.
                   Assert.Equal({" 5月20日", "水", "頭痛", "内科"}, Enumerable.Range(1, 4).Select(Function(c) CStr(view.DataGridView1(c, 0).Value)))
                   Assert.Equal(" 1月 8日", view.DataGridView1(1, 1).Value)
                   Assert.Equal("金", view.DataGridView1(2, 1).Value)

                   view.ToolStripButton2.PerformClick()
                   Assert.Equal("田中次郎", view.ToolStripLabel2.Text)
                   Assert.Equal(" 3月31日", view.DataGridView1(1, 0).Value)
                   view.ToolStripButton1.PerformClick()
                   Assert.Equal("山田花子", view.ToolStripLabel2.Text)

                   view.コピーCToolStripButton.PerformClick()
                   Assert.Contains("頭痛", Clipboard.GetText())
                   ' Choosing index 2 of ToolStripComboBox3 shows a number with no student, so the
                   ' name and sex go blank.
                   view.ToolStripComboBox3.SelectedIndex = 2
                   Assert.Equal({"", ""}, {view.ToolStripLabel2.Text, view.LabelSex.Text})
                   view.Close()

                   main.DataGridView1.CurrentCell = main.DataGridView1(1, 3)
                   DoubleClick(main.DataGridView1)
                   Assert.Equal(2, Forms.SeitoInfo.DataGridView1.Rows.Count)
                   Forms.SeitoInfo.Close()

                   main.ToolStripMenuItem8.PerformClick()
                   Assert.True(Forms.SeitoInfo.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub StudentViewOpensForTheLastClassAndNumber()
        UI.Run(Sub()
                   Dim main = StartMain()
                   ' Grade 3, class 12 and number 100 are the largest values the grid accepts, and
                   ' the view still finds that student.
                   AddStudent(main, 3, 12, 100, "高橋三郎", "男")
                   EnterVisit(main, 0, 3, 12, 100)
                   main.この生徒の利用状況ToolStripMenuItem.PerformClick()
                   Assert.Equal("高橋三郎", Forms.SeitoInfo.ToolStripLabel2.Text)
                   Assert.Equal(1, Forms.SeitoInfo.DataGridView1.Rows.Count)
               End Sub)
    End Sub

End Class
