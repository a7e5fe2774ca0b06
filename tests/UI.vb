Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's forms and its default instances (My.Forms) belong to one thread: every test runs
' its steps on this one STA thread, and answers the program's modal dialogs from a timer.
Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Thread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a As Action In Work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Private ReadOnly Pending As New List(Of System.Windows.Forms.Timer)

    ' Runs a test's steps on the UI thread; afterwards every answer not given and every form still
    ' open are dropped.
    Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             steps()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             For Each t As System.Windows.Forms.Timer In Pending
                                 t.Dispose()
                             Next
                             Pending.Clear()
                             For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                 f.Dispose()
                             Next
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the UI steps did not end")
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Once a form whose class is named typeName is open, answer it (on the UI thread).
    Sub WhenOpen(ByVal typeName As String, ByVal answer As Action(Of Form))
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = typeName AndAlso f.Visible Then
                                       t.Stop()
                                       answer(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        Pending.Add(t)
        t.Start()
    End Sub

    ' The program's default instances (My.Forms) and settings, as its own code reaches them.
    ReadOnly Property Forms As Global.HokenRoom.My.MyProject.MyForms
        Get
            Return Global.HokenRoom.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Settings As Global.HokenRoom.My.MySettings
        Get
            Return Global.HokenRoom.My.MySettings.Default
        End Get
    End Property

    ReadOnly Property ProgramDir As String
        Get
            Return IO.Path.GetDirectoryName(GetType(Global.HokenRoom.HokenRoom).Assembly.Location)
        End Get
    End Property

    ' Reads one record of a data file as the program stores it.
    Function Stored(Of T As Structure)(ByVal path As String, ByVal length As Integer, ByVal record As Integer) As T
        Dim value As T
        Dim number As Integer = FreeFile()
        FileOpen(number, path.Replace("\", "/"), OpenMode.Random, OpenAccess.Read, OpenShare.Shared, length)
        FileGet(number, value, record)
        FileClose(number)
        Return value
    End Function

    ' The passwords are the settings' defaults.
    Function DefaultPassword(ByVal name As String) As String
        Return CStr(Settings.Properties(name).DefaultValue)
    End Function

    Sub AnswerLogin(ByVal password As String)
        WhenOpen("Login", Sub(f)
                              Dim login As Global.HokenRoom.Login = f
                              login.TextBox1.Text = password
                              login.Button1.PerformClick()
                          End Sub)
    End Sub

    ' A fresh data folder and default settings, then the login and the main window as the
    ' program opens them; the year file is new, so its 新規作成 message is answered.
    Function StartMain(Optional ByVal admin As Boolean = True) As Global.HokenRoom.HokenRoom
        Dim data As String = IO.Path.Combine(IO.Path.GetTempPath(), "hoken-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(data)
        Settings.データの場所 = data & "\"
        Settings.管理者パスワード = DefaultPassword("管理者パスワード")
        Settings.一般パスワード = DefaultPassword("一般パスワード")
        IO.File.Delete(IO.Path.Combine(ProgramDir, "Hoken.INI"))
        IO.File.Delete(IO.Path.Combine(ProgramDir, "ILL.DAT"))
        AnswerLogin(DefaultPassword(If(admin, "管理者パスワード", "一般パスワード")))
        Forms.Login.ShowDialog()
        WhenOpen("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
        Forms.HokenRoom.Show()
        Return Forms.HokenRoom
    End Function

    ' Picks a day of the shown school year in the calendar combos, as the user does.
    Sub ShowDay(ByVal main As Global.HokenRoom.HokenRoom, ByVal month As Integer, ByVal day As Integer)
        main.ComboBox1.SelectedIndex = If(month <= 3, 1, 0)
        main.ComboBox2.SelectedIndex = If(month <= 3, month - 1, month - 4)
        main.ComboBox3.SelectedIndex = day - 1
    End Sub

    ' Enters a student in the roster through データ作成.
    Sub AddStudent(ByVal main As Global.HokenRoom.HokenRoom, ByVal grade As Integer, ByVal cls As Integer, ByVal no As Integer, ByVal name As String, ByVal sex As String)
        WhenOpen("SeitoMake", Sub(f)
                                  Dim make As Global.HokenRoom.SeitoMake = f
                                  make.ComboBox1.SelectedIndex = grade - 1
                                  make.ComboBox2.SelectedIndex = cls - 1
                                  make.DataGridView1(1, no - 1).Value = name
                                  make.DataGridView1(2, no - 1).Value = sex
                                  make.Button1.PerformClick()
                              End Sub)
        main.データ作成ToolStripMenuItem.PerformClick()
    End Sub

    ' Edits the code lists through コード表 and saves them: each code is its number, its grid
    ' column (1 傷病名, 2 分類, 3 処置, 4 場所 ...) and its text.
    Sub SaveCodes(ByVal main As Global.HokenRoom.HokenRoom, ByVal ParamArray codes()() As Object)
        WhenOpen("CodeMake", Sub(f)
                                 Dim make As Global.HokenRoom.CodeMake = f
                                 For Each code As Object() In codes
                                     make.DataGridView1(code(1), code(0) - 1).Value = code(2)
                                 Next
                                 make.Button1.PerformClick()
                                 make.Button2.PerformClick()
                             End Sub)
        main.コード表ToolStripMenuItem.PerformClick()
    End Sub

    ' Types a visit into a row of the day's grid: 年, 組, 番, then the 傷病名, 処置 and 場所 combos.
    Sub EnterVisit(ByVal main As Global.HokenRoom.HokenRoom, ByVal row As Integer, ByVal grade As Integer, ByVal cls As Integer, ByVal no As Integer, Optional ByVal ill As Integer = 0, Optional ByVal result As Integer = 0, Optional ByVal place As Integer = 0)
        Dim grid As DataGridView = main.DataGridView1
        grid(1, row).Value = CStr(grade)
        grid(2, row).Value = CStr(cls)
        grid(3, row).Value = CStr(no)
        grid.CurrentCell = grid(6, row)
        main.ComboBox5.SelectedIndex = ill
        grid.CurrentCell = grid(11, row)
        main.ComboBox6.SelectedIndex = result
        grid.CurrentCell = grid(12, row)
        main.ComboBox7.SelectedIndex = place
    End Sub

    ' Prints through the print options dialog, 印刷 or キャンセル, into a preview: the pages made.
    Function PrintedPages(ByVal document As Printing.PrintDocument, ByVal print As Action, Optional ByVal landscape As Boolean = False, Optional ByVal cancel As Boolean = False) As Printing.PreviewPageInfo()
        Dim preview As New Printing.PreviewPrintController
        document.PrintController = preview
        WhenOpen("PrtOption", Sub(f)
                                  Dim options As Global.HokenRoom.PrtOption = f
                                  options.CheckBox1.Checked = landscape
                                  If cancel Then options.Button2.PerformClick() Else options.Button1.PerformClick()
                              End Sub)
        print()
        Return preview.GetPreviewPageInfo()
    End Function

    ' Opens 環境設定, changes what edit does, and answers OK or キャンセル.
    Sub ChangeOptions(ByVal main As Global.HokenRoom.HokenRoom, ByVal edit As Action(Of Global.HokenRoom.RoomOption), Optional ByVal cancel As Boolean = False)
        WhenOpen("RoomOption", Sub(f)
                                   Dim options As Global.HokenRoom.RoomOption = f
                                   edit(options)
                                   If cancel Then options.Button2.PerformClick() Else options.Button1.PerformClick()
                               End Sub)
        main.環境設定ToolStripMenuItem.PerformClick()
    End Sub

    ' A double-click on a control, as the user gives it.
    Sub DoubleClick(ByVal control As Control)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

End Module
