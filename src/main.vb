Public Class main

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fileno As Integer = FreeFile()
        FileOpen(fileno, TextBox3.Text, OpenMode.Append)
        VbFilecreate.main(fileno, TextBox1.Text, TextBox2.Text)
        FileClose(fileno)
    End Sub

End Class
