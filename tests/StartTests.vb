Imports HokenRoom

' The program starts behind its login, opens today's record, and keeps Hoken.INI.
Public Class StartTests

    <Fact>
    Sub MainWindowLoadsTodayAndMakesTheDataFiles()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim today As Date = Date.Today
                   ' StartMain deletes ILL.DAT beside the program first, so its presence here
                   ' proves startup made it again.
                   Assert.True(IO.File.Exists(IO.Path.Combine(ProgramDir, "ILL.DAT")))
                   ' File names are appended straight to DataDrv, so it has to end with a
                   ' separator; backslashes are turned to slashes before the check.
                   Assert.True(IO.File.Exists(room.DataDrv.Replace("\", "/") & "seito.DAT"))
                   ' The year file is named from ComboBox10's text followed by 年.dat.
                   Dim yearFile As New IO.FileInfo(room.DataDrv.Replace("\", "/") & main.ComboBox10.Text & "年.dat")
                   ' A new year file must already have its full fixed length right after startup.
                   Assert.Equal(372 * 2410, yearFile.Length)
                   ' Joined with no separators, the three calendar combo texts must parse with
                   ' CDate as today.
                   Assert.Equal(today, CDate(main.ComboBox1.Text & main.ComboBox2.Text & main.ComboBox3.Text))
                   ' YoubiDat is indexed by DayOfWeek, where Sunday is 0, and the label wraps that
                   ' entry as (X曜日).
                   Assert.Equal("(" & room.YoubiDat(today.DayOfWeek) & "曜日)", main.Label5.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ReadiniReadsBackWhatWriteIniStores()
        UI.Run(Sub()
                   ' Pointing inifile at a temporary file keeps WriteIni and Readini away from the
                   ' Hoken.INI beside the program.
                   room.inifile = IO.Path.GetTempFileName()
                   room.SchoolName = "さくら市立第一中学校"
                   room.IllTitle(2) = "発生場所"
                   room.ILLkoumoku(2) = "1"
                   room.RepPrint(13) = "1"
                   room.OrgDiary(3) = "来室者の様子"
                   WriteIni()
                   ' Each value is blanked before reading, so the assertions can only pass if
                   ' Readini reads it back from the file.
                   room.SchoolName = "" : room.IllTitle(2) = "" : room.ILLkoumoku(2) = "" : room.RepPrint(13) = "" : room.OrgDiary(3) = ""
                   Readini()
                   Assert.Equal("さくら市立第一中学校", room.SchoolName)
                   Assert.Equal("発生場所", room.IllTitle(2))
                   Assert.Equal("1", room.ILLkoumoku(2))
                   Assert.Equal("1", room.RepPrint(13))
                   Assert.Equal("来室者の様子", room.OrgDiary(3))
                   ' ReportName is never set here, yet after Readini it must hold the report's
                   ' standard title.
                   Assert.Equal("保健室利用状況報告書", room.ReportName)
               End Sub)
    End Sub

    <Fact>
    Sub AdministratorGetsEveryMenuAndBothTabs()
        UI.Run(Sub()
                   Dim main = StartMain(admin:=True)
                   Assert.True(room.Admin)
                   Assert.True(main.コード表ToolStripMenuItem.Enabled)
                   Assert.True(main.環境設定ToolStripMenuItem.Enabled)
                   Assert.True(main.データ初期化ToolStripMenuItem.Enabled)
                   Assert.True(main.保健室利用状況報告書の印刷ToolStripMenuItem.Enabled)
                   ' An administrator keeps both pages of TabControl1 and can edit the grid and
                   ' change ComboBox10.
                   Assert.Equal(2, main.TabControl1.TabPages.Count)
                   Assert.False(main.DataGridView1.ReadOnly)
                   Assert.True(main.ComboBox10.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub GeneralUserGetsOnlyTheVisitListReadOnly()
        UI.Run(Sub()
                   Dim main = StartMain(admin:=False)
                   Assert.False(room.Admin)
                   Assert.False(main.コード表ToolStripMenuItem.Enabled)
                   Assert.False(main.環境設定ToolStripMenuItem.Enabled)
                   Assert.False(main.行削除ToolStripMenuItem.Enabled)
                   ' For a general user the second page is removed and TabPage1 must be the one
                   ' left.
                   Assert.Equal(1, main.TabControl1.TabPages.Count)
                   Assert.Same(main.TabPage1, main.TabControl1.TabPages(0))
                   Assert.True(main.DataGridView1.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Sub WrongOrEmptyPasswordIsRefused()
        UI.Run(Sub()
                   Dim refused As Integer = 0
                   ' Each refusal raises a modal message box. Its answer is registered before
                   ' Button1 is clicked, so the timer is already running when the box blocks.
                   WhenOpen("Login", Sub(f)
                                         Dim login As Login = f
                                         For Each password As String In {"wrong", ""}
                                             WhenOpen("MessageBoxForm", Sub(box)
                                                                            refused += 1
                                                                            box.DialogResult = DialogResult.OK
                                                                        End Sub)
                                             login.TextBox1.Text = password
                                             login.Button1.PerformClick()
                                             ' A refused password leaves the login window open for
                                             ' another try.
                                             Assert.True(login.Visible)
                                         Next
                                         ' Button2 closes the login, which makes the ShowDialog
                                         ' below return Cancel.
                                         login.Button2.PerformClick()
                                     End Sub)
                   ' The timers registered above tick inside this ShowDialog's modal loop.
                   Assert.Equal(DialogResult.Cancel, Forms.Login.ShowDialog())
                   ' One message box per password, two in all.
                   Assert.Equal(2, refused)
               End Sub)
    End Sub

    <Fact>
    Sub StartupOpensTheMainWindowOnlyAfterTheLogin()
        UI.Run(Sub()
                   Dim opened As Boolean = False
                   ' Here the login is cancelled, so Run must return without ever creating the
                   ' main window.
                   WhenOpen("Login", Sub(f) CType(f, Login).Button2.PerformClick())
                   Call New Global.HokenRoom.My.MyApplication().Run(New String() {})
                   Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is HokenRoom.HokenRoom)

                   ' On the second start the general password is given. Any message box is
                   ' answered OK, and the main window is closed once it appears so that Run can
                   ' return.
                   AnswerLogin(DefaultPassword("一般パスワード"))
                   WhenOpen("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.OK)
                   WhenOpen("HokenRoom", Sub(f)
                                             opened = True
                                             f.Close()
                                         End Sub)
                   Call New Global.HokenRoom.My.MyApplication().Run(New String() {})
                   Assert.True(opened)
               End Sub)
    End Sub

End Class
