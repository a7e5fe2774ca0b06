''' <summary>
''' Edits the names and sexes of one grade and class at a time, in 100 numbered rows. The edits go
''' to the shared SeitoName and SeitoSex arrays and to the roster file open as number 2. The two
''' combo boxes pick the grade and class and refill the grid through SeitoDisp; after a fill, each
''' cell change rewrites that student's record at once. The menu items hand the grid to Cut,
''' CopyGrid and Paste.
''' </summary>
Public Class SeitoMake
    ''' <summary>
    ''' False while SeitoDisp fills the grid, so the values it sets are not written back as edits.
    ''' </summary>
    Dim LoadOK As Boolean = False

    Private Sub SeitoMake_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Rows.Clear()
        For n As Integer = 1 To 100
            DataGridView1.Rows.Add(IkRight(Str(n), 3))
        Next
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        SeitoDisp()
    End Sub

    ' Shows the chosen grade and class: number n is roster record (class - 1) * 100 + n.
    Private Sub SeitoDisp()
        Dim G As Integer = ComboBox1.SelectedIndex
        Dim C As Integer = ComboBox2.SelectedIndex
        If G < 0 Or C < 0 Then Exit Sub
        LoadOK = False
        For n As Integer = 1 To 100
            DataGridView1(1, n - 1).Value = SeitoName(G, C * 100 + n)
            DataGridView1(2, n - 1).Value = SeitoSex(G, C * 100 + n)
        Next
        LoadOK = True
    End Sub

    Private Sub ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        SeitoDisp()
    End Sub

    ' Each changed name or sex is written to the student's record at once.
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If LoadOK = False Or e.RowIndex < 0 Then Exit Sub
        Dim G As Integer = ComboBox1.SelectedIndex
        ' For example, grade index 1, class index 2 and row 4 give record 2 * 100 + 4 + 1 = 205,
        ' which is the student numbered 5.
        Dim recNo As Integer = ComboBox2.SelectedIndex * 100 + e.RowIndex + 1
        Dim txt As String = TextUp(DataGridView1(e.ColumnIndex, e.RowIndex).Value & "")
        ' The whole record is read first, so the other grades' entries in it are written back
        ' unchanged and only Gaku(G) is altered.
        FileGet(2, SeitoData, recNo)
        Select Case e.ColumnIndex
            Case 1    '氏名
                SeitoData.Gaku(G).Name = txt
                SeitoName(G, recNo) = txt
            Case 2    '性別
                SeitoData.Gaku(G).sex = txt
                SeitoSex(G, recNo) = txt
        End Select
        FilePut(2, SeitoData, recNo)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click    '「閉じる」
        Me.Close()
    End Sub

    Private Sub 切り取りToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 切り取りToolStripMenuItem.Click
        Cut(DataGridView1)
    End Sub

    Private Sub コピーToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles コピーToolStripMenuItem.Click
        CopyGrid(DataGridView1)
    End Sub

    Private Sub 貼り付けToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 貼り付けToolStripMenuItem.Click
        Paste(DataGridView1)
    End Sub

End Class
