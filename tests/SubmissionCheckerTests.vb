''' <summary>
''' Drives the submission checker screen through the Open, Type and Click helpers, with each test
''' starting from a new database seeded with three activities, one of which has no submission date.
''' Dates are compared through SQLite date(), so only the day is checked, and a missing submission
''' date reads as an empty field. Tests cover loading into the grid, fields and deadline calendar,
''' and adding then saving, or cancelling with the edit left open. They also cover filling the
''' subject name from a listed code, updating only the name and submission date, removing after a
''' Warning prompt, the previous/next switch, and search by subject followed by refresh.
''' </summary>
Public Class SubmissionCheckerTests
    Private Const Checked As String = "SELECT ACTIVITY_CODE, SUBJECT_CODE, SUBJECT_NAME, ACTIVITY_NAME, date(DEADLINE), date(SUBMITTED_ON) FROM cdpChecker ORDER BY 1"

    Private Shared Function OpenWithThreeRecords(main As SolriNia.Form1) As SolriNia.subChecker
        UseNewDatabase("INSERT INTO cdpChecker VALUES ('A1', 'PE4', 'TEAM SPORTS', 'Essay', '2026-12-20 00:00:00', '2026-12-18 00:00:00')",
                       "INSERT INTO cdpChecker VALUES ('A2', 'GE101', 'UNDERSTANDING THE SELF', 'Quiz', '2026-12-22 00:00:00', '2026-12-19 00:00:00')",
                       "INSERT INTO cdpChecker VALUES ('A3', 'PE4', 'TEAM SPORTS', 'Drill', '2026-12-23 00:00:00', NULL)")
        Return Open(Of SolriNia.subChecker)(main, main.btnSC)
    End Function

    <Fact>
    Public Sub LoadsEveryRecordIntoTheGridAndTheFields()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Assert.Equal(3, screen.CdpCheckerDataGridView.Rows.Count)
            Assert.Equal("A2", screen.CdpCheckerDataGridView.Rows(1).Cells(0).Value)
            Assert.Equal({"A1", "PE4", "TEAM SPORTS", "Essay"}, {screen.ACTIVITY_CODETextBox.Text, screen.SUBJECT_CODEComboBox.Text, screen.SUBJECT_NAMETextBox.Text, screen.ACTIVITY_NAMETextBox.Text})
            Assert.Equal(New Date(2026, 12, 20), screen.DEADLINEMonthCalendar.SelectionStart)
        End Using
    End Sub

    <Fact>
    Public Sub AddAndSaveWritesTheNewRecordOnYes()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnAdd)
            Assert.Equal("", screen.ACTIVITY_CODETextBox.Text)
            Type(screen.ACTIVITY_CODETextBox, "A4")
            screen.SUBJECT_CODEComboBox.Focus()
            screen.SUBJECT_CODEComboBox.SelectedIndex = screen.SUBJECT_CODEComboBox.Items.IndexOf("PE4")
            Type(screen.ACTIVITY_NAMETextBox, "Reflection")
            screen.DEADLINEMonthCalendar.SetDate(New Date(2026, 12, 28))
            screen.SUBMITTED_ONMonthCalendar.SetDate(New Date(2026, 12, 27))

            Assert.Equal({"Question", "Information"}, Click(screen.btnSave, DialogResult.Yes, DialogResult.OK))
            Assert.Contains("A4|PE4|TEAM SPORTS|Reflection|2026-12-28|2026-12-27", Rows(Checked))
            Assert.Equal(4, screen.CdpCheckerDataGridView.Rows.Count)
            Assert.False(screen.ACTIVITY_CODETextBox.Enabled)
            Assert.True(screen.btnAdd.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesNothingOnCancelAndKeepsTheEditOpen()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnAdd)
            Type(screen.ACTIVITY_CODETextBox, "A4")
            Assert.Equal({"Question"}, Click(screen.btnSave, DialogResult.Cancel))
            Assert.Equal(3, Rows(Checked).Length)
            Assert.True(screen.ACTIVITY_CODETextBox.Enabled AndAlso screen.btnSave.Enabled)
            Assert.False(screen.btnAdd.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AListedSubjectCodeSetsItsNameAndAnUnlistedOneLeavesIt()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnAdd)
            screen.SUBJECT_CODEComboBox.SelectedIndex = screen.SUBJECT_CODEComboBox.Items.IndexOf("PE4")
            Assert.Equal("TEAM SPORTS", screen.SUBJECT_NAMETextBox.Text)
            screen.SUBJECT_CODEComboBox.SelectedIndex = -1
            Assert.Equal("TEAM SPORTS", screen.SUBJECT_NAMETextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateUnlocksNameAndSubmissionDateAndSaveWritesTheChange()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnUpdate)
            Assert.True(screen.ACTIVITY_NAMETextBox.Enabled AndAlso screen.SUBMITTED_ONMonthCalendar.Enabled AndAlso screen.btnSave.Enabled)
            Assert.False(screen.DEADLINEMonthCalendar.Enabled)
            Type(screen.ACTIVITY_NAMETextBox, "Essay, final")
            screen.SUBMITTED_ONMonthCalendar.SetDate(New Date(2026, 12, 19))
            Click(screen.btnSave, DialogResult.Yes, DialogResult.OK)
            Assert.Equal("A1|PE4|TEAM SPORTS|Essay, final|2026-12-20|2026-12-19", Rows(Checked)(0))

            Click(screen.btnUpdate)
            Click(screen.btnUpdateOff)
            Assert.False(screen.ACTIVITY_NAMETextBox.Enabled OrElse screen.SUBMITTED_ONMonthCalendar.Enabled OrElse screen.btnSave.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheCurrentRecordOnYesAndShowsTheNext()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Assert.Equal({"Warning"}, Click(screen.btnRemove, DialogResult.No))
            Assert.Equal(3, Rows(Checked).Length)
            Click(screen.btnRemove, DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"A2|GE101|UNDERSTANDING THE SELF|Quiz|2026-12-22|2026-12-19", "A3|PE4|TEAM SPORTS|Drill|2026-12-23|"}, Rows(Checked))
            Assert.Equal("A2", screen.ACTIVITY_CODETextBox.Text)
            Assert.Equal(0, screen.CdpCheckerDataGridView.CurrentRow.Index)
        End Using
    End Sub

    <Fact>
    Public Sub DataViewSwitchTurnsPreviousAndNextOnAndTheGridOff()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnOn)
            Click(screen.btnNext)
            Click(screen.btnNext)
            Click(screen.btnNext)
            Assert.Equal("A3", screen.ACTIVITY_CODETextBox.Text)
            Click(screen.btnPrev)
            Assert.Equal("A2", screen.ACTIVITY_CODETextBox.Text)
            Click(screen.btnOff)
            Assert.False(screen.btnPrev.Enabled OrElse screen.btnNext.Enabled OrElse screen.CdpCheckerDataGridView.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SearchShowsOneSubjectAndRefreshShowsAllAgain()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnSearchOn)
            Assert.True(screen.searchBox.Enabled AndAlso screen.btnSearch.Enabled)
            screen.searchBox.SelectedItem = "GE101"
            Click(screen.btnSearch)
            Assert.Equal(1, screen.CdpCheckerBindingSource.Count)
            Assert.Equal("A2", screen.ACTIVITY_CODETextBox.Text)
            Click(screen.btnSearchOff)
            Assert.False(screen.searchBox.Enabled OrElse screen.btnSearch.Enabled)
            Click(screen.btnRefresh)
            Assert.Equal(3, screen.CdpCheckerDataGridView.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFromTheLastRecordShowsAMatchAndNavigationGoesOn()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeRecords(main)
            Click(screen.btnOn)
            Click(screen.btnNext)
            Click(screen.btnNext)
            Click(screen.btnSearchOn)
            screen.searchBox.SelectedItem = "GE101"
            Click(screen.btnSearch)
            Assert.Equal(1, screen.CdpCheckerDataGridView.Rows.Count)
            Assert.Equal({"A2", "GE101"}, {screen.ACTIVITY_CODETextBox.Text, screen.SUBJECT_CODEComboBox.Text})
            Click(screen.btnPrev)
            Click(screen.btnNext)
            Assert.Equal("A2", screen.ACTIVITY_CODETextBox.Text)
            Click(screen.btnRefresh)
            Assert.Equal(3, screen.CdpCheckerDataGridView.Rows.Count)
        End Using
    End Sub
End Class
