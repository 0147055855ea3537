''' <summary>
''' Each Add click opens the named list file for appending, passes its file number, type name and
''' item path to VbFilecreate.main, then closes it.
''' </summary>
Public Class main

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Dim fileno As Integer = FreeFile()
        FileOpen(fileno, ListFileTextBox.Text, OpenMode.Append)
        VbFilecreate.main(fileno, TypeNameTextBox.Text, ItemPathTextBox.Text)
        FileClose(fileno)
    End Sub

End Class
