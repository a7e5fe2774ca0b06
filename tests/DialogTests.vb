Imports HokenRoom

' The roster (データ作成), the code lists (コード表), 環境設定 and バージョン情報.
Public Class DialogTests

    <Fact>
    Sub RosterNamesReachTheFileAndTheVisitGrid()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   ' Grade 2, class 3, number 15 is record (3 - 1) * 100 + 15 = 215 of seito.DAT.
                   ' Its name sits in Gaku(1), since the grade index is one less than the grade.
                   Dim record = Stored(Of room.Seito)(DataDrv & "seito.DAT", 60, 215)
                   Assert.Equal("山田花子", Trim(record.Gaku(1).Name))
                   Assert.Equal("女", Trim(record.Gaku(1).sex))
                   ' The record's other grade slots stay empty. The shared arrays are indexed by
                   ' record number, so SeitoName(1, 15) is a class 1 student.
                   Assert.Equal("", TextUp(record.Gaku(0).Name))
                   Assert.Equal("", SeitoName(1, 15))
                   ' The visit grid then takes the name from the roster.
                   EnterVisit(main, 0, 2, 3, 15)
                   Assert.Equal("山田花子", main.DataGridView1(4, 0).Value)
               End Sub)
    End Sub

    <Fact>
    Sub PastedClassListFillsNamesAndSexesFromTheCurrentCell()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim pasted As Object = Nothing
                   ' With grade index 1 and class index 2, pasting at row 4 fills numbers 5 to 7,
                   ' records 205 to 207, taking the name and sex from each tab-separated line.
                   WhenOpen("SeitoMake", Sub(f)
                                             Dim make As SeitoMake = f
                                             make.ComboBox1.SelectedIndex = 1
                                             make.ComboBox2.SelectedIndex = 2
                                             Clipboard.SetText("佐藤一郎" & vbTab & "男" & vbLf & "鈴木花子" & vbTab & "女" & vbLf & "高橋三郎" & vbTab & "男" & vbLf)
                                             make.DataGridView1.CurrentCell = make.DataGridView1(1, 4)
                                             make.貼り付けToolStripMenuItem.PerformClick()
                                             ' A one-column list with CrLf breaks and no break
                                             ' after its last line fills only names, from row 7
                                             ' on.
                                             Clipboard.SetText("伊藤五郎" & vbCrLf & "渡辺六子")    '一列だけ、行末CRLF
                                             make.DataGridView1.CurrentCell = make.DataGridView1(1, 7)
                                             make.貼り付けToolStripMenuItem.PerformClick()
                                             ' The second pasted name is read from the grid before
                                             ' the form closes.
                                             pasted = make.DataGridView1(1, 8).Value
                                             make.Button1.PerformClick()
                                         End Sub)
                   main.データ作成ToolStripMenuItem.PerformClick()
                   SeitoOpen()
                   Assert.Equal({"佐藤一郎", "男", "鈴木花子", "女", "高橋三郎", "男"}, {SeitoName(1, 205), SeitoSex(1, 205), SeitoName(1, 206), SeitoSex(1, 206), SeitoName(1, 207), SeitoSex(1, 207)})
                   Assert.Equal({"伊藤五郎", "渡辺六子"}, {SeitoName(1, 208), pasted})
                   ' Number 4 just above the paste, number 5 of class 1 and the same record's
                   ' grade 1 entry all stay empty.
                   Assert.Equal({"", "", ""}, {SeitoName(1, 204), SeitoName(1, 5), SeitoName(0, 205)})
               End Sub)
    End Sub

    <Fact>
    Sub SavedCodeIsInTheFileTheListsAndTheVisitCombo()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   ShowDay(main, 5, 20)
                   EnterVisit(main, 0, 2, 3, 15, ill:=2)
                   ' Code 3 gets 腹痛 and 内科, and code 30 gets 要観察 in the list that SaveCodes' 6
                   ' selects.
                   SaveCodes(main, {3, 1, "腹痛"}, {3, 2, "内科"}, {30, 6, "要観察"})
                   ' The code file is read under Drv, whereas the roster and year files are under
                   ' DataDrv.
                   Dim record = Stored(Of room.IllNameDat)(Drv & "ILL.DAT", 200, 3)
                   Assert.Equal({"腹痛", "内科"}, {Trim(record.kamoku(0)), Trim(record.bunrui(0))})
                   Assert.Equal({"腹痛", "内科", "要観察"}, {Illname(0, 3), Illbunrui(0, 3), Illname(4, 30)})
                   ' The visit combo box lists the new name at index 3, which is its code.
                   Assert.Equal("腹痛", main.ComboBox5.Items(3))
                   EnterVisit(main, 1, 2, 3, 15, ill:=3)
                   ' A visit with code 3 shows its category and is counted under 内科. The earlier
                   ' code 2 visit, which has no category saved here, is not counted.
                   Assert.Equal("内科", main.DataGridView1(7, 1).Value)
                   Assert.Equal("内科的 1人", main.StatusStrip1.Items(0).Text)

                   WhenOpen("CodeMake", Sub(f)
                                            CType(f, CodeMake).DataGridView1(1, 2).Value = "変更"
                                            CType(f, CodeMake).Button2.PerformClick()
                                        End Sub)
                   ' The name changed in CodeMake is not kept after Button2, since the code lists
                   ' reread by CodeOpen still hold 腹痛.
                   main.コード表ToolStripMenuItem.PerformClick()
                   CodeOpen()
                   Assert.Equal("腹痛", Illname(0, 3))
               End Sub)
    End Sub

    <Fact>
    Sub OptionsAreWrittenToTheIniAndShowInTheGridAtOnce()
        UI.Run(Sub()
                   Dim main = StartMain()
                   ChangeOptions(main, Sub(o)
                                           o.TextBox1.Text = "さくら市立第一中学校"
                                           o.TextBox9.Text = "連絡事項"   'コード 4
                                           o.CheckBox1.Checked = False    '表示 1: 場所
                                           o.CheckBox4.Checked = False    '検印 1
                                           o.CheckBox12.Checked = True    '湿度
                                           o.TextBox16.Text = "来室者の様子"
                                       End Sub)
                   ' OK with the folder unchanged sets Flag to 1, and the visit grid follows at
                   ' once: column 13 takes code title 4, and column 12, tied to the first display
                   ' box, is hidden.
                   Assert.Equal(1, Flag)
                   Assert.Equal("連絡事項", main.DataGridView1.Columns(13).HeaderText)
                   Assert.False(main.DataGridView1.Columns(12).Visible)
                   ' Blanking the values and calling Readini shows what the INI holds: an
                   ' unchecked box is stored as empty and a checked one as 1.
                   SchoolName = "" : IllTitle(3) = "" : RepPrint(1) = "1" : RepPrint(13) = "" : OrgDiary(0) = ""
                   Readini()
                   Assert.Equal({"さくら市立第一中学校", "連絡事項", "", "", "1", "来室者の様子"}, {SchoolName, IllTitle(3), ILLkoumoku(0), RepPrint(1), RepPrint(13), OrgDiary(0)})
               End Sub)
    End Sub

    <Fact>
    Sub NewDataFolderReopensTheRosterAndTheYearFileThere()
        UI.Run(Sub()
                   Dim main = StartMain()
                   AddStudent(main, 2, 3, 15, "山田花子", "女")
                   ShowDay(main, 5, 20)
                   EnterVisit(main, 0, 2, 3, 15)
                   Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "hoken-" & Guid.NewGuid().ToString("N"))
                   IO.Directory.CreateDirectory(folder)
                   WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.OK)
                   ' A new folder gives Flag 2 and is stored with a trailing backslash. It
                   ' receives the roster and the year file, and the grid shows none of the old
                   ' folder's visits.
                   ChangeOptions(main, Sub(o) o.TextBox20.Text = folder)
                   Assert.Equal(2, Flag)
                   Assert.Equal(folder & "\", Settings.データの場所)
                   Assert.True(IO.File.Exists(IO.Path.Combine(folder, "seito.DAT")))
                   Assert.True(IO.File.Exists(IO.Path.Combine(folder, main.ComboBox10.Text & "年.dat")))
                   Assert.Equal("", main.DataGridView1(4, 0).Value)
               End Sub)
    End Sub

    <Fact>
    Sub CancelChangesNothing()
        UI.Run(Sub()
                   Dim main = StartMain()
                   ChangeOptions(main, Sub(o)
                                           o.TextBox1.Text = "変更"
                                           o.TextBox21.Text = "変更"
                                       End Sub, cancel:=True)
                   ' キャンセル leaves Flag, the school name and the password unchanged, and writes no
                   ' Hoken.INI into the program folder.
                   Assert.Equal(0, Flag)
                   Assert.Equal("みどり台学園", SchoolName)
                   Assert.Equal(DefaultPassword("管理者パスワード"), Settings.管理者パスワード)
                   Assert.False(IO.File.Exists(IO.Path.Combine(ProgramDir, "Hoken.INI")))
               End Sub)
    End Sub

    <Fact>
    Sub ChangedPasswordIsTheOneTheLoginAcceptsNext()
        UI.Run(Sub()
                   Dim main = StartMain()
                   ChangeOptions(main, Sub(o) o.TextBox21.Text = "sakura-2026")
                   Dim refused As Boolean = False
                   WhenOpen("Login", Sub(f)
                                         Dim login As Login = f
                                         WhenOpen("MessageBoxForm", Sub(box)
                                                                        refused = True
                                                                        box.DialogResult = DialogResult.OK
                                                                    End Sub)
                                         ' The old password is refused with a message, and the new
                                         ' one then logs in as administrator.
                                         login.TextBox1.Text = DefaultPassword("管理者パスワード")
                                         login.Button1.PerformClick()
                                         login.TextBox1.Text = "sakura-2026"
                                         login.Button1.PerformClick()
                                     End Sub)
                   Admin = False
                   Assert.Equal(DialogResult.OK, Forms.Login.ShowDialog())
                   Assert.True(refused)
                   Assert.True(Admin)
               End Sub)
    End Sub

    <Fact>
    Sub AboutBoxShowsTheTitle()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim title As String = Nothing
                   WhenOpen("AboutBox", Sub(f)
                                            title = CType(f, AboutBox).LabelTitle.Text
                                            CType(f, AboutBox).Button1.PerformClick()
                                        End Sub)
                   main.バージョン情報ToolStripMenuItem.PerformClick()
                   Assert.Equal("保健室利用状況", title)
               End Sub)
    End Sub

End Class
