''' <summary>
''' Lists one student's visit records for the school year, one grid row per matching entry, with the
''' student chosen by grade, class and number in three combo boxes. Each selection change calls
''' PersonDisp, which clears the grid, checks the selection, shows the name and sex, and then scans
''' one record per calendar day for entries that carry the student's combined number. Load fills the
''' number list and sets column headers and visibility from shared tables. The print and copy
''' buttons pass the filled grid to shared routines. FileGet reads file number 1, so that file must
''' already be open.
''' </summary>
Public Class SeitoInfo
    ''' <summary>
    ''' 1-based grade, class and number set on every PersonDisp call, even when the checks that
    ''' follow reject them.
    ''' </summary>
    Dim G, C, N As Integer

    Private Sub SeitoInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        GridSet()
        ' Entries are added in order, so SelectedIndex + 1 equals the number, which matches the
        ' 1–100 range PersonDisp accepts.
        For i = 1 To 100
            ToolStripComboBox3.Items.Add(IkRight(Str(i), 2))
        Next
        ' Columns 9–11 receive the three remark codes in PersonDisp and are shown only when the
        ' matching ILLkoumoku flag is "1".
        For i = 0 To 2
            If ILLkoumoku(i) = "1" Then
                DataGridView1.Columns(i + 9).Visible = True
            Else
                DataGridView1.Columns(i + 9).Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' IllTitle index k names the column filled from Illname row k: 0 for column 3, 1 for column 8,
    ''' and 2–4 for columns 9–11.
    ''' </summary>
    Private Sub GridSet()
        DataGridView1.Columns(3).HeaderText = IllTitle(0)
        DataGridView1.Columns(8).HeaderText = IllTitle(1)
        DataGridView1.Columns(9).HeaderText = IllTitle(2)
        DataGridView1.Columns(10).HeaderText = IllTitle(3)
        DataGridView1.Columns(11).HeaderText = IllTitle(4)
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(sender As Object, e As EventArgs)
        PersonDisp()
    End Sub

    Private Sub コピーCToolStripButton_Click(sender As Object, e As EventArgs) Handles コピーCToolStripButton.Click
        CopySheet(DataGridView1)
    End Sub

    Private Sub 印刷PToolStripButton_Click(sender As Object, e As EventArgs) Handles 印刷PToolStripButton.Click
        Dim TSt As String

        ' PageCount is reset so each print job counts pages from the start, and the title joins
        ' the three selections with the student's name.
        PageCount = 0
        TSt = ToolStripComboBox1.Text + LabelGaku.Text + ToolStripComboBox2.Text + LabelClass.Text + ToolStripComboBox3.Text + LabelNo.Text
        TitleStr = My.Settings.プロジェクト名 + "< " + TSt + ToolStripLabel2.Text + ">"
        CL(0) = 0
        My.Forms.PrtOption.PrintDocument1 = PrintDocument1
        My.Forms.PrtOption.ShowDialog()
        ' Printing happens only when prtOK is True after the PrtOption dialog closes.
        If prtOK = True Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        RowBoldSet(0)
        SheetPrt(DataGridView1, sender, e)
    End Sub

    Private Sub DispInit()
        ToolStripLabel2.Text = ""
        LabelSex.Text = ""
    End Sub

    Private Sub PersonDisp()
        Dim h, k As Short
        Dim i, l, M, mm As Short
        Dim dd As Short
        Dim j As Short
        Dim personS As String = ""   '日付データ
        Dim personS1 As String = ""   '日付データ
        Dim num As Integer
        Dim p As Short
        Dim wd As Short
        Dim bk As Short
        Dim MD As Short

        ' SelectedIndex is -1 when nothing is chosen, so that value becomes 0 and fails the range
        ' checks below.
        G = ToolStripComboBox1.SelectedIndex + 1
        C = ToolStripComboBox2.SelectedIndex + 1
        N = ToolStripComboBox3.SelectedIndex + 1
        DataGridView1.Rows.Clear()
        If G < 1 Or G > 3 Then
            DispInit()
            Exit Sub
        End If
        If C < 1 Or C > 12 Then
            DispInit()
            Exit Sub
        End If
        If N < 1 Or N > 100 Then
            DispInit()
            Exit Sub
        End If
        ' mm indexes the per-grade student tables; for example, class 2 number 5 gives 105. A
        ' blank name means no student, and the grid stays empty.
        mm = (C - 1) * 100 + N
        If SeitoName(G - 1, mm) = "" Then
            DispInit()
            Exit Sub
        End If
        ToolStripLabel2.Text = SeitoName(G - 1, mm)
        LabelSex.Text = "(" + SeitoSex(G - 1, mm) + ")"
        Cursor.Current = Cursors.WaitCursor
        ' Packs the selection to compare with each entry's No; for example, grade 1, class 2,
        ' number 5 gives 10205.
        num = G * 10000 + C * 100 + N

        k = 0
        ' h walks the school year from April: h 0–8 maps to months 4–12 and h 9–11 to months 1–3,
        ' and MD picks that month's day count.
        For h = 0 To 11
            Select Case h
                Case 0 To 8
                    MD = h + 4
                Case 9 To 11
                    MD = h - 8
            End Select
            For dd = 1 To MonthDay(MD)
                ' Each month gets a fixed block of 31 record slots. For example, 2 May is h = 1
                ' and dd = 2, so M = 33.
                M = h * 31 + dd
                FileGet(1, HokenData, M)
                ' Each day record holds 50 entries. Every entry that matches adds its own row, so
                ' one day can yield several rows.
                For l = 1 To 50
                    If HokenData.RoomData(l - 1).No = num Then
                        mm = (C - 1) * 100 + N
                        i = 0
                        Select Case SeitoSex(G - 1, mm)  '性別判定 男=1 女=2
                            Case "男", "1"
                                i = 1
                            Case "女", "2"
                                i = 2
                        End Select
                        ' A row is added only when the sex resolves to 1 or 2, because a nonzero i
                        ' counts as True. k numbers the rows from 1.
                        If i Then
                            k = k + 1
                            DataGridView1.Rows.Add(IkRight(Str(k), 3))
                            ' p recovers the month slot from M. For M = 33, Int(32 / 31) + 1 = 2,
                            ' which is May, and the day is 32 Mod 31 + 1 = 2. personS is the
                            ' unpadded date for CDate, and personS1 is the padded text for column
                            ' 1.
                            p = Int((M - 1) / 31) + 1
                            Select Case p
                                Case 1 To 9
                                    personS = CStr(p + 3) + "月" + CStr((M - 1) Mod 31 + 1) + "日"
                                    personS1 = IkRight(Str(p + 3), 2) & "月" & IkRight(Str((M - 1) Mod 31 + 1), 2) & "日"
                                Case 10 To 12
                                    personS = CStr(p - 9) + "月" + CStr((M - 1) Mod 31 + 1) + "日"
                                    personS1 = IkRight(Str(p - 9), 2) & "月" & IkRight(Str((M - 1) Mod 31 + 1), 2) & "日"
                            End Select
                            DataGridView1.Item(1, k - 1).Value = personS1
                            ' The year is the school year's for April to December, the next one's
                            ' for January to March. Weekday returns 1 (Sunday) to 7, hence wd - 1.
                            wd = Weekday(CDate(If(p <= 9, selectYear0, selectYear1) + personS))
                            DataGridView1.Item(2, k - 1).Value = YoubiDat(wd - 1)
                            j = HokenData.RoomData(l - 1).Ill
                            ' Codes outside 0–30 fall back to 0 so the Illname lookup stays in
                            ' range. The same rule applies to Result and to each remark code.
                            If j < 0 Or j > 30 Then
                                j = 0
                            End If
                            DataGridView1.Item(3, k - 1).Value = Illname(0, j)
                            DataGridView1.Item(4, k - 1).Value = Illbunrui(0, j)
                            personS1 = Trim(HokenData.RoomData(l - 1).inTime)
                            DataGridView1.Item(5, k - 1).Value = personS1
                            personS1 = Trim(HokenData.RoomData(l - 1).outTime)
                            DataGridView1.Item(6, k - 1).Value = personS1
                            DataGridView1.Item(7, k - 1).Value = HokenData.RoomData(l - 1).Body
                            j = HokenData.RoomData(l - 1).Result
                            If j < 0 Or j > 30 Then
                                j = 0
                            End If
                            DataGridView1.Item(8, k - 1).Value = Illname(1, j)
                            ' Remark codes Bikou(0..2) go into columns 9–11, looked up in Illname
                            ' rows 2–4.
                            For bk = 1 To 3
                                j = HokenData.RoomData(l - 1).Bikou(bk - 1)
                                If j < 0 Or j > 30 Then
                                    j = 0
                                End If
                                DataGridView1.Item(8 + bk, k - 1).Value = Illname(1 + bk, j)
                            Next
                        End If
                    End If
                Next
            Next
        Next
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ToolStripComboBox1_Click(sender As Object, e As EventArgs) Handles ToolStripComboBox1.Click

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        PersonDisp()
    End Sub

    Private Sub ToolStripComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        PersonDisp()
    End Sub

    Private Sub ToolStripComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStripComboBox3.SelectedIndexChanged
        PersonDisp()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim i As Integer

        ' Steps back one number and stops at the first. Setting SelectedIndex raises
        ' SelectedIndexChanged, which redraws the grid through PersonDisp.
        i = ToolStripComboBox3.SelectedIndex
        If i > 0 Then
            ToolStripComboBox3.SelectedIndex = i - 1
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Dim i As Integer

        i = ToolStripComboBox3.SelectedIndex
        ' Steps forward one number and stops at the last entry.
        If i < ToolStripComboBox3.Items.Count - 1 Then
            ToolStripComboBox3.SelectedIndex = i + 1
        End If
    End Sub

    Private Sub SeitoInfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

End Class
