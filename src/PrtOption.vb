''' <summary>
''' Lets the user choose the printer, the orientation and whether the date and page number print,
''' and shows the current choices on open. 印刷 puts them into PrintDocument1 and shared fields, keeps
''' the printer's hard margins in lm and tm, stamps PrtDateTime and sets prtOK True; キャンセル sets
''' prtOK False.
''' </summary>
Public Class PrtOption

    Private Sub PrtOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrinterList(ComboBox1)
        CheckBox1.Checked = PrintDocument1.DefaultPageSettings.Landscape
        CheckBox2.Checked = prtDate
        CheckBox3.Checked = prtPage
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click    '「印刷」
        PrintDocument1.PrinterSettings.PrinterName = ComboBox1.Text
        PrintDocument1.DefaultPageSettings.Landscape = CheckBox1.Checked
        ' SheetPrt subtracts the printer's hard margins from its own.
        lm = PrintDocument1.DefaultPageSettings.HardMarginX
        tm = PrintDocument1.DefaultPageSettings.HardMarginY
        prtDate = CheckBox2.Checked
        prtPage = CheckBox3.Checked
        PrtDateTime = Format(Now, "yyyy/MM/dd HH:mm")
        prtOK = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click    '「キャンセル」
        prtOK = False
        Me.Close()
    End Sub

End Class
