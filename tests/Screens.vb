<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's screens on a copy of the shipped database, as a user would: typing into
''' the focused control, clicking buttons, and answering the message boxes.
''' </summary>
Friend Module Screens

    ''' <summary>Points the program at a fresh copy of newCDP.db holding the rows given as SQL.</summary>
    Friend Sub UseNewDatabase(ParamArray inserts As String())
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "newCDP.db"), IO.Path.Combine(folder, "newCDP.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        For Each insert As String In inserts
            Using connection As New SqliteConnection(SolriNia.My.Settings.newCDPConnectionString), command As New SqliteCommand(insert, connection)
                connection.Open()
                command.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>Each row of the query, its values joined by '|', as sqlite3 prints them.</summary>
    Friend Function Rows(query As String) As String()
        Dim result As New List(Of String)
        Using connection As New SqliteConnection(SolriNia.My.Settings.newCDPConnectionString), command As New SqliteCommand(query, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader.GetValue(i)))))
                End While
            End Using
        End Using
        Return result.ToArray()
    End Function

    ''' <summary>Starts the main window and opens the screen behind one of its menu buttons.</summary>
    Friend Function Open(Of T As Form)(main As SolriNia.Form1, menuButton As Button) As T
        main.Show()
        Click(menuButton)
        Application.DoEvents()
        Return CType(main.panelChange.Controls(0), T)
    End Function

    ''' <summary>Focuses a control and types into it; leaving it later hands the text on.</summary>
    Friend Sub Type(control As Control, text As String)
        control.Focus()
        control.Text = text
    End Sub

    ''' <summary>
    ''' Clicks a button as the mouse does, focus first, and answers the message boxes it shows in
    ''' turn. Returns their captions.
    ''' </summary>
    Friend Function Click(button As Button, ParamArray answers As DialogResult()) As List(Of String)
        Dim captions As New List(Of String)
        Using timer As New Timer() With {.Interval = 20}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If box.Modal AndAlso captions.Count < answers.Length Then
                                               captions.Add(box.Text)
                                               box.DialogResult = answers(captions.Count - 1)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            button.Focus()
            button.PerformClick()
        End Using
        Return captions
    End Function
End Module
