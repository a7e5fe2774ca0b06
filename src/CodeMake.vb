''' <summary>
''' Edits, in one grid, the names of codes 1 to 30 in each of five code lists and the categories of
''' the first list. On load, each grid row n is filled from the shared name arrays. On save, each
''' record 1 to 30 is read from file number 3 and its names and category are replaced from grid row
''' n-1. The record is then written back, and CodeOpen and CodeBoxSet follow.
''' </summary>
Public Class CodeMake
    ' Grid column of each code list IllTitle(0) to (4); column 2 holds the category of list 0.
    ReadOnly ListCol() As Integer = {1, 3, 4, 5, 6}

    Private Sub CodeMake_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim j As Integer
        For j = 0 To 4
            DataGridView1.Columns(ListCol(j)).HeaderText = IllTitle(j)
        Next
        DataGridView1.Rows.Clear()
        For n As Integer = 1 To 30
            ' IkRight(Str(n), 2) right-aligns the code number, so 5 shows as " 5" and 30 as "30".
            DataGridView1.Rows.Add(IkRight(Str(n), 2), Illname(0, n), Illbunrui(0, n), Illname(1, n), Illname(2, n), Illname(3, n), Illname(4, n))
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click    '「保存」
        For n As Integer = 1 To 30
            ' Reading the record first keeps the fields the grid does not show.
            FileGet(3, IllData, n)
            For j As Integer = 0 To 4
                ' Appending "" turns an empty cell's Nothing into an empty string.
                IllData.kamoku(j) = DataGridView1(ListCol(j), n - 1).Value & ""
            Next
            IllData.bunrui(0) = DataGridView1(2, n - 1).Value & ""
            FilePut(3, IllData, n)
        Next
        Call CodeOpen()
        ' The new names can be picked in the main window at once.
        HokenRoom.CodeBoxSet()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click    '「閉じる」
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
