''' <summary>
''' Shared state and helpers for the forms: print layout settings and per-row line tables, INI
''' settings, grid printing, clipboard transfer between grids and tab-separated text, string
''' padding, Japanese era years, charts and file access rights. SheetPrt is called once per printed
''' page. It keeps its place between pages in PageCount and PrintPropIndex and resets both after the
''' last row. It reads the StLine, RowBold, UpLine and ColBold tables and the pens in P, so callers
''' fill those first. Paste relies on ClipToArray to fill Clip_Data, C_xmax and C_ymax from index 1.
''' ChartDisp draws with the chart type last stored in GT by GetGrType.
''' </summary>
Module Common

    '印刷関係
    Public lm As Integer, tm As Integer, prtOK As Boolean

    '印刷する位置を設定
    Public TitleStr As String       '標題
    ''' <summary>
    ''' SheetPrt prints it under the table and then clears it, so it appears on one page only.
    ''' </summary>
    Public MemoText As String       '印刷するメモ部分
    ''' <summary>
    ''' SheetPrt sets it to the y position just below the last printed row.
    ''' </summary>
    Public SheetZ As Single         '印刷出力の下端
    Public TopMarginSub As Single   'メモつき印刷での次頁キャプチャ開始位置

    ''' <summary>
    ''' Page margins before the hard margins lm and tm are taken off; with lm at 20, the table's
    ''' left edge prints at x 60.
    ''' </summary>
    Public LeftMargin As Integer = 80
    Public TopMargin As Integer = 60
    Public RightMargin As Integer = 80
    Public BottomMargin As Integer = 60
    ''' <summary>
    ''' Scale for every column width, row height and gap in SheetPrt; 0.5 halves the table's widths
    ''' and heights but leaves the font size as is.
    ''' </summary>
    Public HabaRatio As Single = 1
    Public PrtDateTime As String
    ''' <summary>
    ''' Grid row at which the next page starts; SheetPrt moves it forward and sets it back to 0
    ''' after the last page.
    ''' </summary>
    Public PrintPropIndex As Integer
    ''' <summary>
    ''' Page number within the current print job, raised at the start of each SheetPrt page and
    ''' reset to 0 after the last one.
    ''' </summary>
    Public PageCount As Integer
    Public prCount As Integer
    Public prtDate As Boolean = True    '印刷時、日付を印刷する
    Public prtPage As Boolean = False   '印刷時、表の頁番号を印刷する
    ''' <summary>
    ''' Pens picked by the values in RowBold, ColBold and R_Bold; SheetPrt also uses P(1) for the
    ''' frame, so all used entries must be created before printing.
    ''' </summary>
    Public P(3) As Pen

    '1行ごとの文字の大きさ設定
    Public TitleFont As New Font("ＭＳ Ｐゴシック", 12, FontStyle.Regular)
    Public PrtFont As New Font("ＭＳ 明朝", 10, FontStyle.Regular)
    Public OrgFont As New Font("ＭＳ 明朝", 10, FontStyle.Regular)

    ''' <summary>
    ''' SheetPrt rebuilds PrtFont at this size for each cell and after each shrunk header.
    ''' </summary>
    Public NewSize As Single = 10   '印刷時の文字の大きさ
    Public TitleFontSize As Integer = 12
    '1頁テキストに指定する場合の最後の行
    Public RowBold(1500) As Byte       'その行を太線にするか
    ''' <summary>
    ''' Holds a column index: the line above grid row Y starts at the left edge of that column and
    ''' runs to the table's right edge, so 0 rules the full width and a value past the last column
    ''' draws nothing.
    ''' </summary>
    Public StLine(1500) As Byte        'その行の上に線を引くか
    ''' <summary>
    ''' 0 starts column X's vertical line at the top of the header, 1 starts it below the header,
    ''' and any other value draws no line.
    ''' </summary>
    Public UpLine(200) As Byte         'その欄の上に線を引くか
    ''' <summary>
    ''' Index into P for the pen of column X's left line.
    ''' </summary>
    Public ColBold(200) As Byte        'その列を太線にするか
    Public PrtLine(10) As String    '各行に印字する文字列
    ''' <summary>
    ''' Index into P for the pen of the table's right edge.
    ''' </summary>
    Public R_Bold As Integer = 1

    '印刷する資料を設定
    Public PhotoPrt As Boolean = False

    'クリップボードへコピーするための一時DataArray
    Public Clip_Data(100, 500) As Object
    ''' <summary>
    ''' Cell count of the widest line and number of lines from the last ClipToArray.
    ''' </summary>
    Public C_xmax As Integer
    Public C_ymax As Integer
    ''' <summary>
    ''' When set, red cells print in italic as well as in red.
    ''' </summary>
    Public RedToItalic As Boolean


    ''' <summary>
    ''' Lists every installed printer and selects the default one, whose name a new PageSettings
    ''' reports; if no name matches, nothing is selected.
    ''' </summary>
    Public Sub PrinterList(ByVal C As ComboBox)
        Dim PrDoc As System.Drawing.Printing.PageSettings
        PrDoc = New System.Drawing.Printing.PageSettings
        C.Items.Clear()

        Dim objPs As String
        For Each objPs In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            C.Items.Add(objPs)
        Next
        '標準のプリンタをコンボボックスで選択しておく
        For I As Integer = 1 To C.Items.Count
            If PrDoc.PrinterSettings.PrinterName = CStr(C.Items(I - 1)) Then
                C.SelectedIndex = I - 1
                Exit Sub    '既定のプリンタが見つかった
            End If
        Next

    End Sub

    'INIファイルアクセス入出力------------------------------------
    Public Function IniFileRead(ByVal SecName As String, ByVal KeyName As String, ByVal DefValue As String, ByVal Filename As String) As String
        ' The profile API writes the value into this 255-character buffer and ends it with a null
        ' character; the text before the first null is returned, so longer values come back cut to
        ' fit.
        Dim tempStr As String
        tempStr = Space(255)
        Call GetPrivateProfileString(SecName, KeyName, DefValue, tempStr, Len(tempStr), Filename)
        IniFileRead = Left(tempStr, InStr(tempStr, vbNullChar) - 1)
    End Function

    ''' <summary>
    ''' Writes one key through the Windows profile API, which creates the file, section or key when
    ''' absent.
    ''' </summary>
    Public Sub IniFileWrite(ByVal SecName As String, ByVal KeyName As String, ByVal Param As String, ByVal Filename As String)
        Call WritePrivateProfileString(SecName, KeyName, Param, Filename)
    End Sub

    ''' <summary>
    ''' Loads the school details, code list titles, display flags, seal titles, report flags and
    ''' journal settings from room.inifile into room, taking the given default for each missing key.
    ''' </summary>
    Public Sub Readini()
        Dim I As Integer
        room.SchoolName = IniFileRead("HOKEN", "学校名", "みどり台学園", room.inifile)
        room.SchoolAddress = IniFileRead("HOKEN", "所在地", "みどり台本町1-2-3", room.inifile)
        room.SchoolTell = IniFileRead("HOKEN", "電話番号", "000-000-0000", room.inifile)
        room.SchoolMaster = IniFileRead("HOKEN", "学校長", "", room.inifile)

        room.IllTitle(0) = IniFileRead("HOKEN", "Code 1", "傷病名", room.inifile)
        room.IllTitle(1) = IniFileRead("HOKEN", "Code 2", "処置", room.inifile)
        room.IllTitle(2) = IniFileRead("HOKEN", "Code 3", "場所", room.inifile)
        room.IllTitle(3) = IniFileRead("HOKEN", "Code 4", "メモ", room.inifile)
        room.IllTitle(4) = IniFileRead("HOKEN", "Code 5", "備考", room.inifile)
        ' Display flags 1 and 2 default to "1"; flag 3 defaults to empty.
        room.ILLkoumoku(0) = IniFileRead("HOKEN", "表示 1", "1", room.inifile)
        room.ILLkoumoku(1) = IniFileRead("HOKEN", "表示 2", "1", room.inifile)
        room.ILLkoumoku(2) = IniFileRead("HOKEN", "表示 3", "", room.inifile)

        room.SignName(1) = IniFileRead("HOKEN", "検印 1", "学 校 長", room.inifile)
        room.SignName(2) = IniFileRead("HOKEN", "検印 2", "教　  頭", room.inifile)
        room.SignName(3) = IniFileRead("HOKEN", "検印 3", "事 務 長", room.inifile)
        room.SignName(4) = IniFileRead("HOKEN", "検印 4", "生徒指導", room.inifile)
        room.SignName(5) = IniFileRead("HOKEN", "検印 5", "担 当 者", room.inifile)
        room.ReportName = IniFileRead("HOKEN", "報告書標題", "保健室利用状況報告書", room.inifile)
        For I = 0 To 15
            ' Report flags 0, 1, 2 and 11 default to "1"; all the others default to empty.
            If I <= 2 Or I = 11 Then
                room.RepPrint(I) = IniFileRead("HOKEN", "報告書 " & I, "1", room.inifile)
            Else
                room.RepPrint(I) = IniFileRead("HOKEN", "報告書 " & I, "", room.inifile)
            End If
        Next

        For I = 0 To 3
            room.OrgDiary(I) = IniFileRead("HOKEN", "日誌 " & I, "", room.inifile)
        Next
    End Sub

    ''' <summary>
    ''' Writes the same keys that Readini reads, so values changed in room are loaded again on the
    ''' next start.
    ''' </summary>
    Public Sub WriteIni()
        Dim I As Short
        IniFileWrite("HOKEN", "学校名", room.SchoolName, room.inifile)
        IniFileWrite("HOKEN", "所在地", room.SchoolAddress, room.inifile)
        IniFileWrite("HOKEN", "電話番号", room.SchoolTell, room.inifile)
        IniFileWrite("HOKEN", "学校長", room.SchoolMaster, room.inifile)
        IniFileWrite("HOKEN", "報告書標題", room.ReportName, room.inifile)

        ' Code keys are numbered 1 to 5 for IllTitle 0 to 4, while seal keys match SignName 1 to 5
        ' one to one.
        For I = 1 To 5
            IniFileWrite("HOKEN", "Code " & I, room.IllTitle(I - 1), room.inifile)
            IniFileWrite("HOKEN", "検印 " & I, room.SignName(I), room.inifile)
        Next

        IniFileWrite("HOKEN", "表示 1", room.ILLkoumoku(0), room.inifile)
        IniFileWrite("HOKEN", "表示 2", room.ILLkoumoku(1), room.inifile)
        IniFileWrite("HOKEN", "表示 3", room.ILLkoumoku(2), room.inifile)

        For I = 0 To 15
            IniFileWrite("HOKEN", "報告書 " & I, room.RepPrint(I), room.inifile)
        Next

        For I = 0 To 3
            IniFileWrite("HOKEN", "日誌 " & I, room.OrgDiary(I), room.inifile)
        Next
    End Sub

    ''' <summary>
    ''' Draws one page of grid G as a ruled table inside a PrintPage handler and sets
    ''' e.HasMorePages. The page starts at row PrintPropIndex and shows the optional date, the title
    ''' with an optional page number, the headers and then rows until the bottom margin is passed.
    ''' The frame lines and any memo follow.
    ''' </summary>
    Public Sub SheetPrt(ByVal G As DataGridView, ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim X As Integer, Y As Integer
        Dim kot As Integer '列幅の調節
        Dim Znum As Integer, XMax As Single
        Dim YMax As Single                  '印刷範囲の枠
        Dim CellHi As Single                '明細の高さ
        Dim CellX As Single, CellY As Single, ColMargin As Single
        Dim MidasiMargin As Single
        Dim CellRatio As Double
        Dim CellLines As Integer
        Dim ColHeadText As String
        Dim ColHeadVisible As Boolean
        Dim I As Integer
        Dim sft As New System.Drawing.StringFormat()

        Dim Ccb As Integer

        ' An empty grid prints nothing and leaves HasMorePages as it was.
        If G.Rows.Count = 0 Then Exit Sub   'データが無い場合

        PageCount = PageCount + 1           '１頁加算
        ' Printed row height is 90% of the grid's first row; a 25-pixel row with HabaRatio 1
        ' prints 22.5 high.
        CellHi = G.Rows(0).Height * 0.9 * HabaRatio
        MidasiMargin = 4 * HabaRatio         '見出しと明細の隙間
        ' Header height as a multiple of row height; a 50-pixel header over 25-pixel rows gives 2.
        CellRatio = G.ColumnHeadersHeight / G.Rows(0).Height    '見出し行数

        ' Estimated number of header text lines; a 36-pixel header with a 9-point grid font gives
        ' 4.
        CellLines = G.ColumnHeadersHeight / G.Font.Size         '見出しの行数
        ColHeadVisible = G.ColumnHeadersVisible                 '見出しを印刷する？

        ' YMax stays at the title's y position, and ColMargin marks the table's left edge for the
        ' frame lines.
        ColMargin = LeftMargin - lm
        YMax = TopMargin - tm
        CellX = LeftMargin - lm
        CellY = TopMargin - tm
        ColHeadText = ""
        sft.Alignment = StringAlignment.Far
        PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Regular)
        PrtFont = New Font(PrtFont.Name, 9, FontStyle.Regular)

        If prtDate Then
            ' The date's width is estimated at 6 units per character and measured back from the
            ' right margin.
            e.Graphics.DrawString(PrtDateTime, PrtFont, Brushes.Black, e.MarginBounds.Right - lm - Len(PrtDateTime) * 6, 20 - lm)
        End If

        Dim S1 As String = TitleStr
        If prtPage Then S1 = S1 & "   -" & PageCount & "-"

        e.Graphics.DrawString(S1, TitleFont, Brushes.Black, CellX, YMax)
        PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Regular)

        ' Below the title and one gap, then centred vertically in the header band: half the band
        ' height less half the font height.
        CellY = YMax + TitleFont.Height + MidasiMargin + (CellRatio * CellHi / 2 - PrtFont.Height / 2) '2
        If ColHeadVisible Then
            If ColHeadVisible = True Then
                For X = 0 To G.Columns.Count - 1
                    If G.Columns(X).Visible Then        '見出しだけ。
                        room.tempStr = G.Columns(X).HeaderText
                        ' A count of 1 prints the header on one line, and larger counts go through
                        ' the layout rules below. Any other count prints no header but still
                        ' advances the column.
                        Select Case CellLines
                            Case 1
                                e.Graphics.DrawString(room.tempStr, PrtFont, Brushes.Black, CellX, CellY)
                            Case Is > 0
                                Znum = 0
                                ColHeadText = room.tempStr    '複数行の場合
                                ' Headers with their own line breaks print as written. With more
                                ' than two breaks they start at the top of the header band;
                                ' otherwise they start one gap above the centred position.
                                If ColHeadText.IndexOf(vbCrLf) > 0 Then
                                    For I = 1 To Len(ColHeadText)
                                        If Mid(ColHeadText, I, 2) = vbCrLf Then Znum = Znum + 1
                                    Next I
                                    If Znum > 2 Then
                                        e.Graphics.DrawString(room.tempStr, PrtFont, Brushes.Black, CellX, YMax + TitleFont.Height + MidasiMargin)
                                    Else
                                        e.Graphics.DrawString(room.tempStr, PrtFont, Brushes.Black, CellX, CellY - MidasiMargin)
                                    End If
                                Else
                                    If G.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells Then
                                        e.Graphics.DrawString(ColHeadText, PrtFont, Brushes.Black, CellX, CellY)
                                    Else
                                        kot = G.Columns(X).Width
                                        ' Columns narrower than 25 get the header stacked one
                                        ' character per line, CellLines characters in all, in a
                                        ' 90% font. With CellLines at 3, a four-character header
                                        ' shows only its first three characters.
                                        If kot < 25 Then
                                            ColHeadText = ""
                                            For I = 1 To CellLines
                                                ColHeadText = ColHeadText & Mid(room.tempStr, I, 1) & vbCrLf
                                            Next I
                                            PrtFont = New Font(PrtFont.Name, CSng(NewSize * 0.9), FontStyle.Regular)
                                            e.Graphics.DrawString(ColHeadText, PrtFont, Brushes.Black, CellX + MidasiMargin, YMax + TitleFont.Height + MidasiMargin + MidasiMargin / 2)
                                        ElseIf kot <= 50 Then '文字が入り切らない場合
                                            If G.Columns(X).Width <= 50 And ColHeadText.Length > 3 Then

                                                ColHeadText = ""
                                                For I = 1 To CellLines
                                                    ColHeadText = ColHeadText & Mid(room.tempStr, I, 1) & vbCrLf
                                                Next I
                                                PrtFont = New Font(PrtFont.FontFamily.Name, CSng(NewSize * 0.9), FontStyle.Regular)
                                                e.Graphics.DrawString(ColHeadText, PrtFont, Brushes.Black, CellX + MidasiMargin, YMax + TitleFont.Height + MidasiMargin + MidasiMargin / 2)
                                            Else
                                                e.Graphics.DrawString(ColHeadText, PrtFont, Brushes.Black, CellX, CellY)
                                            End If
                                        Else
                                            e.Graphics.DrawString(ColHeadText, PrtFont, Brushes.Black, CellX, CellY)
                                        End If
                                    End If
                                End If
                        End Select
                        ' Restores the regular size after a stacked header shrank the font.
                        PrtFont = New Font(PrtFont.FontFamily.Name, NewSize, FontStyle.Regular)

                        ' Only visible columns advance CellX, so XMax ends up at the right edge of
                        ' the visible table.
                        CellX = CellX + G.Columns(X).Width * HabaRatio
                    End If
                Next X
            End If
        Else
            ' Without headers, the widths are still summed so that XMax and the frame match the
            ' columns.
            For X = 0 To G.Columns.Count - 1
                If G.Columns(X).Visible Then CellX = CellX + G.Columns(X).Width * HabaRatio
            Next X
        End If

        XMax = CellX
        If ColHeadVisible Then
            If ColHeadVisible = True Then
                ' The top frame line runs under the title, and the first row starts one header
                ' band and one gap lower.
                CellY = YMax + (TitleFont.Height) + MidasiMargin
                e.Graphics.DrawLine(P(1), ColMargin, CellY, XMax, CellY)
                CellY = CellY + (CellRatio * CellHi) + MidasiMargin
            End If
        Else
            CellY = YMax + TitleFont.Height + MidasiMargin * 1.5
        End If


        ' Index 0 draws black text and 1 red; Ccb is chosen for each cell from its fore colour.
        Dim Cbrush() As System.Drawing.Brush = {Brushes.Black, Brushes.Red}
        ' Resumes at PrintPropIndex, so each page continues where the last one stopped; hidden
        ' rows take no space.
        For Y = PrintPropIndex To G.Rows.Count - 1
            If G.Rows(Y).Visible Then
                CellX = LeftMargin - lm
                For X = 0 To G.Columns.Count - 1 '制限あり
                    ' This width sum includes hidden columns, unlike the text pass below.
                    If StLine(Y) = X Then
                        e.Graphics.DrawLine(P(RowBold(Y)), CellX, CellY - MidasiMargin / 2, XMax, CellY - MidasiMargin / 2)
                        Exit For
                    End If
                    CellX = CellX + G.Columns(X).Width * HabaRatio
                Next X
                CellX = LeftMargin - lm
                For X = 0 To G.Columns.Count - 1
                    If G.Columns(X).Visible Then        '縦のラインは欄幅で決定
                        PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Regular)
                        ' Red cells print red, in italic when RedToItalic is set; magenta cells
                        ' print red, italic and underlined; all other cells print black.
                        Select Case G(X, Y).Style.ForeColor
                            Case Color.Red
                                Ccb = 1
                                If RedToItalic Then
                                    PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Italic)
                                End If
                            Case Color.Magenta
                                Ccb = 1
                                PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Italic Or FontStyle.Underline)
                            Case Else
                                Ccb = 0
                        End Select

                        Dim ColWidth As Single = G.Columns(X).Width * HabaRatio
                        ' Text is clipped to the cell rectangle, which is one scaled gap shorter
                        ' than the row.
                        Dim CellArea As New RectangleF(CellX, CellY, ColWidth, CellHi - MidasiMargin * HabaRatio)
                        room.tempStr = G(X, Y).Value '値段の列で

                        CellX = CellX + ColWidth
                        ' Only MiddleCenter and MiddleRight are mapped; every other alignment
                        ' prints flush left.
                        Select Case G.Columns(X).DefaultCellStyle.Alignment     '配置を指定
                            Case DataGridViewContentAlignment.MiddleCenter
                                sft.Alignment = StringAlignment.Center
                            Case DataGridViewContentAlignment.MiddleRight
                                sft.Alignment = StringAlignment.Far
                            Case Else
                                sft.Alignment = StringAlignment.Near
                        End Select

                        If room.tempStr = "①" Or room.tempStr = "②" Then
                            PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Regular)
                        End If

                        e.Graphics.DrawString(room.tempStr, PrtFont, Cbrush(Ccb), CellArea, sft)

                        PrtFont = New Font(PrtFont.Name, NewSize, FontStyle.Regular)

                    End If
                Next X

                CellY = CellY + CellHi

                ' The page ends after the row that reaches at least one row height past the bottom
                ' margin. With a bottom at 1000 and 22.5-high rows, that happens once CellY
                ' reaches 1022.5, and Y keeps that row's index.
                If CellY >= e.MarginBounds.Bottom + CellHi Then     '改頁判定
                    e.HasMorePages = True
                    Exit For
                End If
            End If
        Next Y

        ' Closing line under the last printed row.
        e.Graphics.DrawLine(P(1), ColMargin, CellY - MidasiMargin / 2, XMax, CellY - MidasiMargin / 2)

        SheetZ = CellY
        CellX = ColMargin
        For X = 0 To G.Columns.Count - 1
            If G.Columns(X).Visible Then
                ' Each visible column gets its left line from the UpLine and ColBold settings at
                ' that column's index.
                Select Case UpLine(X)
                    Case 0
                        e.Graphics.DrawLine(P(ColBold(X)), CellX, YMax + TitleFont.Height + MidasiMargin,
                                        CellX, CellY - MidasiMargin / 2)
                    Case 1
                        e.Graphics.DrawLine(P(ColBold(X)), CellX, CSng(YMax + TitleFont.Height + CInt(CellRatio * CellHi) + (MidasiMargin * 1.5)),
                                        CellX, CellY - MidasiMargin / 2)
                End Select
                CellX = CellX + G.Columns(X).Width * HabaRatio
            End If
        Next X

        ' After the loop CellX is the right edge of the last visible column, where the outer line
        ' is drawn.
        e.Graphics.DrawLine(P(R_Bold), CellX, YMax + TitleFont.Height + MidasiMargin,
                        CellX, CellY - MidasiMargin / 2)

        If MemoText <> "" Then              'メモは別枠で印字 1行だけ
            ' The memo box spans the full margin width, from just below the table down to the
            ' bottom margin.
            Dim r As New RectangleF(ColMargin, CellY + MidasiMargin, e.MarginBounds.Width, e.MarginBounds.Bottom - CellY)
            e.Graphics.DrawString(MemoText, PrtFont, Cbrush(Ccb), r)
            MemoText = ""
        End If
        TopMarginSub = CellY

        ' After a page break Y is the overflowing row, which has already been printed, so the next
        ' page starts after it. After the last row Y equals Rows.Count, so the job ends; a break
        ' on the last row ends it too.
        PrintPropIndex = Y + 1
        If PrintPropIndex >= G.Rows.Count Then e.HasMorePages = False

        ' Resetting here lets the next print job start at page 1 and row 0.
        If e.HasMorePages = False Then
            PageCount = 0
            PrintPropIndex = 0
        End If

    End Sub


    'XMLが欧文の天地を反転させる問題
    Public Function TextUp(ByVal temp As String) As String
        ' Removes surrounding CR, tab and LF characters, cuts the text at its first null character
        ' and trims spaces; Nothing and an empty string both give "".
        Dim ck As Integer, I As Integer
        TextUp = ""
        If temp = Nothing Then temp = "" : Exit Function
        'vbtabは次の列の先頭を意味する。

        temp = temp.Trim(vbCr)
        temp = temp.Trim(vbTab)
        temp = temp.Trim(vbCr)
        temp = temp.Trim(vbLf)

        For I = 1 To Len(temp)
            ' A null character ends the text: "ab", a null and "c" give "ab", and a leading null
            ' gives "".
            ck = Asc(Mid(temp, I, 1))
            If ck = 0 Then
                If I = 1 Then temp = "" : Exit For
                temp = Left$(temp, I - 1) : Exit For
            End If
        Next I
        Return temp.Trim
    End Function

    Public Sub RowBoldSet(ByVal y As Integer)
        ' Sets every fifth row after y to pen index 1: with y at 3, rows 8, 13, 18 and so on up to
        ' 1500; rows already set stay as they are.
        Dim i As Integer, j As Integer
        For i = 1 To 1500 - y
            j = i Mod 5
            If j = 0 Then RowBold(i + y) = 1
        Next
    End Sub

    Public Sub CopyGrid(ByVal G As DataGridView)
        ' Copies the selected cells in the grid's own clipboard format; if the clipboard cannot be
        ' opened, an empty string is placed there instead.
        If G.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(G.GetClipboardContent)
            Catch ex As System.Runtime.InteropServices.ExternalException
                Clipboard.SetDataObject("")
            End Try
        End If
    End Sub

    Public Sub Cut(ByVal G As DataGridView)
        Dim X As Integer, Y As Integer
        ' The clipboard is filled first, and if that fails no cell is cleared; selected cells that
        ' are not read-only are then emptied.
        If G.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Try
                Clipboard.SetDataObject(G.GetClipboardContent)
            Catch ex As System.Runtime.InteropServices.ExternalException
                Exit Sub    'コピーできなければ消さない
            End Try
        End If
        For X = 0 To G.Rows.Count - 1
            For Y = 0 To G.ColumnCount - 1
                If G.Item(Y, X).Selected = True Then
                    If G.Item(Y, X).ReadOnly = False Then
                        G.Item(Y, X).Value = ""
                    End If
                End If
            Next
        Next
    End Sub

    Public Sub Paste(ByVal G As DataGridView)
        Dim CR As Integer, CC As Integer
        Dim X As Integer, Y As Integer
        ClipToArray()
        ' Places Clip_Data's cell (1, 1) at the current cell. Targets outside the grid, read-only
        ' or in hidden columns are skipped, so no rows or columns are added and a value meant for
        ' a hidden column is dropped, not shifted.
        CR = G.CurrentCell.RowIndex
        CC = G.CurrentCell.ColumnIndex

        For X = 1 To C_xmax
            For Y = 1 To C_ymax
                If G.Rows.Count - 1 >= Y + CR - 1 And G.ColumnCount - 1 >= X + CC - 1 Then
                    If Not G.Item(X + CC - 1, Y + CR - 1).ReadOnly Then
                        If G.Columns(X + CC - 1).Visible Then
                            Dim tempFil As String = ""
                            If Not Clip_Data(X, Y) Is Nothing Then
                                'クォートを削除
                                tempFil = Clip_Data(X, Y)
                                ' Every double quote is removed by turning it into a null
                                ' character and then deleting all nulls, so a"b becomes ab and a
                                ' null already in the text goes too.
                                tempFil = tempFil.Replace(""""c, vbNullChar)
                                tempFil = tempFil.Replace(vbNullChar, "")

                            End If
                            G.Item(X + CC - 1, Y + CR - 1).Value = tempFil
                        End If

                    End If
                End If
            Next
        Next
    End Sub


    Public Sub ClipToArray()
        'ClipBoardのDataを二次元配列に直す。
        'クリップボードのデータを取得する
        Dim iData As IDataObject = Clipboard.GetDataObject()
        Dim str As String = Nothing
        Dim len As Integer
        Dim K As Integer = 0
        Dim Y As Integer
        Dim StrSpl(500) As String

        'テキスト形式かどうか調べる
        If iData.GetDataPresent(DataFormats.Text) Then
            'テキスト形式でデータを取得する
            str = CType(iData.GetData(DataFormats.UnicodeText), String)
        End If
        C_xmax = 0
        C_ymax = 0

        ' Without text on the clipboard both counts stay 0, so Paste writes nothing.
        If str <> Nothing Then
            str = str.Replace(vbCrLf, vbLf)    '行末はCRLFでもLFだけでもLFで区切る
            Do
                len = str.IndexOf(vbLf)
                If len < 0 Then Exit Do
                C_ymax = C_ymax + 1
                StrSpl(C_ymax) = Left(str, len)
                str = Right(str, str.Length - len - 1)
            Loop
            ' The text after the last LF becomes a final line and is dropped when it is empty or
            ' one control character, so "a", LF, "b", LF gives 2 lines, not 3.
            C_ymax = C_ymax + 1
            StrSpl(C_ymax) = str
            If StrSpl(C_ymax) = "" OrElse (StrSpl(C_ymax).Length = 1 And Asc(StrSpl(C_ymax)) <= 10) Then C_ymax = C_ymax - 1 '最後の改行の後かChar$0

            For Y = 1 To C_ymax
                str = StrSpl(Y)
                K = 0

                Do
                    len = str.IndexOf(vbTab)
                    If len < 0 Then
                        K = K + 1
                        Clip_Data(K, Y) = str
                        Exit Do
                    End If
                    K = K + 1
                    ' Every cell except the last one in a line passes through TextUp; the last
                    ' cell is stored as it is.
                    Clip_Data(K, Y) = TextUp(Left(str, len))
                    str = Right(str, str.Length - len - 1)
                    'テキストの最後がタブであった場合
                    If str = "" Then Exit Do
                    ' Two tabs in a row give an empty cell: "a", tab, tab, "b" yields a, an empty
                    ' cell and b.
                    If Left(str, 1) = vbTab Then
                        str = " " & str
                    End If
                Loop
                If C_xmax < K Then C_xmax = K

            Next
        End If
    End Sub

    Public Function IkInt(ByVal temp As String) As Integer
        ' Parses with Double.TryParse in the current culture and converts with CInt, which rounds
        ' halves to even, so "2.5" gives 2 and "3.5" gives 4; Nothing, empty or unparsable text
        ' gives 0.
        IkInt = 0
        Dim Kng As Double = 0
        If temp = Nothing Then Exit Function
        If temp = "" Then Exit Function

        If Double.TryParse(temp, Kng) Then
            IkInt = CInt(Kng)
        Else
            Exit Function
        End If
    End Function


    '文字列の右
    Public Function IkRight(ByVal temp As String, ByVal ct As Integer) As String
        ' Pads on the left with ct spaces and keeps the last ct characters: Str(7) is " 7", so
        ' IkRight(Str(7), 3) gives "  7", while ("1234", 2) gives "34".
        Dim L As Integer
        temp = Space(ct) & temp
        L = Len(temp)
        Return temp.Substring(L - ct, ct)
    End Function

    '文字列の左
    Public Function IkLeft(ByVal temp As String, ByVal ct As Integer) As String
        ' Pads on the right and keeps the first ct characters: ("ab", 4) gives "ab  ", ("abcd", 2)
        ' gives "ab".
        Dim L As Integer
        temp = temp & Space(ct)
        L = Len(temp)
        Return temp.Substring(0, ct)
    End Function

    Public Sub CopySheet(ByVal G As DataGridView)
        ' Puts the grid on the clipboard as tab-separated text: a title line, a header row, then
        ' one line per row. Each cell is followed by a tab and has its inner line breaks turned
        ' into spaces; Image-typed cells are left out.
        Dim Y As Integer, H As String
        Dim X As Integer, hyou As String

        'データをクリップボードにコピーし
        H = TitleStr & vbCrLf
        hyou = ""
        Dim d As DataObject = New DataObject
        ' The clipboard is first replaced by an empty data object before the text is set.
        Clipboard.SetDataObject(d)

        For X = 0 To G.ColumnCount - 1
            H = H & G.Columns(X).HeaderText & vbTab
        Next X
        H = H & vbCrLf

        For Y = 0 To G.Rows.Count - 1
            For X = 0 To G.ColumnCount - 1
                If G(X, Y).ValueType.Name <> "Image" Then
                    hyou = TextUp(G(X, Y).Value)

                    hyou = hyou.Replace(vbCrLf, " ")
                    hyou = hyou.Replace(vbCr, " ")
                    hyou = hyou.Replace(vbLf, " ")

                    H = H & hyou & vbTab
                End If
            Next X
            H = H & vbCrLf
        Next

        My.Computer.Clipboard.SetText(H)

    End Sub

    '和暦
    Public Function Wareki(ByVal wkDate As DateTime) As String
        ' The Japanese calendar makes "gg" give the era name and "yy" the two-digit year within
        ' that era.
        Dim jpCulture As New System.Globalization.CultureInfo("ja-JP")
        jpCulture.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        Return wkDate.ToString("gg yy", _
                               jpCulture.DateTimeFormat)
    End Function

    'graph()
    Public Sub ChartDisp(ByVal V As Boolean, ByVal a As Integer, ByVal T As Boolean, ByVal td As Boolean,
                            ByVal DGV As DataGridView, ByVal Cht As DataVisualization.Charting.Chart, ByVal Gtitle As String,
                            ByVal x1 As Integer, ByVal x2 As Integer, ByVal y1 As Integer, ByVal y2 As Integer)
        ' Rebuilds the chart from DGV with one series per visible column from x1 to x2. Each
        ' series takes rows y1 to y2 in steps of a as integer points labelled by column 0 of that
        ' row. V adds value labels, td turns on 3D, T shows the legend, and GT sets the series
        ' type.
        Dim cn As Integer
        Dim Points As Integer = 0
        Cht.Titles.Clear()

        With Cht
            .Series.Clear()
            .ChartAreas.Clear()
            .ChartAreas.Add("ChartArea1")
            .ChartAreas(0).Area3DStyle.Enable3D = td
            ' Legends(0) must already exist on the chart; only its Enabled flag is set here and
            ' again from T below.
            .Legends(0).Enabled = True

            For X As Integer = x1 To x2
                If DGV.Columns(X).Visible Then
                    ' cn starts at 0 and counts only the series added, so Series(cn) is always the
                    ' one just added.
                    .Series.Add(Str(X))
                    .Series(cn).LegendText = DGV.Columns(X).HeaderText
                    .Series(cn).ChartType = GT
                    ' Point indices restart for each series, matching the Points collection.
                    Points = 0
                    If V Then .Series(cn).Label = "#VALY"

                    For Y As Integer = y1 To y2 Step a
                        .Series(cn).Points.Add(IkInt(DGV.Item(X, Y).Value))
                        .Series(cn).Points(Points).AxisLabel = DGV.Item(0, Y).Value
                        Points = Points + 1
                    Next Y
                    cn = cn + 1
                End If
            Next X

            With .ChartAreas(0).AxisX
                .TitleAlignment = StringAlignment.Center
                .LabelStyle.Interval = 1
            End With

            With .ChartAreas(0).AxisY
                .LabelAutoFitMaxFontSize = 8
                .LabelAutoFitMinFontSize = 5
                ' Y-axis labels are placed every 10 units.
                .Interval = 10
            End With

            .Legends(0).Enabled = T
        End With

        Cht.Titles.Add(Gtitle)
        Cht.Visible = True
    End Sub


    'Chattype
    Public GT As System.Windows.Forms.DataVisualization.Charting.SeriesChartType =
                            System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
    Public Function GetGrType(ByVal a As Integer) As System.Windows.Forms.DataVisualization.Charting.SeriesChartType
        ' Maps index 0 to 4 to column, bar, line, radar and pie, the order that ChartBoxSet lists;
        ' any other index gives column. The result is also stored in GT for ChartDisp.
        GT = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column

        Select Case a
            Case 0
                GT = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
            Case 1
                GT = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
            Case 2
                GT = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
            Case 3
                GT = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
            Case 4
                GT = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        End Select
        Return GT
    End Function

    Public Sub ChartBoxSet(ByVal c As ComboBox)
        ' The item order must match the cases in GetGrType, since the selected index is passed
        ' there.
        c.Items.Clear()
        c.Items.Add("縦棒")
        c.Items.Add("横棒")
        c.Items.Add("折れ線")
        c.Items.Add("レーダーチャート")
        c.Items.Add("円")
    End Sub

    Public Sub FileSet(ByVal path As String)   '読込専用のファイルをコピーした場合の所有者を変更
        '所有者を取得
        Dim f As New System.IO.FileInfo(path)
        ' Adds an allow rule giving the current Windows user full control of the file; any
        ' exception is shown in a message box and otherwise ignored.
        Try
            Dim fs As System.Security.AccessControl.FileSecurity = f.GetAccessControl()
            Dim rule As New System.Security.AccessControl.FileSystemAccessRule(
                System.Security.Principal.WindowsIdentity.GetCurrent().Name,
                System.Security.AccessControl.FileSystemRights.FullControl,
                System.Security.AccessControl.AccessControlType.Allow)
            fs.AddAccessRule(rule)
            f.SetAccessControl(fs)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Module
