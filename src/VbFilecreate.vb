''' <summary>
''' Writes one line, the type name followed by the bracketed path, to an already open file.
''' </summary>
Module VbFilecreate
    Public Sub main(ByVal fileno As Integer, ByVal typename As String, ByVal newitemspath As String)
        ' The file number must already be open for output; "Foo" and "x\y" give "Foo[x\y]".
        PrintLine(fileno, typename + "[" + newitemspath + "]")
    End Sub

End Module
