''' <summary>
''' Checks that two subject buttons on the meeting-links screen each pass a link to the system
''' opener. A temporary xdg-open script, made executable with chmod and placed first on PATH,
''' appends every argument it receives to a file. The test polls that file for up to ten seconds
''' until two lines appear, since the script runs in its own process. Lines are sorted before
''' comparing, so the launch order does not matter, and PATH is restored in Finally.
''' </summary>
Public Class MeetLinksTests
    <Fact>
    Public Sub EachSubjectButtonOpensItsMeetingLinkInTheBrowser()
        UseNewDatabase()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Dim opened As String = IO.Path.Combine(folder, "opened")
        IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & opened & "'" & vbLf)
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Process.Start(New ProcessStartInfo("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")) With {.UseShellExecute = False}).WaitForExit()
        Try
            Using main As New SolriNia.Form1()
                Dim screen = Open(Of SolriNia.gmeetForm)(main, main.btnMeet)
                Click(screen.btnIT101)
                Click(screen.btnNSTP)
                Dim deadline = Date.Now.AddSeconds(10)
                While (Not IO.File.Exists(opened) OrElse IO.File.ReadAllLines(opened).Length < 2) AndAlso Date.Now < deadline
                    Threading.Thread.Sleep(50)
                End While
                Assert.Equal({"https://meet.google.com/aaa-bbbb-ccc", "https://meet.google.com/ggg-hhhh-iii"}, IO.File.ReadAllLines(opened).OrderBy(Function(line) line))
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
