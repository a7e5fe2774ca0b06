' Tallies visit records read from file number 1, where each day slot holds up to 50 entries keyed
' by a packed grade/class/number value, into a detail list in Sheet and several summary grids.
' GridSet lays out header rows and item label rows, and it has to run before SumExe, because
' ResultSum writes into rows 1 to 31 and columns 1 to 12 that GridSet creates. SumExe resets the
' shared count arrays ss, FindData, MS and YS, walks every checked month and day, and adds one
' Sheet row per valid entry while bumping the counters. It then calls the display routines, which
' run after the loop and so see the complete tallies.
Partial Public Class HokenSum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sheet columns 8 and 13 to 16 get the titles of the five code sets whose names SumExe later
    ''' writes into those same columns. Each item grid gets a header row at index 0 and then 30
    ''' label rows for codes 1 to 30, so row index equals code; code 0, used for out-of-range
    ''' values, has no row.
    ''' </summary>
    Private Sub GridSet()
        Sheet.Columns(8).HeaderText = room.IllTitle(0)
        Sheet.Columns(13).HeaderText = room.IllTitle(1)
        Sheet.Columns(14).HeaderText = room.IllTitle(2)
        Sheet.Columns(15).HeaderText = room.IllTitle(3)
        Sheet.Columns(16).HeaderText = room.IllTitle(4)

        Grid1.Rows.Clear()
        Grid1.Rows.Add(New Object() {"分類", "項目", "男", "女", "計", "男", "女", "計", "男", "女", "計", "男", "女", "計"})
        For kk As Integer = 1 To 30
            Grid1.Rows.Add(New Object() {room.Illbunrui(0, kk), room.Illname(0, kk)})
        Next
        Grid1.Rows.Add(New Object() {"集計"})
        Grid1.Rows.Add(New Object() {""})
        Grid1.Rows.Add(New Object() {""})


        Grid3.Rows.Clear()
        Grid3.Rows.Add(New Object() {"1年"})
        Grid3.Rows.Add(New Object() {"2年"})
        Grid3.Rows.Add(New Object() {"3年"})
        Grid3.Rows.Add(New Object() {"合計"})
        ' Grid2 columns 5 to 16 and Grid3 columns 1 to 12, twelve of each, start hidden with a
        ' narrow right-aligned layout; nothing in this routine shows them again.
        For a As Integer = 1 To 12
            Grid2.Columns(a + 4).Visible = False
            Grid2.Columns(a + 4).Width = 35
            Grid2.Columns(a + 4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Grid3.Columns(a).Visible = False
            Grid3.Columns(a).Width = 35
            Grid3.Columns(a).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next

        Grid4.Rows.Clear()
        Grid4.Rows.Add(New Object() {"1年"})
        Grid4.Rows.Add(New Object() {"2年"})
        Grid4.Rows.Add(New Object() {"3年"})
        Grid4.Rows.Add(New Object() {"合計"})
        For a As Integer = 1 To 7
            Grid4.Columns(a).Width = 35
            Grid4.Columns(a).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next

        Grid5.Rows.Clear()
        ' Grid5 lists the names of code set 1, the set used for each entry's Result; Grid6 to
        ' Grid8 use sets 2 to 4, the three Bikou codes, and ResultSum fills each grid from the
        ' matching ss layer.
        Grid5.Rows.Add(New Object() {"項目", "男", "女", "計", "男", "女", "計", "男", "女", "計", "男", "女", "計"})
        For k As Integer = 1 To 30
            Grid5.Rows.Add(New Object() {room.Illname(1, k)})
        Next
        Grid5.Rows.Add(New Object() {"集計"})

        Grid6.Rows.Clear()
        Grid6.Rows.Add(New Object() {"項目", "男", "女", "計", "男", "女", "計", "男", "女", "計", "男", "女", "計"})
        For k As Integer = 1 To 30
            Grid6.Rows.Add(New Object() {room.Illname(2, k)})
        Next
        Grid6.Rows.Add(New Object() {"集計"})

        Grid7.Rows.Clear()
        Grid7.Rows.Add(New Object() {"項目", "男", "女", "計", "男", "女", "計", "男", "女", "計", "男", "女", "計"})
        For k As Integer = 1 To 30
            Grid7.Rows.Add(New Object() {room.Illname(3, k)})
        Next
        Grid7.Rows.Add(New Object() {"集計"})

        Grid8.Rows.Clear()
        Grid8.Rows.Add(New Object() {"項目", "男", "女", "計", "男", "女", "計", "男", "女", "計", "男", "女", "計"})
        For k As Integer = 1 To 30
            Grid8.Rows.Add(New Object() {room.Illname(4, k)})
        Next
        Grid8.Rows.Add(New Object() {"集計"})
    End Sub


    ''' <summary>
    ''' Rebuilds every tally from scratch on each call. Month slots x = 0 to 11 index ckMonth; slot
    ''' x maps to calendar month x+4 for 0 to 8 (April to December) and x-8 for 9 to 11 (January to
    ''' March), and day j of slot x is record x*31+j, so every slot reserves 31 records whatever the
    ''' month length.
    ''' </summary>
    Private Sub SumExe()
        Dim i, j, k, l As Object
        Dim ii As Short
        Dim strDay, str1 As String
        Dim mm, dd, GK, IR, num As Object
        Dim code As Object
        Dim x As Object
        strDay = ""
        str1 = ""
        Dim yy As String
        yy = room.selectYear0
        Cursor.Current = Cursors.WaitCursor

        '---集計用ワーク初期化
        ReDim ss(12, 34, 4)
        ' ss, resized just above, has columns 1 to 12 for grade/sex groups, rows for item codes
        ' plus category rows 32 and 33, and layers 0 to 4 for the five code sets.
        ReDim FindData(2, 1200, 12)
        ' MS rows 1 to 12 are month slots, 13 and 14 male and female, 15 the total; columns 1 to 3
        ' are grades and column 4 all grades.
        ReDim MS(15, 4)
        ' YS rows 1 to 7 are weekdays Monday to Sunday, 8 and 9 male and female, 10 the total,
        ' with the same grade columns as MS.
        ReDim YS(10, 4)
        Sheet.Rows.Clear()
        ct = 0
        For x = 0 To 11
            If ckMonth(x) = True Then
                If x >= 0 And x <= 8 Then
                    ii = x + 4
                ElseIf x >= 9 And x <= 11 Then
                    ii = x - 8
                End If
                ' room.MonthDay is indexed by calendar month ii, so the day loop stops at that
                ' month's length while the record number keeps the 31-per-slot spacing.
                For j = 1 To room.MonthDay(ii)
                    rec = x * 31 + j
                    FileGet(1, room.HokenData, rec)
                    For i = 1 To 50
                        ' No packs grade, class and number as grade*10000 + class*100 + number;
                        ' for 20315, mm = 2, l = 315, dd = 3, num = 15.
                        k = room.HokenData.RoomData(i - 1).No
                        mm = Int(k / 10000)
                        l = k - mm * 10000
                        dd = Int(l / 100)
                        num = l Mod 100
                        ' Any part outside grade 1 to 3, class 1 to 12 or number 1 to 100 becomes
                        ' 0, and the check below then skips the entry, so a zero No is ignored.
                        If mm < 1 Or mm > 3 Then mm = 0
                        If dd < 1 Or dd > 12 Then dd = 0
                        If num < 1 Or num > 100 Then num = 0
                        If mm > 0 And dd > 0 And num > 0 Then
                            If ckGaku(mm) = True Then

                                ' GK gives each class a block of 100 keys within a grade: class 3,
                                ' number 15 gives 215, which also indexes room.SeitoSex and
                                ' room.SeitoName.
                                GK = (dd - 1) * 100 + num
                                GA = mm
                                sei = 0
                                ' Sex may be stored as text or as 1/2; any other value leaves sei
                                ' at 0, and the entry is then neither listed nor counted.
                                Select Case room.SeitoSex(mm - 1, GK)
                                    Case "男", "1"
                                        sei = 1
                                    Case "女", "2"
                                        sei = 2
                                End Select
                                If sei <> 0 Then
                                    ' FindData counts visits per student per month slot, with
                                    ' index 12 holding that student's total across all slots.
                                    FindData(mm - 1, GK, x) = FindData(mm - 1, GK, x) + 1
                                    FindData(mm - 1, GK, 12) = FindData(mm - 1, GK, 12) + 1
                                    ct = ct + 1
                                    Sheet.Rows.Add(New Object() {IkRight(Str(ct), 3)})

                                    ' IR recovers x+1 from rec, and (rec-1) Mod 31 + 1 recovers j;
                                    ' for x = 9 and j = 5, rec = 284, IR = 10, giving month 1, day
                                    ' 5 in selectYear1.
                                    IR = Int((rec - 1) / 31) + 1
                                    Select Case IR
                                        Case 1 To 9
                                            yy = room.selectYear0
                                            strDay = CStr(IR + 3) & "月" & CStr(((rec - 1) Mod 31) + 1) & "日"
                                            str1 = IkRight(Str(IR + 3), 2) & "月" & IkRight(Str(((rec - 1) Mod 31) + 1), 2) & "日"
                                        Case 10 To 12
                                            yy = room.selectYear1
                                            strDay = CStr(IR - 9) & "月" & CStr(((rec - 1) Mod 31) + 1) & "日"
                                            str1 = IkRight(Str(IR - 9), 2) & "月" & IkRight(Str(((rec - 1) Mod 31) + 1), 2) & "日"

                                    End Select
                                    Sheet(1, ct - 1).Value = str1
                                    Dim wc As Short
                                    ' wc follows Weekday's default of Sunday = 1; YoubiDat is read
                                    ' with wc-1, Sunday first, while wcx shifts to Monday = 1
                                    ' through Sunday = 7 for the YS rows.
                                    wc = Weekday(CDate(yy & strDay))
                                    Dim wcx As Short
                                    wcx = wc - 1
                                    If wcx = 0 Then wcx = 7
                                    Sheet(2, ct - 1).Value = room.YoubiDat(wc - 1)
                                    Sheet(3, ct - 1).Value = IkRight(Str(mm), 2)
                                    Sheet(4, ct - 1).Value = IkRight(dd, 2)
                                    Sheet(5, ct - 1).Value = IkRight(num, 3)
                                    Sheet(6, ct - 1).Value = room.SeitoName(mm - 1, GK)
                                    Sheet(7, ct - 1).Value = room.SeitoSex(mm - 1, GK)
                                    code = room.HokenData.RoomData(i - 1).Ill '疾病1
                                    ' Codes outside 0 to 30 fall back to 0, which keeps the
                                    ' Illname and Illbunrui lookups within the 0 to 30 range they
                                    ' are read with.
                                    If code < 0 Or code > 30 Then code = 0
                                    Sheet(8, ct - 1).Value = room.Illname(0, code)
                                    Sheet(9, ct - 1).Value = room.Illbunrui(0, code)
                                    ' SumSS takes its inputs from the shared IllCODE and SumType,
                                    ' so both must be set before each call; SumType 0 is the first
                                    ' code set, 1 the Result set and 2 to 4 the Bikou codes.
                                    IllCODE = code
                                    SumType = 0
                                    SumSS()
                                    '---疾病集計
                                    Select Case room.Illbunrui(0, code)
                                        Case "内科"
                                            ss((mm - 1) * 3 + sei, 32, 0) = ss((mm - 1) * 3 + sei, 32, 0) + 1
                                            ss((mm - 1) * 3 + 3, 32, 0) = ss((mm - 1) * 3 + 3, 32, 0) + 1
                                            ss(9 + sei, 32, 0) = ss(9 + sei, 32, 0) + 1
                                            ss(12, 32, 0) = ss(12, 32, 0) + 1
                                        Case "外科"
                                            ss((mm - 1) * 3 + sei, 33, 0) = ss((mm - 1) * 3 + sei, 33, 0) + 1
                                            ss((mm - 1) * 3 + 3, 33, 0) = ss((mm - 1) * 3 + 3, 33, 0) + 1
                                            ss(9 + sei, 33, 0) = ss(9 + sei, 33, 0) + 1
                                            ss(12, 33, 0) = ss(12, 33, 0) + 1
                                    End Select
                                    ' Each visit adds to three MS rows (month, sex, total) in both
                                    ' its grade column and column 4; YS does the same with weekday
                                    ' rows.
                                    MS(x + 1, mm) = MS(x + 1, mm) + 1
                                    MS(12 + sei, mm) = MS(12 + sei, mm) + 1
                                    MS(15, mm) = MS(15, mm) + 1
                                    MS(x + 1, 4) = MS(x + 1, 4) + 1
                                    MS(12 + sei, 4) = MS(12 + sei, 4) + 1
                                    MS(15, 4) = MS(15, 4) + 1
                                    YS(wcx, mm) = YS(wcx, mm) + 1
                                    YS(7 + sei, mm) = YS(7 + sei, mm) + 1
                                    YS(10, mm) = YS(10, mm) + 1
                                    YS(wcx, 4) = YS(wcx, 4) + 1
                                    YS(7 + sei, 4) = YS(7 + sei, 4) + 1
                                    YS(10, 4) = YS(10, 4) + 1
                                    str1 = Trim(room.HokenData.RoomData(i - 1).inTime)
                                    Sheet(10, ct - 1).Value = str1
                                    str1 = Trim(room.HokenData.RoomData(i - 1).outTime)
                                    Sheet(11, ct - 1).Value = str1

                                    Sheet(12, ct - 1).Value = room.HokenData.RoomData(i - 1).Body
                                    code = room.HokenData.RoomData(i - 1).Result
                                    If code < 0 Or code > 30 Then code = 0
                                    Sheet(13, ct - 1).Value = room.Illname(1, code)
                                    IllCODE = code
                                    SumType = 1
                                    SumSS()
                                    ' Bikou q uses name set q+1 and SumType q+1 and fills Sheet
                                    ' columns 14 to 16.
                                    For q As Short = 1 To 3
                                        code = room.HokenData.RoomData(i - 1).Bikou(q - 1)
                                        If code < 0 Or code > 30 Then code = 0
                                        Sheet(13 + q, ct - 1).Value = room.Illname(q + 1, code)
                                        IllCODE = code
                                        SumType = q + 1
                                        SumSS()


                                    Next
                                End If
                            End If
                        End If
                    Next
                Next
            End If
        Next
        SumFlag = True
        IllSumDisp()
        FindDisp()
        MonthSum()
        ResultSum(1, Grid5)
        ResultSum(2, Grid6)
        ResultSum(3, Grid7)
        ResultSum(4, Grid8)
        YoubiSum()
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Copies ss layer kk into dvg: j runs over rows 1 to 31, i over grades 1 to 4 with 4 as all
    ''' grades, and k over male, female and total. Column 3*i+k-3 equals the ss column (i-1)*3+k, so
    ''' the grade 2 total lands in column 6. Zero counts show as blank. dvg needs the 32 rows and 13
    ''' columns that GridSet creates.
    ''' </summary>
    Private Sub ResultSum(kk As Integer, dvg As DataGridView)
        Dim a As Short
        For j As Integer = 1 To 31
            For i As Integer = 1 To 4
                For k As Integer = 1 To 3
                    ' Row j = 31 fills the 集計 row that GridSet appends after the 30 item rows.
                    a = ss((i - 1) * 3 + k, j, kk)
                    If a > 0 Then
                        dvg(3 * i + k - 3, j).Value = IkRight(Str(a), 3)

                    Else
                        dvg(3 * i + k - 3, j).Value = ""
                    End If
                Next
            Next
        Next
    End Sub
End Class
