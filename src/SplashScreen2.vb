Partial Public NotInheritable Class SplashScreen2

    Private Sub SplashScreen2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApplicationTitle.ForeColor = System.Drawing.Color.Red
        Copyright.Text = "版权：peltavan&华晶科技 所有" & vbCrLf & "QQ: 10000001" & vbCrLf & "E_mail:support@mail.example"
        ' An empty assembly title falls back to the fixed product name.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = "华晶桌面图标精灵"
        End If

        ' The version label shows this fixed string rather than the assembly's version number.
        Version.Text = "{2008}.{05:15}"
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
