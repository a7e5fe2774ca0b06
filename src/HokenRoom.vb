' Shows and edits one day of a school health-room log. Each fiscal year is a fixed-length
' random-access file on channel 1, with one record per day slot holding weather, temperature,
' humidity, a journal text and 50 student visit rows. ComboBox10 picks the year file, ComboBox1–3
' pick the day, GetRecord turns month and day into a record number, and DataDisp loads that record
' into the text boxes and the grid. Grid edits are written back at once through CellValueChanged,
' gated by SaveOK. Journal fields are written only by NissiSave, when they differ from the Org*
' snapshot, before the day, the year or the program changes.
Option Strict Off

Public Class HokenRoom
    ''' <summary>
    ''' Date currently shown; set in Load, recomputed by the ComboBox2 handler and by GetRecord from
    ''' the combo selections.
    ''' </summary>
    Dim YY As Short, MM As Short, DD As Short   '設定年月日
    ''' <summary>
    ''' Today's date. In Load, thisYear becomes the fiscal start year, so January to March count
    ''' toward the previous year.
    ''' </summary>
    Dim thisYear As Short, ThisMonth As Short, Thisday As Short   '今日
    ''' <summary>
    ''' Stays False until Load finishes, so the ComboBox10 handler does not rebuild the year and
    ''' month combos while Load is still setting them itself.
    ''' </summary>
    Dim LoadOK As Boolean = False
    ''' <summary>
    ''' Gate for every write from the grid and editor combos; False while DataDisp fills the grid,
    ''' so filling does not write the values back to the file.
    ''' </summary>
    Dim SaveOK As Boolean = False
    ''' <summary>
    ''' Chooses the PrintPage layout: 0 prints the grid sheet (Insatsu), 1 prints the report with
    ''' stamp boxes and journal (Houkokusho).
    ''' </summary>
    Dim PrintIndex As Integer  '印刷中

    ''' <summary>
    ''' Record number whose journal is on screen; 0 means nothing is pending and NissiSave writes
    ''' nothing.
    ''' </summary>
    Dim OrgRec As Integer         '現在のレコード
    ''' <summary>
    ''' Together with the next three fields, a snapshot taken by DataDisp that NissiSave compares
    ''' against the controls to decide whether to write.
    ''' </summary>
    Dim OrgNissiText As String    '日誌テキスト
    Dim OrgOndo As String         '現在の気温
    Dim OrgSitsudo As String      '現在の湿度
    Dim OrgTenki As Integer       '現在の天気

    Private Sub HokenRoom_Load(sender As Object, e As EventArgs) Handles Me.Load
        Drv = My.Application.Info.DirectoryPath     'EXEのディレクトリパス
        ' Ensures a trailing backslash so file names can be appended directly to the path.
        If Drv.Substring(Len(Drv) - 1, 1) <> "\" Then Drv = Drv & "\"
        inifile = Drv & "Hoken.INI"

        ' Called only after inifile is set just above, since that path is built first.
        Call Readini()

        DataDrv = My.Settings.データの場所
        ' An empty data-location setting falls back to the program directory and that choice is
        ' saved back to settings.
        If DataDrv = "" Then DataDrv = Drv : My.Settings.データの場所 = DataDrv

        Me.Text = My.Settings.プロジェクト名
        ToolStripStatusLabel7.Text = SchoolName
        '１−５０行のセット
        With DataGridView1
            ' Exactly 50 rows, one per visit slot RoomData(0..49) of a day record; column 0 shows
            ' the row number as a two-character string.
            For i As Integer = 1 To 50
                .Rows.Add(IkRight(Str(i), 2))
            Next i
            '自動ソート禁止
            For Each col As DataGridViewColumn In .Columns
                ' Sorting stays off because a row's index is its RoomData slot; edits on a sorted
                ' grid would be written to the wrong slot.
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
        ' Headers and column visibility depend on code tables, so this runs after the rows and
        ' columns exist.
        Call GridSet()

        Call CodeOpen()
        Call SeitoOpen()

        '本日を設定
        thisYear = Now().Year
        ThisMonth = Now().Month
        Thisday = Now().Day

        '画面を表示する年月日を本日にセット
        YY = Now().Year : MM = Now().Month : DD = Now().Day
        ' Fiscal year starts in April: for example, on 10 February 2024, thisYear becomes 2023.
        If ThisMonth <= 3 Then thisYear -= 1

        '年度の設定 コンボボックスセット
        Dim startYear As Integer = 2003  '設定する最小値
        ' The list runs from 2003 to one past the current fiscal year, so Count-2 selects
        ' thisYear; with thisYear 2023 the items are 2003..2024 and index Count-2 holds 2023.
        Dim lastYear As Integer = thisYear + 1  '設定する最大値
        ComboBox10.Items.Clear()

        For i As Integer = startYear To lastYear
            ComboBox10.Items.Add(i)
        Next
        ' This assignment raises ComboBox10_SelectedIndexChanged, which opens the year file;
        ' LoadOK is still False, so that handler does not rebuild ComboBox1.
        ComboBox10.SelectedIndex = ComboBox10.Items.Count - 2  '2つめに大きい数をセット
        '↑年度の設定 コンボボックスセット完了

        '年月日設定
        '年((1))
        ComboBox1.Items.Clear()
        ' The two calendar years of the fiscal year, e.g. "2023年" and "2024年"; ComboBox10.Text + 1
        ' depends on Option Strict Off converting the text to a number.
        ComboBox1.Items.Add(ComboBox10.Text & "年")
        ComboBox1.Items.Add(ComboBox10.Text + 1 & "年")
        ' April–December belongs to the first calendar year, January–March to the second; the
        ' selection raises ComboBox1's handler, which fills the month list.
        Select Case ThisMonth
            Case 4 To 12 '4～12月なら前年度の4月以降
                ComboBox1.SelectedIndex = 0
            Case 1, 2, 3 '1～3月なら今年度の1月以降
                ComboBox1.SelectedIndex = 1
        End Select

        '月((2))
        Select Case ThisMonth
            Case 4 To 12  '4～12月なら前年度の4月以降
                ' The month list for the first year is 4..12, so July becomes index 3; for the
                ' second year the list is 1..3, so the index is month minus 1. Selecting fills the
                ' day list.
                ComboBox2.SelectedIndex = ThisMonth - 4
            Case 1, 2, 3  '1～3月なら今年度の1月以降
                ComboBox2.SelectedIndex = ThisMonth - 1
        End Select

        ' Selecting the day raises ComboBox3's handler, which calls DataDisp and shows today's
        ' record.
        ComboBox3.SelectedIndex = DD - 1

        ' Pens of increasing width; printing here uses P(1) for boxes and lines.
        P(0) = New Pen(Color.Black, 0.3)
        P(1) = New Pen(Color.Black, 1)
        P(2) = New Pen(Color.Black, 2)
        P(3) = New Pen(Color.Black, 3)

        Call CodeBoxSet()

        データ初期化ToolStripMenuItem.Enabled = Admin
        コード表ToolStripMenuItem.Enabled = Admin
        環境設定ToolStripMenuItem.Enabled = Admin
        利用状況報告書ToolStripMenuItem.Enabled = Admin
        ' Non-admin users get a read-only grid, and SelectionChanged also never shows the code
        ' editor combos for them.
        DataGridView1.ReadOnly = Not (Admin)
        行削除ToolStripMenuItem.Enabled = Admin
        保健室利用状況報告書の印刷ToolStripMenuItem.Enabled = Admin

        ' Tabs are rebuilt so TabPage2 exists only for admin users.
        TabControl1.TabPages.Clear()

        Select Case Admin
            Case True
                TabControl1.TabPages.Add(TabPage1)
                TabControl1.TabPages.Add(TabPage2)
                TabControl1.SelectedIndex = 0
            Case Else
                TabControl1.TabPages.Add(TabPage1)
                TabControl1.SelectedIndex = 0
        End Select

        ComboBox10.Enabled = Admin  '2022/08/16
        ' Set last, so later year changes take the full rebuild path in the ComboBox10 handler.
        LoadOK = True
    End Sub

    ''' <summary>
    ''' Fills the five code editor combos with a blank at index 0 and Illname entries 1..30 after
    ''' it, so a combo's SelectedIndex equals the code stored in the file, the same 0–30 range
    ''' DataDisp accepts.
    ''' </summary>
    Public Sub CodeBoxSet()
        Dim ill As Short
        '傷病名設定
        ComboBox5.Items.Clear() : ComboBox5.Items.Add("")
        ComboBox6.Items.Clear() : ComboBox6.Items.Add("")
        ComboBox7.Items.Clear() : ComboBox7.Items.Add("")
        ComboBox8.Items.Clear() : ComboBox8.Items.Add("")
        ComboBox9.Items.Clear() : ComboBox9.Items.Add("")
        For ill = 1 To 30
            ComboBox5.Items.Add(Illname(0, ill))
            ComboBox6.Items.Add(Illname(1, ill))
            ComboBox7.Items.Add(Illname(2, ill))
            ComboBox8.Items.Add(Illname(3, ill))
            ComboBox9.Items.Add(Illname(4, ill))
        Next ill
    End Sub

    ''' <summary>
    ''' Column headers for the coded columns come from IllTitle; column 6 uses title 0 and columns
    ''' 11–14 use titles 1–4. Columns 12–14 are visible only when the matching ILLkoumoku flag is
    ''' "1".
    ''' </summary>
    Private Sub GridSet()
        '見出しの設定
        DataGridView1.Columns(6).HeaderText = IllTitle(0)
        DataGridView1.Columns(11).HeaderText = IllTitle(1)
        DataGridView1.Columns(12).HeaderText = IllTitle(2)
        DataGridView1.Columns(13).HeaderText = IllTitle(3)
        DataGridView1.Columns(14).HeaderText = IllTitle(4)

        For i As Integer = 0 To 2
            DataGridView1.Columns(i + 12).Visible = ILLkoumoku(i) = "1"
        Next
    End Sub

    Private Sub 環境設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 環境設定ToolStripMenuItem.Click
        RoomOption.ShowDialog()

        ' Flag is read after the dialog closes: 1 refreshes the title and headers; 2 reloads
        ' students, reopens the year file and redisplays the current day.
        Select Case Flag
            Case 1
                Me.Text = My.Settings.プロジェクト名
                Call GridSet()
            Case 2
                Call SeitoOpen()
                Call DataOpen()
                Call DataDisp()
        End Select

    End Sub

    ''' <summary>
    ''' The file name comes from the fiscal year, e.g. "2023年.dat" under DataDrv. Channel 1 is
    ''' closed first so switching years reopens it cleanly; it is opened for random access with
    ''' record length 2410, shared, and an empty file is initialised by DataInit.
    ''' </summary>
    Private Sub DataOpen()
        DataFilename = ComboBox10.Text & "年.dat"
        FileClose(1)

        FileOpen(1, DataDrv + DataFilename, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 2410)
        If LOF(1) = 0 Then
            MessageBox.Show("保健室データ(" + DataFilename + ")を新規作成します。", "新規作成")
            Call DataInit()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click    '「翌日」
        NextDay()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click    '「前日」
        BackDay()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click    '「本日」
        '本日を画面に
        If thisYear <> ComboBox10.Text Then
            ComboBox10.SelectedIndex = ComboBox10.Items.Count - 2
        End If

        Select Case ThisMonth
            Case 4 To 12 '4～12月なら前年度の4月以降
                ComboBox1.SelectedIndex = 0
            Case 1, 2, 3 '1～3月なら今年度の1月以降
                ComboBox1.SelectedIndex = 1
        End Select

        Select Case ThisMonth
            Case 4 To 12 '4～12月なら前年度の4月以降
                ComboBox2.SelectedIndex = ThisMonth - 4
            Case 1, 2, 3 '1～3月なら今年度の1月以降
                ComboBox2.SelectedIndex = ThisMonth - 1
        End Select

        ComboBox3.SelectedIndex = Thisday - 1
    End Sub

    Private Sub 終了ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 終了ToolStripMenuItem.Click
        ' Pending journal changes are saved first because End stops the program immediately.
        Call NissiSave()
        End
    End Sub

    Private Sub コード表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles コード表ToolStripMenuItem.Click
        CodeMake.ShowDialog()
    End Sub

    Private Sub データ作成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles データ作成ToolStripMenuItem.Click
        SeitoMake.ShowDialog()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged   '年（年度）選択
        Dim i As Integer
        ' The month list depends on the chosen year entry: index 0 gives months 4–12, index 1
        ' gives 1–3, so BackDay and NextDay can move across entries.
        ComboBox2.Items.Clear()         '月のコンボボックスを選んだ年により再度用意
        With ComboBox1
            Select Case .SelectedIndex
                Case 0
                    For i = 4 To 12
                        ComboBox2.Items.Add(IkRight(Str(i), 2) & "月")
                    Next i
                Case 1
                    For i = 1 To 3
                        ComboBox2.Items.Add(IkRight(Str(i), 2) & "月")
                    Next i
            End Select
        End With
        ' Keeps both year strings in shared variables for use outside this form.
        selectYear0 = ComboBox1.Items(0)
        selectYear1 = ComboBox1.Items(1)
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged   '月選択
        Dim d As Short
        ' Val reads the leading number, e.g. "2024年" gives 2024; February is given 29 days when
        ' that year is divisible by 4.
        YY = Val(ComboBox1.Text)
        If YY Mod 4 = 0 Then
            MonthDay(2) = 29
        Else
            MonthDay(2) = 28
        End If
        ' Month items are built as IkRight(Str(i),2) & "月", e.g. " 4月", so Val yields 4.
        MM = Val(ComboBox2.Text)
        ' Clearing leaves no day selected, so callers must set ComboBox3.SelectedIndex afterwards
        ' to trigger a display.
        ComboBox3.Items.Clear()
        For d = 1 To MonthDay(MM)
            ComboBox3.Items.Add(IkRight(Str(d), 2) & "日")
        Next d
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged   '日選択
        Dim WW As Short
        ' The three combo texts are joined into one date string and parsed by CDate; DayOfWeek 0
        ' (Sunday) is shown red and 6 (Saturday) green.
        WW = CDate(ComboBox1.Text & ComboBox2.Text & ComboBox3.Text).DayOfWeek
        Label5.Text = "(" & YoubiDat(WW) & "曜日)"
        Label5.ForeColor = Color.Black
        Select Case WW
            Case 0
                Label5.ForeColor = Color.Red
            Case 6
                Label5.ForeColor = Color.Green
        End Select
        '日誌表示
        DataDisp()
    End Sub

    ''' <summary>
    ''' Steps back one day. On day index 0 it moves to the last day of the previous month; from the
    ''' first month of the second year entry (January) it switches to the first entry's last month
    ''' (December). On 1 April of the first entry nothing happens.
    ''' </summary>
    Public Sub BackDay()                      '「前日」
        Dim sw As Short
        sw = ComboBox3.SelectedIndex
        Select Case sw
            Case 0       '1日→前月に
                If ComboBox2.SelectedIndex = 0 Then
                    If ComboBox1.SelectedIndex <> 0 Then
                        ComboBox1.SelectedIndex -= 1
                        ' Changing the month index rebuilds the day list first, so Items.Count - 1
                        ' is that month's last day, e.g. 28 or 29 when moving from 1 March to
                        ' February.
                        ComboBox2.SelectedIndex = ComboBox2.Items.Count - 1
                        ComboBox3.SelectedIndex = ComboBox3.Items.Count - 1
                    End If
                Else
                    ComboBox2.SelectedIndex -= 1
                    ComboBox3.SelectedIndex = ComboBox3.Items.Count - 1
                End If
            Case Is > 0   '前日に
                ComboBox3.SelectedIndex = sw - 1
        End Select
    End Sub

    ''' <summary>
    ''' Steps forward one day; the Case value is evaluated at run time against the current day
    ''' count. At the end of December it moves to 1 January of the second year entry, and at the end
    ''' of March of that entry nothing happens.
    ''' </summary>
    Public Sub NextDay()                      '「翌日」
        Dim sw As Short
        sw = ComboBox3.SelectedIndex
        Select Case sw
            Case ComboBox3.Items.Count - 1       '月末
                If ComboBox2.SelectedIndex = ComboBox2.Items.Count - 1 Then    '12月末
                    If ComboBox1.SelectedIndex <> ComboBox1.Items.Count - 1 Then
                        ComboBox1.SelectedIndex += 1
                        ComboBox2.SelectedIndex = 0
                        ComboBox3.SelectedIndex = 0
                    End If
                Else
                    ComboBox2.SelectedIndex += 1
                    ComboBox3.SelectedIndex = 0
                End If
            Case Else       '翌日に
                ComboBox3.SelectedIndex = sw + 1
        End Select
    End Sub

    '------------------------------------------------------------------------------DataGridView1
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim r As Integer
        Dim HNo As Short        'HokenRoom内部No
        Dim Jo As Integer         '学年
        Dim KK As Integer         '組
        Dim nn As Integer         '番
        Dim ss As Short         '生徒一覧index
        Dim txt As String

        ' Ignores changes made while DataDisp fills the grid, and before the first display.
        If SaveOK = False Then Exit Sub

        HNo = e.RowIndex + 1
        ' RowIndex is -1 for header cells, which gives HNo 0.
        If HNo < 1 Then Exit Sub    '内部的nullが来るため
        ss = e.ColumnIndex
        txt = DataGridView1(ss, HNo - 1).Value

        '------------------------------------------------------------------------------1
        Call GetRecord()                                                                                                    'レコード番号取得
        FileGet(1, HokenData, Rec)

        '----- Check
        r = HokenData.RoomData(HNo - 1).No
        Select Case ss
            ' Grade, class and number are validated together; an out-of-range cell is blanked,
            ' which raises this handler again for that column. The student is stored as
            ' grade*10000 + class*100 + number, e.g. grade 2, class 5, number 17 gives 20517, and
            ' any invalid part contributes 0.
            Case 1, 2, 3
                Jo = IkInt(DataGridView1(1, HNo - 1).Value)
                KK = IkInt(DataGridView1(2, HNo - 1).Value)
                nn = IkInt(DataGridView1(3, HNo - 1).Value)
                If Jo < 1 Or Jo > 3 Then DataGridView1(1, HNo - 1).Value = "" : Jo = 0
                If KK < 1 Or KK > 12 Then DataGridView1(2, HNo - 1).Value = "" : KK = 0
                If nn < 1 Or nn > 100 Then DataGridView1(3, HNo - 1).Value = "" : nn = 0

                r = Jo * 10000 + KK * 100 + nn   '生徒No計算
                HokenData.RoomData(HNo - 1).No = r                                    '格納
                FilePut(1, HokenData, Rec)                                                                 '書き込み
                If Jo > 0 And KK > 0 And nn > 0 Then
                    ' Student arrays are indexed by grade-1 and (class-1)*100 + number, e.g. class
                    ' 5, number 17 gives 417. Writing the name and sex cells raises this handler
                    ' for columns 4 and 5, which match no Case.
                    ss = (KK - 1) * 100 + nn
                    DataGridView1(4, HNo - 1).Value = SeitoName(Jo - 1, ss) '氏名
                    DataGridView1(5, HNo - 1).Value = SeitoSex(Jo - 1, ss)   '性
                Else
                    DataGridView1(4, HNo - 1).Value = ""
                    DataGridView1(5, HNo - 1).Value = ""
                End If

            ' Coded columns store the editor combo's SelectedIndex, not the cell text. The
            ' ComboBox*_SelectedIndexChanged handlers write the cell, and that write raises this
            ' event, which then reads the combo index.
            Case 6    '傷病名１の内容を保存 Store
                HokenData.RoomData(HNo - 1).Ill = ComboBox5.SelectedIndex
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 8    '来室時間
                ' Times and temperature are stored as the typed text.
                HokenData.RoomData(HNo - 1).inTime = txt
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 9    '退出時間
                HokenData.RoomData(HNo - 1).outTime = txt
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 10    '体温
                HokenData.RoomData(HNo - 1).Body = txt
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 11    '処置の内容を保存  Store
                HokenData.RoomData(HNo - 1).Result = ComboBox6.SelectedIndex
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 12    '場所
                HokenData.RoomData(HNo - 1).Bikou(0) = ComboBox7.SelectedIndex
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 13    'メモ
                HokenData.RoomData(HNo - 1).Bikou(1) = ComboBox8.SelectedIndex
                FilePut(1, HokenData, Rec)                                    '書き込み
            Case 14    '備考
                HokenData.RoomData(HNo - 1).Bikou(2) = ComboBox9.SelectedIndex
                FilePut(1, HokenData, Rec)                                    '書き込み
        End Select

        ' Status counts are refreshed after every edit.
        Call CountIll()

    End Sub

    Private Sub DataDisp()
        Dim NN As Short
        Dim ill As Short '傷病コード
        Dim Jo As Short
        Dim n As Short
        Dim strSt As String     '日誌
        Dim a As Short
        Dim i As Short
        Dim m As Short
        Dim h As Short
        '日誌表示
        Call NissiSave()
        SaveOK = False
        Call GetRecord()                                       '年月日から該当レコードを求める
        ' Valid records are 1–372 (12 months of 31 slots); outside that the method returns with
        ' SaveOK still False, so nothing is written until a valid day is shown.
        If Rec <= 0 Or Rec > 372 Then Exit Sub
        FileGet(1, HokenData, Rec)
        '天気
        ComboBox4.SelectedIndex = HokenData.Tenki
        '気温
        TextBox1.Text = TextUp(HokenData.Ondo)
        '湿度
        TextBox3.Text = TextUp(HokenData.Situdo)
        '日誌
        strSt = TextUp(HokenData.comment)
        ' An empty journal is shown as a four-line template from OrgDiary; the template counts as
        ' the original text, so it is saved only if edited.
        If strSt = "" Then strSt = OrgDiary(0) & vbCrLf & OrgDiary(1) & vbCrLf & OrgDiary(2) & vbCrLf & OrgDiary(3)
        TextBox2.Text = strSt

        OrgNissiText = strSt
        OrgOndo = TextBox1.Text
        OrgSitsudo = TextBox3.Text
        OrgTenki = HokenData.Tenki

        '個人記録表示
        For i = 1 To 50

            '氏名・学年組・番号表示
            a = HokenData.RoomData(i - 1).No
            ' Decodes the student number, e.g. 20517 gives Jo 2, m 517, n 5, h 17; any part out of
            ' range becomes 0, which blanks the row.
            Jo = Int(a / 10000)        '　学年
            m = a - Jo * 10000        '　4桁のうち100の位まで
            n = Int(m / 100)        '　組
            h = m Mod 100                '　番号
            If Jo < 0 Or Jo > 3 Then Jo = 0
            If n < 0 Or n > 12 Then n = 0
            If h < 0 Or h > 100 Then h = 0

            If Jo > 0 And n > 0 And h > 0 Then '学年組・番号・行番号からIndexを求める
                DataGridView1(1, i - 1).Value = IkRight(Str(Jo), 2)
                DataGridView1(2, i - 1).Value = IkRight(Str(n), 2)
                DataGridView1(3, i - 1).Value = IkRight(Str(h), 2)

                NN = (n - 1) * 100 + h   '生徒配列上のインデックス
                DataGridView1(4, i - 1).Value = TextUp(SeitoName(Jo - 1, NN))    '氏名
                DataGridView1(5, i - 1).Value = SeitoSex(Jo - 1, NN)   '性

                ill = HokenData.RoomData(i - 1).Ill        '傷病名コードセット
                ' Codes outside 0–30 are shown as code 0, the blank entry.
                If ill < 0 Or ill > 30 Then ill = 0
                DataGridView1(6, i - 1).Value = Illname(0, ill)        '傷病名１
                DataGridView1(7, i - 1).Value = Illbunrui(0, ill)        '分類１
                strSt = Trim(HokenData.RoomData(i - 1).inTime)        '来室時間
                DataGridView1(8, i - 1).Value = strSt
                strSt = Trim(HokenData.RoomData(i - 1).outTime)        '退出時間
                DataGridView1(9, i - 1).Value = strSt
                DataGridView1(10, i - 1).Value = HokenData.RoomData(i - 1).Body        '体温

                ill = HokenData.RoomData(i - 1).Result        '処置
                If ill < 0 Or ill > 30 Then ill = 0
                DataGridView1(11, i - 1).Value = Illname(1, ill)        '処置

                ' n is reused here as the loop counter for columns 12–14 and Illname rows 2–4; NN
                ' was already computed from the class value above.
                For n = 1 To 3 '場所
                    ill = HokenData.RoomData(i - 1).Bikou(n - 1)
                    If ill < 0 Or ill > 30 Then ill = 0
                    DataGridView1(n + 11, i - 1).Value = Illname(n + 1, ill)    '場所
                Next n
            Else
                ' Rows without a valid student have every column except the row number cleared.
                For h = 1 To DataGridView1.Columns.Count - 1
                    DataGridView1(h, i - 1).Value = ""
                Next h
            End If
        Next i

        '病名集計
        Call CountIll()

        'フォーカスをグリッドへセット
        DataGridView1.Select()
        ' Setting CurrentCell raises SelectionChanged for column 0, which hides the editors; with
        ' SaveOK False, the combo resets below return early without touching the grid.
        DataGridView1.CurrentCell = DataGridView1(0, 0)

        '傷病名のコンボボックスを閉じる
        ComboBox5.SelectedIndex = -1
        ComboBox5.Visible = False
        ComboBox6.SelectedIndex = -1
        ComboBox6.Visible = False
        ComboBox7.SelectedIndex = -1
        ComboBox7.Visible = False
        ComboBox8.SelectedIndex = -1
        ComboBox8.Visible = False
        ComboBox9.SelectedIndex = -1
        ComboBox9.Visible = False
        ' The snapshot now belongs to this record, and grid edits are written again.
        OrgRec = Rec
        SaveOK = True
    End Sub

    ''' <summary>
    ''' Counts rows by the classification text in column 7 into slots 1–3 (slot 0 is unused) and
    ''' writes the counts and their total to the first four status items, which the report also
    ''' prints.
    ''' </summary>
    Public Sub CountIll()
        '内科、外科の集計
        Dim IIcount(3) As Short
        Dim bunrui As Object, i As Integer

        For i = 1 To 50
            bunrui = DataGridView1(7, i - 1).Value
            Select Case bunrui
                Case "内科"
                    IIcount(1) += 1
                Case "外科"
                    IIcount(2) += 1
                Case "その他"
                    IIcount(3) += 1
            End Select
        Next i

        StatusStrip1.Items(0).Text = "内科的" & Str(IIcount(1)) & "人"
        StatusStrip1.Items(1).Text = "外科的" & Str(IIcount(2)) & "人"
        StatusStrip1.Items(2).Text = "その他" & Str(IIcount(3)) & "人"
        StatusStrip1.Items(3).Text = "合　計" & Str(IIcount(1) + IIcount(2) + IIcount(3)) & "人"
    End Sub

    Private Sub NissiSave()
        '現在選択されている日付の日誌、天候、気温、湿度を退避
        If OrgRec <> 0 Then
            If (OrgNissiText <> TextBox2.Text) Or
            (OrgOndo <> TextBox1.Text) Or
            (OrgSitsudo <> TextBox3.Text) Or
            (OrgTenki <> ComboBox4.SelectedIndex) Then
                ' The record is read again so that only weather, temperature, humidity and journal
                ' are overwritten and the visit rows stay as stored.
                FileGet(1, HokenData, OrgRec)
                HokenData.Ondo = TextBox1.Text
                HokenData.Situdo = TextBox3.Text
                HokenData.comment = TextBox2.Text
                HokenData.Tenki = ComboBox4.SelectedIndex
                FilePut(1, HokenData, OrgRec)
            End If
        End If
    End Sub

    '------
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        Dim x As Short, y As Short
        Dim s As String

        x = DataGridView1.CurrentCell.RowIndex     'その行のElement
        y = DataGridView1.CurrentCell.ColumnIndex  'Columnの番号

        ' Each editor combo is shown only when its column is current and the user is an admin.
        ComboBox5.Visible = y = 6 And Admin
        ComboBox6.Visible = y = 11 And Admin
        ComboBox7.Visible = y = 12 And Admin
        ComboBox8.Visible = y = 13 And Admin
        ComboBox9.Visible = y = 14 And Admin

        s = DataGridView1(4, x).Value
        ' The context-menu item is shown only for rows with a student name, and its text includes
        ' that name.
        ContextMenuStrip1.Items(0).Visible = (s <> "")
        ContextMenuStrip1.Items(0).Text = "(" & DataGridView1(4, x).Value & ")の利用状況を表示する"
    End Sub

    Private Sub GetRecord()
        ' The day comes from the index, not the text: index 0 is day 1.
        DD = ComboBox3.SelectedIndex + 1    '日選択から"日"を取り除き日をセット
        MM = IkInt(IkLeft(ComboBox2.Text, 2))    '月決定
        ' Each month gets 31 slots starting in April: 1 April gives 1, 31 December gives 8*31+31 =
        ' 279, 1 January gives 9*31+1 = 280, 31 March gives 11*31+31 = 372. If no month is
        ' selected, MM is 0, no case matches and Rec keeps its previous value.
        Select Case MM
            Case 1, 2, 3     '4月時点での行位置
                Rec = (MM + 8) * 31 + DD
            Case Is > 3     '1月時点での行位置
                Rec = (MM - 4) * 31 + DD
        End Select
    End Sub

    ''' <summary>
    ''' Writes the chosen name and its classification into the current row; the cell write raises
    ''' CellValueChanged for column 6, which stores this index in the file.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged 'DataGridView1の傷病名で選択が変わったとき
        If SaveOK = False Then Exit Sub
        Dim HNo As Short
        Dim ill As Short
        HNo = DataGridView1.CurrentCell.RowIndex + 1
        ill = ComboBox5.SelectedIndex
        DataGridView1(6, HNo - 1).Value = Illname(0, ill)
        DataGridView1(7, HNo - 1).Value = Illbunrui(0, ill)
    End Sub

    Private Sub 行削除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 行削除ToolStripMenuItem.Click
        Dim x As Integer
        Dim y As Integer

        ' The row index is the RoomData slot whose stored fields the clearing below will
        ' overwrite.
        x = DataGridView1.CurrentCell.RowIndex     'その行のElement
        If MessageBox.Show("No" & Str(x + 1) & " のデータを削除します。" & vbCrLf &
                           "よろしいですか？", "行削除",
                   MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' The combos are set to index 0 and every cell is cleared, which raises CellValueChanged
            ' for each column, even when a combo was already at 0. That handler writes a zero
            ' student value, blank times and zero codes to the file for this row.
            For y = 1 To DataGridView1.Columns.Count - 1
                Select Case y
                    Case 6
                        ComboBox5.SelectedIndex = 0
                    Case 11
                        ComboBox6.SelectedIndex = 0
                    Case 12
                        ComboBox7.SelectedIndex = 0
                    Case 13
                        ComboBox8.SelectedIndex = 0
                    Case 14
                        ComboBox9.SelectedIndex = 0
                End Select
                DataGridView1(y, x).Value = ""
            Next
        End If
    End Sub

    Private Sub 印刷ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 印刷ToolStripMenuItem.Click
        Call Insatsu()
    End Sub

    ''' <summary>
    ''' Like ComboBox5's handler, but for column 11; the cell write stores this index as the Result
    ''' code.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        If SaveOK = False Then Exit Sub
        Dim HNo As Short
        Dim ill As Short
        HNo = DataGridView1.CurrentCell.RowIndex + 1
        ill = ComboBox6.SelectedIndex
        DataGridView1(11, HNo - 1).Value = Illname(1, ill)
    End Sub

    Private Sub この生徒の利用状況ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles この生徒の利用状況ToolStripMenuItem.Click
        SeitoJoho()
    End Sub

    ''' <summary>
    ''' Opens the student-info form only for a row with a valid grade, class and number. Its combos
    ''' are reset to -1 first, so each later assignment is a real change even when the same student
    ''' is already selected.
    ''' </summary>
    Private Sub SeitoJoho()
        Dim a As Short
        Dim J As Integer
        Dim K As Integer
        Dim N As Integer

        a = DataGridView1.CurrentCell.RowIndex
        J = IkInt(DataGridView1(1, a).Value)
        K = IkInt(DataGridView1(2, a).Value)
        N = IkInt(DataGridView1(3, a).Value)

        If J <= 0 Or J > 3 Then Exit Sub
        If K <= 0 Or K > 12 Then Exit Sub
        If N <= 0 Or N > 100 Then Exit Sub

        SeitoInfo.Show()

        SeitoInfo.ToolStripComboBox1.SelectedIndex = -1
        SeitoInfo.ToolStripComboBox2.SelectedIndex = -1
        SeitoInfo.ToolStripComboBox3.SelectedIndex = -1
        SeitoInfo.ToolStripComboBox1.SelectedIndex = J - 1
        SeitoInfo.ToolStripComboBox2.SelectedIndex = K - 1
        SeitoInfo.ToolStripComboBox3.SelectedIndex = N - 1

    End Sub
    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        SeitoInfo.Show()
    End Sub
    Private Sub 利用者集計ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 利用者集計ToolStripMenuItem.Click
        HokenSum.Show()
    End Sub

    Private Sub 項目別集計ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 項目別集計ToolStripMenuItem.Click
        ' Each summary menu item opens HokenSum on a different tab index.
        HokenSum.Show()
        HokenSum.TabControl1.SelectedIndex = 1
    End Sub

    Private Sub 月別集計ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 月別集計ToolStripMenuItem.Click
        HokenSum.Show()
        HokenSum.TabControl1.SelectedIndex = 3
    End Sub
    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        HokenSum.Show()
        HokenSum.TabControl1.SelectedIndex = 2
    End Sub

    Private Sub Houkokusho()
        ' Report print: PrtOption sets prtOK, and Print raises PrintPage with PrintIndex 1.
        PrintIndex = 1
        PageCount = 0
        TitleStr = ReportName
        CL(0) = 0
        NewSize = 8
        TitleFontSize = 10
        PrtOption.PrintDocument1 = PrintDocument1
        PrtOption.ShowDialog()
        If prtOK = False Then Exit Sub
        PrintDocument1.Print() '印刷
    End Sub

    Private Sub 保健室利用状況報告書の印刷ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保健室利用状況報告書の印刷ToolStripMenuItem.Click
        Call Houkokusho()
    End Sub

    Private Sub 利用状況報告書ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 利用状況報告書ToolStripMenuItem.Click
        Call Houkokusho()
    End Sub

    Private Sub データ初期化ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles データ初期化ToolStripMenuItem.Click
        If MessageBox.Show("保健室データ(" + DataFilename + ")を新規作成します。" & vbCrLf &
                           "よろしいですか？", "新規作成",
                   MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' OrgRec is cleared so that DataDisp's NissiSave does not write the old journal into
            ' the freshly initialised file.
            Call DataInit()
            OrgRec = 0
            Call DataDisp()
        End If
    End Sub

    ''' <summary>
    ''' Like ComboBox5's handler, for column 12, whose write stores Bikou(0).
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged  '場所
        If SaveOK = False Then Exit Sub
        Dim HNo As Short
        Dim ill As Short
        HNo = DataGridView1.CurrentCell.RowIndex + 1
        ill = ComboBox7.SelectedIndex
        DataGridView1(12, HNo - 1).Value = Illname(2, ill)
    End Sub

    ''' <summary>
    ''' Like ComboBox5's handler, for column 13, whose write stores Bikou(1).
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged  'メモ
        If SaveOK = False Then Exit Sub
        Dim HNo As Short
        Dim ill As Short
        HNo = DataGridView1.CurrentCell.RowIndex + 1
        ill = ComboBox8.SelectedIndex
        DataGridView1(13, HNo - 1).Value = Illname(3, ill)
    End Sub

    Private Sub 印刷ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 印刷ToolStripMenuItem1.Click
        Call Insatsu()
    End Sub

    ''' <summary>
    ''' Like ComboBox5's handler, for column 14, whose write stores Bikou(2).
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox9.SelectedIndexChanged  '備考
        If SaveOK = False Then Exit Sub
        Dim HNo As Short
        Dim ill As Short
        HNo = DataGridView1.CurrentCell.RowIndex + 1
        ill = ComboBox9.SelectedIndex
        DataGridView1(14, HNo - 1).Value = Illname(4, ill)
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub Insatsu()
        ' Grid print: the title carries the selected date, and PrintPage takes the PrintIndex 0
        ' branch.
        PrintIndex = 0
        PageCount = 0
        TitleStr = "保健室利用状況" & "(" & ComboBox1.Text & ComboBox2.Text & ComboBox3.Text & ")"
        CL(0) = 0
        PrtOption.PrintDocument1 = PrintDocument1
        PrtOption.ShowDialog()
        If prtOK = False Then Exit Sub
        PrintDocument1.Print() '印刷
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Select Case PrintIndex
            Case 0
                RowBoldSet(0)
                Call SheetPrt(DataGridView1, sender, e)
            Case 1
                Dim X As Single
                Dim X0 As Single
                Dim Y As Single
                Dim Y0 As Single  '物差し:X0-左上端　Y0-上端
                Dim SF As New StringFormat
                Dim SF3 As New StringFormat
                Dim Hi As Single = 24

                PageCount += 1 '頁数

                ' Origin of the report layout, derived from the shared margins minus lm.
                X0 = LeftMargin - lm
                Y0 = TopMargin - lm   '印刷座標（左上）

                '表題
                SF.Alignment = StringAlignment.Center '中央合わせにセット
                PrtFont = New Font("ＭＳ 明朝", 14, FontStyle.Regular)
                ' The title is centred on the middle of the margin width, measured from X0.
                X = X0 + e.MarginBounds.Width / 2
                e.Graphics.DrawString(ReportName, PrtFont, Brushes.Black, X, Y0, SF)
                '学校名
                SF3.Alignment = StringAlignment.Far '右合わせにセット
                PrtFont = New Font("ＭＳ 明朝", 10, FontStyle.Regular)
                ' The school name is right-aligned 40 units beyond the right margin, 32 units
                ' below the top.
                X = e.MarginBounds.Right + 40
                Y = Y0 + 32
                e.Graphics.DrawString(SchoolName, PrtFont, Brushes.Black, X, Y, SF3)

                Y = Y0 + 52
                X = X0
                '枡を書く、氏名印刷
                Dim k0 As Integer = 0
                For i As Integer = 1 To 5
                    ' A stamp box 72 units wide is drawn for each enabled signature, left to right.
                    If RepPrint(i) = "1" Then
                        X = X0 + k0 * 72
                        e.Graphics.DrawRectangle(P(1), X, Y, 72, 72)
                        e.Graphics.DrawString(SignName(i), PrtFont, Brushes.Black, X + 4, Y + 4)
                        k0 += 1
                    End If
                Next i
                e.Graphics.DrawLine(P(1), X0, Y + 24, X0 + k0 * 72, Y + 24)

                ' Starts below the stamp boxes: 52 + 72 + 28 = 152 units from Y0.
                Y = Y0 + 124 + 28
                X = X0

                PrtFont = New Font("ＭＳ 明朝", 11, FontStyle.Underline)    '--------------------記載事項

                Dim s As String = ComboBox1.Text & ComboBox2.Text & ComboBox3.Text & Label5.Text & "    "

                ' When RepPrint(10) is "1" the date keeps the combo's year text; otherwise the
                ' parsed date is converted by Wareki and followed by "年".
                If RepPrint(10) = "1" Then s = ComboBox1.Text & ComboBox2.Text & ComboBox3.Text & Label5.Text & "    " Else s = Wareki(CDate(ComboBox1.Text & ComboBox2.Text & ComboBox3.Text)) & "年" & ComboBox2.Text & ComboBox3.Text & Label5.Text & "    "

                ' Weather, temperature and humidity are appended only when their RepPrint flags
                ' are "1", each with its label text.
                If RepPrint(11) = "1" Then s = s & "[" & Label1.Text & "]" & IkLeft(ComboBox4.Text, 5)
                If RepPrint(12) = "1" Then s = s & "[" & Label2.Text & "]" & IkRight(TextBox1.Text, 5) & Label4.Text & "  "

                If RepPrint(13) = "1" Then
                    s = s & "[" & Label6.Text & "]" & IkRight(TextBox3.Text, 5)
                End If
                e.Graphics.DrawString(s, PrtFont, Brushes.Black, X, Y)

                PrtFont = New Font("ＭＳ 明朝", 10, FontStyle.Regular)
                Y += Hi
                e.Graphics.DrawString("[利用状況]", PrtFont, Brushes.Black, X, Y)

                Y += Hi
                ' Four boxes, 120 units wide, repeat the status counts computed by CountIll.
                For i As Integer = 0 To 3
                    e.Graphics.DrawRectangle(P(1), X + i * 120, Y - 4, 120, Hi)
                    e.Graphics.DrawString(StatusStrip1.Items(i).Text, PrtFont, Brushes.Black, X + i * 120 + 20, Y)
                Next

                Y += Hi

                e.Graphics.DrawString("[日誌]", PrtFont, Brushes.Black, X, Y)
                Y += 20
                ' The journal is drawn in a 600 by 144 box (6 lines of Hi); LineLimit keeps only
                ' whole lines inside it.
                Dim rect As New RectangleF(X0, Y, 600, 6 * Hi)
                Dim sf2 As New StringFormat(StringFormatFlags.LineLimit)

                e.Graphics.DrawString(TextBox2.Text, PrtFont, System.Drawing.Brushes.Black, rect, sf2)
                Y += 6 * Hi + 10

                Dim i0 As Integer
                ' Rows without a grade are hidden for the SheetPrt call and made visible again
                ' after it.
                For i As Integer = 1 To 50  '印刷する事がある人数、と空人数をカウントする⇒
                    i0 = IkInt(DataGridView1(1, i - 1).Value)
                    DataGridView1.Rows(i - 1).Visible = i0 > 0 '非表示の設定
                Next i
                '印刷

                Dim UM As Integer
                UM = TopMargin
                TitleStr = "[保健室利用生徒一覧]"
                ' TopMargin is moved temporarily so the table starts below the journal, then
                ' restored.
                TopMargin = Y
                NewSize = 8

                Call SheetPrt(DataGridView1, sender, e)

                TopMargin = UM
                NewSize = 10

                For i As Integer = 1 To 50
                    DataGridView1.Rows(i - 1).Visible = True  'すべて表示設定
                Next i

        End Select
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox10.SelectedIndexChanged
        Dim selYear As String
        ' The journal on screen is saved into the current year's file before switching, and OrgRec
        ' is cleared so nothing is written into the new file.
        Call NissiSave()    '表示中の日誌はその年のファイルへ
        OrgRec = 0
        Call DataOpen()
        If LoadOK = True Then
            selYear = ComboBox10.Text      '選択した年を退避
            ' After load, a different year rebuilds the year list and selects index 0 in each
            ' combo. Clearing resets the selections, so each assignment fires its handler in turn
            ' and DataDisp shows 1 April of the new fiscal year.
            If selYear <> IkLeft(ComboBox1.Items(0).ToString, 4) Then    '退避した年と異なれば
                ComboBox1.Items.Clear()
                ComboBox1.Items.Add(ComboBox10.Text & "年")
                ComboBox1.Items.Add(ComboBox10.Text + 1 & "年")
                ComboBox1.SelectedIndex = 0    '初期値
                ComboBox2.SelectedIndex = 0    '初期値
                ComboBox3.SelectedIndex = 0    '初期値
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a row opens the same student view as the context menu.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick
        Call SeitoJoho()
    End Sub

End Class
