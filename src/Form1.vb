''' <summary>
''' Shows one child form at a time inside panelChange: each navigation button passes a form to
''' switchPanel, which empties the panel and embeds that form there.
''' </summary>
Public Class Form1

    Private Sub btnSC_Click(sender As Object, e As EventArgs) Handles btnSC.Click
        switchPanel(subChecker)

    End Sub

    Public Sub switchPanel(ByVal panel As Form)
        panelChange.Controls.Clear()

        ' A form must stop being top-level before it can be added as a child control, or Add
        ' throws.
        panel.TopLevel = False
        panelChange.Controls.Add(panel)

        panel.Show()

    End Sub

    Private Sub btnSched_Click(sender As Object, e As EventArgs) Handles btnSched.Click
        switchPanel(schedForm)
    End Sub

    Private Sub btnMeet_Click(sender As Object, e As EventArgs) Handles btnMeet.Click
        switchPanel(gmeetForm)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
