''' <summary>
''' Opens the main window and clicks each of its three menu buttons through Open. Each click must
''' put the matching screen into panelChange as its single control, replacing the previous screen,
''' and the last screen opened must be visible.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub EachMenuButtonPutsItsScreenIntoThePanel()
        UseNewDatabase()
        Using main As New SolriNia.Form1()
            main.Show()
            Assert.Equal("VALNEVIK Submission Checker v1.0", main.Text)
            Assert.Equal({"SUBMISSION CHECKER", "SCHEDULE", "GOOGLE MEET LINKS"}, {main.btnSC.Text, main.btnSched.Text, main.btnMeet.Text})
            Assert.IsType(Of SolriNia.subChecker)(Open(Of Form)(main, main.btnSC))
            Assert.IsType(Of SolriNia.schedForm)(Open(Of Form)(main, main.btnSched))
            Dim meet = Open(Of Form)(main, main.btnMeet)
            Assert.IsType(Of SolriNia.gmeetForm)(meet)
            Assert.Equal(1, main.panelChange.Controls.Count)
            Assert.True(meet.Visible)
        End Using
    End Sub
End Class
