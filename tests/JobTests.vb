Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class JobTests

    <Fact>
    Public Sub StartShowsTheProgramAndEndsASecondStart()
        ' Starts the built executable straight from the assembly's location, without the shell.
        Dim start As New ProcessStartInfo(New Uri(GetType(main).Assembly.CodeBase).LocalPath) With {.UseShellExecute = False}
        Dim first As Process = Process.Start(start)
        Try
            ' The first instance must still be running after eight seconds, while a second start
            ' must exit by itself within thirty.
            Assert.False(first.WaitForExit(8000))
            Assert.True(Process.Start(start).WaitForExit(30000))
        Finally
            ' Kills the first instance whichever assertion failed, so it does not outlive the
            ' test.
            If Not first.HasExited Then first.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub SplashShowsTitleVersionAndCopyright()
        Using splash As New SplashScreen2
            splash.Show()
            Assert.Equal(GetType(main).Assembly.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, splash.ApplicationTitle.Text)
            ' Compared against fixed literal text, not assembly attributes.
            Assert.Equal("{2008}.{05:15}", splash.Version.Text)
            Assert.Equal("版权：peltavan&华晶科技 所有", splash.Copyright.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddAppendsEachEntryToTheListFile()
        Dim list As String = Path.GetTempFileName()
        Using form As New main
            form.Show()
            ' A fresh empty temporary file, so only these two clicks produce its lines.
            form.ListFileTextBox.Text = list
            form.TypeNameTextBox.Text = "Icon"
            form.ItemPathTextBox.Text = "C:\a.ico"
            form.AddButton.PerformClick()
            form.TypeNameTextBox.Text = "Shortcut"
            form.ItemPathTextBox.Text = "D:\图标\b.lnk"
            form.AddButton.PerformClick()
        End Using
        ' Expects one line per click, shaped TypeName[ItemPath], read with the default encoding so
        ' the non-ASCII path matches.
        Assert.Equal({"Icon[C:\a.ico]", "Shortcut[D:\图标\b.lnk]"}, File.ReadAllLines(list, System.Text.Encoding.Default))
        File.Delete(list)
    End Sub

End Class
