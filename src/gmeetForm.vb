Public Class gmeetForm
    Private Sub gmeetForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens a link in the default browser. On .NET Framework, Process.Start uses the shell for
    ''' that; Mono's shell cannot open a URL and throws, so on Linux xdg-open does it instead.
    ''' </summary>
    Private Sub OpenLink(url As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", url)
        Else
            Process.Start(url)
        End If
    End Sub

    Private Sub btnNSTP_Click(sender As Object, e As EventArgs) Handles btnNSTP.Click
        OpenLink("https://meet.google.com/aaa-bbbb-ccc")
    End Sub

    Private Sub btnGE101_Click(sender As Object, e As EventArgs) Handles btnGE101.Click
        OpenLink("https://meet.google.com/ddd-eeee-fff")
    End Sub

    Private Sub btnIT101_Click(sender As Object, e As EventArgs) Handles btnIT101.Click
        OpenLink("https://meet.google.com/ggg-hhhh-iii")
    End Sub

    Private Sub btnPE4_Click(sender As Object, e As EventArgs) Handles btnPE4.Click
        OpenLink("https://meet.google.com/jjj-kkkk-lll")
    End Sub

    Private Sub btnGE102_Click(sender As Object, e As EventArgs) Handles btnGE102.Click
        OpenLink("https://meet.google.com/mmm-nnnn-ooo")
    End Sub

    Private Sub btnPortfolio_Click(sender As Object, e As EventArgs) Handles btnPortfolio.Click
        OpenLink("https://portfolio.example/cdportfolio")
    End Sub

    Private Sub btnSchool_Click(sender As Object, e As EventArgs) Handles btnSchool.Click
        OpenLink("https://school.example")
    End Sub
End Class
