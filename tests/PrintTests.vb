Imports HokenRoom

' Every print job goes through the print options dialog into its PrintPage handler.
Public Class PrintTests

    ''' <summary>
    ''' Gives each print test one visit to print. StartMain opens a fresh data folder, a student is
    ''' added as 2年3組15番, 5月20日 is shown, and that student is typed into row 0.
    ''' </summary>
    Private Shared Function WithVisit() As HokenRoom.HokenRoom
        Dim main = StartMain()
        AddStudent(main, 2, 3, 15, "山田花子", "女")
        ' Months from April are indexed from ComboBox2's start and January to March in ComboBox1's
        ' second entry. Here 5 gives ComboBox1 index 0, ComboBox2 index 1 (5 - 4) and ComboBox3
        ' index 19.
        ShowDay(main, 5, 20)
        EnterVisit(main, 0, 2, 3, 15)
        Return main
    End Function

    ' A page that shows a chart has its coloured bars on it.
    Private Shared Function HasColour(ByVal page As Printing.PreviewPageInfo) As Boolean
        ' Samples every second pixel in both directions of the rendered page image.
        Dim bmp As New Bitmap(page.Image)
        For y As Integer = 0 To bmp.Height - 1 Step 2
            For x As Integer = 0 To bmp.Width - 1 Step 2
                Dim c As Color = bmp.GetPixel(x, y)
                ' Grey, black and white pixels have equal red and blue, so only coloured ink
                ' passes the 60 gap; a pure red pixel gives 255. CInt matters because Byte minus
                ' Byte stays a Byte in Visual Basic and would overflow whenever blue exceeds red.
                If Math.Abs(CInt(c.R) - c.B) > 60 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Sub DaySheetPrintsOnePageAndASecondWhenRowsDoNotFit()
        UI.Run(Sub()
                   Dim main = WithVisit()
                   Assert.Single(PrintedPages(main.PrintDocument1, Sub() main.印刷ToolStripMenuItem1.PerformClick()))
                   ' prtOK is read right after the OK answer, while it still holds that outcome.
                   Assert.True(prtOK)
                   ' The other print item, with CheckBox1 of the options dialog ticked through
                   ' landscape, must give exactly two pages for the same day.
                   Assert.Equal(2, PrintedPages(main.PrintDocument1, Sub() main.印刷ToolStripMenuItem.PerformClick(), landscape:=True).Length)
               End Sub)
    End Sub

    <Fact>
    Sub CancelPrintsNothing()
        UI.Run(Sub()
                   Dim main = WithVisit()
                   ' cancel makes the options dialog answer Button2, so the preview controller
                   ' must receive no page at all and prtOK must end False.
                   Assert.Empty(PrintedPages(main.PrintDocument1, Sub() main.印刷ToolStripMenuItem1.PerformClick(), cancel:=True))
                   Assert.False(prtOK)
               End Sub)
    End Sub

    <Fact>
    Sub ReportPrintsOnlyTheRowsWithAStudent()
        UI.Run(Sub()
                   Dim main = WithVisit()
                   Assert.Single(PrintedPages(main.PrintDocument1, Sub() main.保健室利用状況報告書の印刷ToolStripMenuItem.PerformClick()))
                   Assert.Single(PrintedPages(main.PrintDocument1, Sub() main.利用状況報告書ToolStripMenuItem.PerformClick()))
                   ' Printing the report may not leave any row of the day's grid hidden; every row
                   ' must be visible once both prints end.
                   Assert.All(main.DataGridView1.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.True(r.Visible))
               End Sub)
    End Sub

    <Fact>
    Sub StudentTablePrints()
        UI.Run(Sub()
                   Dim main = WithVisit()
                   main.この生徒の利用状況ToolStripMenuItem.PerformClick()
                   ' The student view is reached as the program's default instance, and its own
                   ' PrintDocument1 is the one previewed.
                   Dim view = Forms.SeitoInfo
                   Assert.Single(PrintedPages(view.PrintDocument1, Sub() view.印刷PToolStripButton.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Sub EachStatisticsTabPrintsWithTheChartsOnMonthsAndWeekdays()
        UI.Run(Sub()
                   Dim main = WithVisit()
                   main.利用者集計ToolStripMenuItem.PerformClick()
                   Dim sum = Forms.HokenSum
                   ' Only 5月 is checked, so the one May visit is what the count in
                   ' ToolStripButton1 works on.
                   sum.CheckBox2.Checked = True
                   sum.ToolStripButton1.PerformClick()
                   For tab As Integer = 0 To 8
                       sum.TabControl1.SelectedIndex = tab
                       Dim pages = PrintedPages(sum.PrintDocument1, Sub() sum.印刷PToolStripButton.PerformClick())
                       Assert.Single(pages)
                       ' Of the nine tabs (indices 0 to 8), exactly tabs 3 and 4 must carry
                       ' coloured bars on their printed page.
                       Assert.Equal(tab = 3 Or tab = 4, HasColour(pages(0)))
                   Next
               End Sub)
    End Sub

End Class
