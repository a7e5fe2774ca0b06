Public Class Login

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The administrator's password opens every menu; the general password only the visit list.
        Select Case TextBox1.Text
            Case My.Settings.管理者パスワード
                Admin = True
            Case My.Settings.一般パスワード
                Admin = False
            Case Else
                MessageBox.Show("パスワードが違います。", "ログイン")
                TextBox1.Clear()
                Exit Sub
        End Select
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
