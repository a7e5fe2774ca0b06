''' <summary>
''' Edits settings kept in shared variables (school details, code titles, signature names and print
''' flags, journal templates, column display flags) and the data folder and two passwords kept in
''' My.Settings. Load copies each value into its box. OK copies them back, writes the INI through
''' WriteIni, saves the settings and sets Flag, while キャンセル writes nothing. Flag ends as 0 after
''' キャンセル or after a close by the window's own button, 1 after OK with the same data folder, and 2
''' after OK with a new one.
''' </summary>
Public Class RoomOption
    ' The boxes in the order of the values that they edit.
    Dim CodeBox(), SignBox(), DiaryBox() As TextBox
    Dim ShowCheck(), SignCheck(), RepCheck() As CheckBox

    Private Sub RoomOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        CodeBox = {TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}     'IllTitle(0)～(4)
        SignBox = {TextBox11, TextBox12, TextBox13, TextBox14, TextBox15} 'SignName(1)～(5)
        DiaryBox = {TextBox16, TextBox17, TextBox18, TextBox19}           'OrgDiary(0)～(3)
        ShowCheck = {CheckBox1, CheckBox2, CheckBox3}                     'ILLkoumoku(0)～(2)
        SignCheck = {CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8} 'RepPrint(1)～(5)
        RepCheck = {CheckBox9, CheckBox10, CheckBox11, CheckBox12}        'RepPrint(10)～(13)

        Flag = 0
        TextBox1.Text = SchoolName
        TextBox2.Text = SchoolAddress
        TextBox3.Text = SchoolTell
        TextBox4.Text = SchoolMaster
        TextBox5.Text = ReportName
        ' Only RepPrint(1) to (5) and (10) to (13) are tied to boxes, so RepPrint(0) and (6) to
        ' (9) keep whatever values they had.
        For i = 0 To 4
            CodeBox(i).Text = IllTitle(i)
            SignBox(i).Text = SignName(i + 1)
            SignCheck(i).Checked = RepPrint(i + 1) = "1"
        Next
        For i = 0 To 3
            DiaryBox(i).Text = OrgDiary(i)
            RepCheck(i).Checked = RepPrint(i + 10) = "1"
        Next
        For i = 0 To 2
            ShowCheck(i).Checked = ILLkoumoku(i) = "1"
        Next
        TextBox20.Text = My.Settings.データの場所
        TextBox21.Text = My.Settings.管理者パスワード
        TextBox22.Text = My.Settings.一般パスワード
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click    '「OK」
        Dim i As Integer
        SchoolName = TextBox1.Text
        SchoolAddress = TextBox2.Text
        SchoolTell = TextBox3.Text
        SchoolMaster = TextBox4.Text
        ReportName = TextBox5.Text
        ' A flag is "1" when checked and "" when not, as Readini's defaults are.
        For i = 0 To 4
            IllTitle(i) = CodeBox(i).Text
            SignName(i + 1) = SignBox(i).Text
            RepPrint(i + 1) = If(SignCheck(i).Checked, "1", "")
        Next
        For i = 0 To 3
            OrgDiary(i) = DiaryBox(i).Text
            RepPrint(i + 10) = If(RepCheck(i).Checked, "1", "")
        Next
        For i = 0 To 2
            ILLkoumoku(i) = If(ShowCheck(i).Checked, "1", "")
        Next
        Call WriteIni()

        ' Like the program's folder, the data folder ends in "\", since file names are appended to it.
        Dim folder As String = TextBox20.Text
        If Not folder.EndsWith("\") Then folder = folder & "\"
        ' The comparison runs after the backslash is added and before the setting is overwritten.
        ' So typing data where the setting is data\ gives 1, and an empty box becomes a lone
        ' backslash.
        Flag = If(folder <> My.Settings.データの場所, 2, 1)
        DataDrv = folder
        My.Settings.データの場所 = folder
        My.Settings.管理者パスワード = TextBox21.Text
        My.Settings.一般パスワード = TextBox22.Text
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click    '「キャンセル」
        Flag = 0
        Me.Close()
    End Sub

End Class
