' Fills, prints and copies the result views of a tally form. Counts held in ss, MS, YS and
' FindData are copied into grids Grid1 to Grid4, and the month and weekday grids are also drawn as
' charts. Check boxes record which months and grades are chosen in ckMonth and ckGaku, and hide
' the matching month columns; the print title reads these flags back. The tab index ties the parts
' together: it selects what is copied, what is printed and whether the chart controls show, with
' tabs 3 and 4 holding Grid3/Chart1 and Grid4/Chart2. The double-click handler reads back the
' Grid2 column layout that FindDisp writes.
Partial Public Class HokenSum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call adds one to four rows of ss in the IllCODE column. The rows are the GA block's sei
    ''' slot, the block's slot 3, row 9+sei and row 12. Rows 9+sei and 12 grow on every call
    ''' whatever GA is, so they gather totals across blocks. For example, GA=2, sei=1, IllCODE=5
    ''' bumps rows 4, 6, 10 and 12.
    ''' </summary>
    Private Sub SumSS()
        ss((GA - 1) * 3 + sei, IllCODE, SumType) += 1
        ss((GA - 1) * 3 + 3, IllCODE, SumType) += 1
        ss(9 + sei, IllCODE, SumType) += 1
        ss(12, IllCODE, SumType) += 1

        ' The same four rows are bumped again in column 31, which therefore totals every IllCODE;
        ' IllSumDisp labels that row 合計.
        ss((GA - 1) * 3 + sei, 31, SumType) += 1
        ss((GA - 1) * 3 + 3, 31, SumType) += 1
        ss(9 + sei, 31, SumType) += 1
        ss(12, 31, SumType) += 1

    End Sub

    ''' <summary>
    ''' Shows only the SumType 0 layer of ss. Row (gr-1)*3+sei goes to grid column 3*gr+sei-2, one
    ''' to the right. For example, gr=1, sei=1 reads row 1 into column 2, and gr=4, sei=3 reads row
    ''' 12 into column 13.
    ''' </summary>
    Private Sub IllSumDisp()
        For ik = 1 To 33
            For gr = 1 To 4
                For sei As Short = 1 To 3
                    Dim kazu As Short = ss((gr - 1) * 3 + sei, ik, 0)
                    ' Zero counts are left blank rather than printed as 0.
                    If kazu > 0 Then
                        Grid1(3 * gr + sei - 2, ik).Value = IkRight(Str(kazu), 3)
                    Else
                        Grid1(3 * gr + sei - 2, ik).Value = ""
                    End If
                Next
            Next
        Next

        ' These labels are written after the loop, so they replace nothing the loop writes; the
        ' loop only fills columns 2 to 13.
        Grid1(1, 31).Value = "合計"
        Grid1(1, 32).Value = "内科的傷病"
        Grid1(1, 33).Value = "外科的傷病"

    End Sub

    ''' <summary>
    ''' Lists every entry, over gr 0 to 2 and retugou 1 to 1200, whose FindData value at index 12
    ''' reaches the ComboBox1 threshold. SelectedIndex 0 needs at least 1 and SelectedIndex 2 needs
    ''' at least 3. Grid2 is rebuilt from empty on each call.
    ''' </summary>
    Private Sub FindDisp()
        Grid2.Rows.Clear()

        Dim retugou
        Dim row As Short
        Dim i, gr, ck

        row = 0
        For gr = 0 To 2
            For retugou = 1 To 1200
                ck = FindData(gr, retugou, 12)
                If ck >= ComboBox1.SelectedIndex + 1 Then
                    row += 1
                    ' Rows.Add puts the running row number in column 0; the new row's index is
                    ' row-1, which the following cells use.
                    Grid2.Rows.Add(IkRight(Str(row), 3))
                    ' Columns 1 to 3 must keep this layout because Grid2_DoubleClick parses them
                    ' back. Example: gr=0, retugou=305 gives 1, Int(304/100)+1 = 4, and 305 Mod
                    ' 100 = 5.
                    Grid2(1, row - 1).Value = IkRight(Str(gr + 1), 2)
                    Grid2(2, row - 1).Value = IkRight(Str(Int((retugou - 1) / 100) + 1), 2)
                    Grid2(3, row - 1).Value = IkRight(Str(retugou Mod 100), 3)
                    Grid2(4, row - 1).Value = SeitoName(gr, retugou)
                    Grid2(17, row - 1).Value = IkRight(Str(ck), 4)

                    ' Indices 0 to 11 fill columns 5 to 16, the same columns the month check boxes
                    ' hide; index 12 is the value in column 17.
                    For i = 0 To 11
                        Grid2.Item(i + 5, row - 1).Value = IkRight(Str(FindData(gr, retugou, i)), 3)
                    Next

                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' GT is set from ComboBox2 before the ChartDisp calls. Both charts are always redrawn, so a
    ''' change made for one tab also refreshes the other.
    ''' </summary>
    Private Sub GraphDisp()
        GT = GetGrType(ComboBox2.SelectedIndex)
        ChartDisp(CheckBox18.Checked, 1, True, CheckBox19.Checked, _
            Grid3, Chart1, TabControl1.TabPages(3).Text & _
            "集計", 1, 12, 0, 2)

        ChartDisp(CheckBox18.Checked, 1, True, CheckBox19.Checked, _
            Grid4, Chart2, TabControl1.TabPages(4).Text & _
            "集計", 1, 7, 0, 2)

    End Sub

    ''' <summary>
    ''' Copies MS items 1 to 15 across and 1 to 4 down into Grid3 (row m-1), then redraws the charts
    ''' from the grids.
    ''' </summary>
    Public Sub MonthSum()

        For gk = 1 To 15
            For m = 1 To 4
                Grid3(gk, m - 1).Value = MS(gk, m)
            Next
        Next

        GraphDisp()

    End Sub

    ''' <summary>
    ''' Same as MonthSum, but for YS items 1 to 10 into Grid4.
    ''' </summary>
    Private Sub YoubiSum()

        For gk As Short = 1 To 10
            For m As Short = 1 To 4
                Grid4(gk, m - 1).Value = YS(gk, m)
            Next
        Next

        GraphDisp()

    End Sub

    ''' <summary>
    ''' Check boxes 1 to 12 each set ckMonth(n-1), show or hide Grid2 column n+4 (the FindData month
    ''' column), and show or hide Grid3 column n.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ckMonth(0) = CheckBox1.Checked
        Grid2.Columns(5).Visible = CheckBox1.Checked
        Grid3.Columns(1).Visible = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ckMonth(1) = CheckBox2.Checked
        Grid2.Columns(6).Visible = CheckBox2.Checked
        Grid3.Columns(2).Visible = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ckMonth(2) = CheckBox3.Checked
        Grid2.Columns(7).Visible = CheckBox3.Checked
        Grid3.Columns(3).Visible = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ckMonth(3) = CheckBox4.Checked
        Grid2.Columns(8).Visible = CheckBox4.Checked
        Grid3.Columns(4).Visible = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        ckMonth(4) = CheckBox5.Checked
        Grid2.Columns(9).Visible = CheckBox5.Checked
        Grid3.Columns(5).Visible = CheckBox5.Checked
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        ckMonth(5) = CheckBox6.Checked
        Grid2.Columns(10).Visible = CheckBox6.Checked
        Grid3.Columns(6).Visible = CheckBox6.Checked
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        ckMonth(6) = CheckBox7.Checked
        Grid2.Columns(11).Visible = CheckBox7.Checked
        Grid3.Columns(7).Visible = CheckBox7.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        ckMonth(7) = CheckBox8.Checked
        Grid2.Columns(12).Visible = CheckBox8.Checked
        Grid3.Columns(8).Visible = CheckBox8.Checked
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        ckMonth(8) = CheckBox9.Checked
        Grid2.Columns(13).Visible = CheckBox9.Checked
        Grid3.Columns(9).Visible = CheckBox9.Checked
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        ckMonth(9) = CheckBox10.Checked
        Grid2.Columns(14).Visible = CheckBox10.Checked
        Grid3.Columns(10).Visible = CheckBox10.Checked
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ckMonth(10) = CheckBox11.Checked
        Grid2.Columns(15).Visible = CheckBox11.Checked
        Grid3.Columns(11).Visible = CheckBox11.Checked
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        ckMonth(11) = CheckBox12.Checked
        Grid2.Columns(16).Visible = CheckBox12.Checked
        Grid3.Columns(12).Visible = CheckBox12.Checked
    End Sub

    ''' <summary>
    ''' Check boxes 13 to 15 only record ckGaku(1) to ckGaku(3); on this form the print title reads
    ''' them back.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        ckGaku(1) = CheckBox13.Checked
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        ckGaku(2) = CheckBox14.Checked
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        ckGaku(3) = CheckBox15.Checked
    End Sub

    ''' <summary>
    ''' Tab order decides the source: tab 0 is Sheet and tabs 1 to 8 are Grid1 to Grid8.
    ''' </summary>
    Private Sub コピーCToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーCToolStripButton.Click
        Select Case TabControl1.SelectedIndex
            Case 0
                CopySheet(Sheet)
            Case 1
                CopySheet(Grid1)
            Case 2
                CopySheet(Grid2)
            Case 3
                CopySheet(Grid3)
            Case 4
                CopySheet(Grid4)
            Case 5
                CopySheet(Grid5)
            Case 6
                CopySheet(Grid6)
            Case 7
                CopySheet(Grid7)
            Case 8
                CopySheet(Grid8)
        End Select

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        SumExe()
    End Sub

    ''' <summary>
    ''' Builds the title from the selected tab and the chosen months and grades, then prints only if
    ''' prtOK is true once the PrtOption dialog closes.
    ''' </summary>
    Private Sub 印刷PToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷PToolStripButton.Click

        ' PageCount restarts at zero for each print job.
        PageCount = 0

        TitleStr = "保健室利用状況(" & TabControl1.SelectedTab.Text & ")"

        Dim s As String = " 対象月："
        ' Example: months 0 and 1 and grade 2 chosen give " 対象月：" & MonthMei(0) & "/" &
        ' MonthMei(1) & "/対象学年：2年/".
        For i = 0 To 11
            If ckMonth(i) Then
                s += MonthMei(i) & "/"
            End If
        Next
        s += "対象学年："
        For gr = 1 To 3
            If ckGaku(gr) Then
                s += gr & "年/"
            End If
        Next
        TitleStr += s


        CL(0) = 0

        PrtOption.PrintDocument1 = PrintDocument1
        PrtOption.ShowDialog()
        If prtOK Then
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Each page's layout is chosen from the tab selected now, so changing tabs between dialog and
    ''' print changes what is printed.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Select Case TabControl1.SelectedIndex
            Case 0
                RowBoldSet(0)
                SheetPrt(Sheet, sender, e)
            Case 1
                RowBoldSet(1)

                RowBold(1) = 1
                ColBold(1) = 1 : ColBold(2) = 1
                ColBold(5) = 1
                ColBold(8) = 1
                ColBold(11) = 1

                UpLine(1) = 1
                ' Sets UpLine on 3, 4, 6, 7, 9, 10, 12 and 13, plus 1 set above: the first two of
                ' each three-column group, matching Grid1's 3*gr+sei-2 layout.
                For i = 3 To 13
                    If i Mod 3 = 0 Then
                        UpLine(i) = 1
                    End If
                    If i Mod 3 = 1 Then
                        UpLine(i) = 1
                    End If

                Next

                SheetPrt(Grid1, sender, e)

            Case 2
                RowBoldSet(0)
                ColBold(5) = 1
                ColBold(17) = 1
                SheetPrt(Grid2, sender, e)

            Case 3
                RowBold(3) = 1

                ColBold(1) = 1
                ColBold(13) = 1

                SheetPrt(Grid3, sender, e)
                Dim bmpimage As Image

                ' The chart reaches the page as the image that SaveImage writes to the stream.
                Using stream As New System.IO.MemoryStream()
                    Chart1.SaveImage(stream, System.Drawing.Imaging.ImageFormat.Bmp)
                    ' A Bitmap made from a stream needs that stream open while it is used, so it
                    ' is drawn and disposed inside the Using block.
                    bmpimage = New System.Drawing.Bitmap(stream)
                    ' The chart is placed at LeftMargin, 200 units down, at its on-screen width
                    ' and height.
                    e.Graphics.DrawImage(bmpimage, LeftMargin, 200, Chart1.Width, Chart1.Height)
                    bmpimage.Dispose()
                End Using

            Case 4

                RowBold(3) = 1

                ColBold(1) = 1
                ColBold(13) = 1

                SheetPrt(Grid4, sender, e)
                Dim bmpimage As Image

                Using stream As New System.IO.MemoryStream()
                    Chart2.SaveImage(stream, System.Drawing.Imaging.ImageFormat.Bmp)
                    bmpimage = New System.Drawing.Bitmap(stream)
                    e.Graphics.DrawImage(bmpimage, LeftMargin, 200, Chart2.Width, Chart2.Height)
                    bmpimage.Dispose()
                End Using

            Case 5, 6, 7, 8
                RowBoldSet(1)

                RowBold(1) = 1
                ColBold(4) = 1 : ColBold(7) = 1
                ColBold(10) = 1

                ' Sets UpLine on 2, 3, 5, 6, 8, 9, 11 and 12, the values whose remainder by 3 is 0
                ' or 2.
                For i = 2 To 13
                    If i Mod 3 = 0 Then
                        UpLine(i) = 1
                    End If
                    If i Mod 3 = 2 Then
                        UpLine(i) = 1
                    End If
                Next

                Select Case TabControl1.SelectedIndex
                    Case 5
                        SheetPrt(Grid5, sender, e)
                    Case 6
                        SheetPrt(Grid6, sender, e)
                    Case 7
                        SheetPrt(Grid7, sender, e)
                    Case 8
                        SheetPrt(Grid8, sender, e)
                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Clearing the grid stops rows from the old threshold from showing; they return only when
    ''' FindDisp runs again.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Grid2.Rows.Clear()
    End Sub

    ''' <summary>
    ''' LoadOK keeps the charts from being drawn while the form is still loading.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If LoadOK Then
            GraphDisp()
        End If
    End Sub

    Private Sub Grid2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid2.CellContentClick

    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If LoadOK Then
            GraphDisp()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If LoadOK Then
            GraphDisp()
        End If
    End Sub

    ''' <summary>
    ''' The chart options only affect tabs 3 and 4, so they are shown only there.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Select Case TabControl1.SelectedIndex
            Case 3, 4
                Label4.Visible = True
                ComboBox2.Visible = True
                CheckBox18.Visible = True
                CheckBox19.Visible = True
            Case Else
                Label4.Visible = False
                ComboBox2.Visible = False
                CheckBox18.Visible = False
                CheckBox19.Visible = False

        End Select

    End Sub

    Private Sub HokenSum_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Recovers the row's three values from Grid2 columns 1 to 3, as FindDisp wrote them, and opens
    ''' SeitoInfo at that position.
    ''' </summary>
    Private Sub Grid2_DoubleClick(sender As Object, e As EventArgs) Handles Grid2.DoubleClick
        If Grid2.CurrentCell Is Nothing Then
            Exit Sub
        End If

        Dim row As Short = Grid2.CurrentCell.RowIndex

        Dim gr As Integer = IkInt(Grid2(1, row).Value)
        Dim sei As Integer = IkInt(Grid2(2, row).Value)
        Dim rn As Integer = IkInt(Grid2(3, row).Value)

        SeitoInfo.Show()

        ' Setting -1 first makes the following assignments a real change even when SeitoInfo
        ' already shows the same indices.
        SeitoInfo.ToolStripComboBox1.SelectedIndex = -1
        SeitoInfo.ToolStripComboBox2.SelectedIndex = -1
        SeitoInfo.ToolStripComboBox3.SelectedIndex = -1

        ' The grid values start at 1 and the combo indices start at 0, hence the subtraction of 1.
        SeitoInfo.ToolStripComboBox1.SelectedIndex = gr - 1
        SeitoInfo.ToolStripComboBox2.SelectedIndex = sei - 1
        SeitoInfo.ToolStripComboBox3.SelectedIndex = rn - 1


    End Sub
End Class
