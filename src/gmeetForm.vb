Public Class gmeetForm
    Private Sub gmeetForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs for btnNSTP because of its Handles clause, not for Button1; Button1 is handled by
    ''' Button1_Click_1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnNSTP.Click
        ' On .NET Framework, Process.Start uses the shell, so a URL opens in the default browser.
        Process.Start("https://meet.google.com/aaa-bbbb-ccc")
    End Sub

    ''' <summary>
    ''' Runs for btnGE101; Button2 is handled by Button2_Click_1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnGE101.Click
        Process.Start("https://meet.google.com/ddd-eeee-fff")
    End Sub

    Private Sub btnIT101_Click(sender As Object, e As EventArgs) Handles btnIT101.Click
        Process.Start("https://meet.google.com/ggg-hhhh-iii")
    End Sub

    Private Sub btnPE4_Click(sender As Object, e As EventArgs) Handles btnPE4.Click
        Process.Start("https://meet.google.com/jjj-kkkk-lll")
    End Sub

    Private Sub btnGE102_Click(sender As Object, e As EventArgs) Handles btnGE102.Click
        Process.Start("https://meet.google.com/mmm-nnnn-ooo")
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("https://portfolio.example/cdportfolio")
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("https://school.example")
    End Sub
End Class
