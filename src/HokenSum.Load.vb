' Prepares the form when it loads by sizing the month and grade arrays, titling tabs from
' room.IllTitle, checking the grade boxes, building the grid, filling both combo boxes and hiding
' optional columns, then sets LoadOK last.
Partial Public Class HokenSum
    Inherits System.Windows.Forms.Form

    Private Sub HokenSum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ckMonth and MonthMei follow CheckBox1 to 12 (4月 to 3月), ckGaku the grades 1 to 3.
        ReDim ckMonth(11), ckGaku(3)
        MonthMei = New String() {"4月", "5月", "6月", "7月", "8月", "9月", "10月", "11月", "12月", "1月", "2月", "3月"}

        TabControl1.TabPages(1).Text = room.IllTitle(0) & "別"
        TabControl1.TabPages(5).Text = room.IllTitle(1)
        TabControl1.TabPages(6).Text = room.IllTitle(2)
        TabControl1.TabPages(7).Text = room.IllTitle(3)
        TabControl1.TabPages(8).Text = room.IllTitle(4)

        CheckBox13.Checked = True
        CheckBox14.Checked = True
        CheckBox15.Checked = True

        GridSet()

        ComboBox1.Items.Clear()
        For i As Integer = 1 To 30

            ComboBox1.Items.Add(IkRight(Str(i), 3) & "回")

        Next
        ' Index 4 selects the fifth entry, the one built from i = 5.
        ComboBox1.SelectedIndex = 4

        ChartBoxSet(ComboBox2)

        ComboBox2.SelectedIndex = 0

        For i As Integer = 0 To 2
            ' Columns 14 to 16 pair with ILLkoumoku(0) to (2); for example, column 14 shows only
            ' when ILLkoumoku(0) is "1".
            Sheet.Columns(i + 14).Visible = (room.ILLkoumoku(i) = "1")
        Next

        ' Set only after every setup step above has run.
        LoadOK = True

    End Sub

End Class
