''' <summary>
''' Drives the schedule screen as a user would, through the Open, Type and Click helpers, with each
''' test starting from a new database seeded with three subjects. Click answers each message box in
''' turn and returns the captions, so an expected list such as Question then Information shows which
''' prompts appeared, and an empty list means none did. Tests cover loading, adding with the name
''' filled in from a listed subject code, saving or declining, removing, and stepping through
''' records with stops at the ends. They also cover exact-code search, including a code containing
''' an apostrophe, and refresh clearing the fields while reloading every row.
''' </summary>
Public Class ScheduleTests
    Private Const Scheduled As String = "SELECT * FROM cdpSchedule ORDER BY 1"

    Private Shared Function OpenWithThreeSubjects(main As SolriNia.Form1) As SolriNia.schedForm
        UseNewDatabase("INSERT INTO cdpSchedule VALUES ('GE101', 'UNDERSTANDING THE SELF', 'TUESDAY', '10:00-12:00')",
                       "INSERT INTO cdpSchedule VALUES ('GE102', 'READING IN PHILIPPINE HISTORY', 'WEDNESDAY', '1:00-3:00')",
                       "INSERT INTO cdpSchedule VALUES ('PE4', 'TEAM SPORTS', 'MONDAY', '8:00-10:00')")
        Return Open(Of SolriNia.schedForm)(main, main.btnSched)
    End Function

    <Fact>
    Public Sub LoadsEveryRecordIntoTheGridAndTheFields()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Assert.Equal(3, screen.CdpScheduleDataGridView.Rows.Count)
            Assert.Equal("PE4", screen.CdpScheduleDataGridView.Rows(2).Cells(0).Value)
            Assert.Equal({"GE101", "UNDERSTANDING THE SELF", "TUESDAY", "10:00-12:00"}, {screen.SUBJECT_CODETextBox.Text, screen.SUBJECT_NAMETextBox.Text, screen.DAYComboBox.Text, screen.TIME_SCHEDULETextBox.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AddAndSaveWritesTheNewRecordOnYes()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Click(screen.btnAdd)
            Assert.False(screen.btnPrev.Enabled OrElse screen.btnNext.Enabled OrElse screen.btnAdd.Enabled)
            Type(screen.SUBJECT_CODETextBox, "IT101")
            Assert.Equal("INTRODUCTION TO COMPUTING", screen.SUBJECT_NAMETextBox.Text)
            screen.DAYComboBox.Focus()
            screen.DAYComboBox.SelectedIndex = screen.DAYComboBox.Items.IndexOf("TUESDAY")
            Type(screen.TIME_SCHEDULETextBox, "3:00-5:00")

            Assert.Equal({"Question", "Information"}, Click(screen.btnSave, DialogResult.Yes, DialogResult.OK))
            Assert.Contains("IT101|INTRODUCTION TO COMPUTING|TUESDAY|3:00-5:00", Rows(Scheduled))
            Assert.Equal(4, screen.CdpScheduleDataGridView.Rows.Count)
            Assert.True(screen.btnAdd.Enabled AndAlso screen.btnNext.Enabled)
            Assert.False(screen.SUBJECT_CODETextBox.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesNothingOnNoAndKeepsTheNewRecordToSaveLater()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Click(screen.btnAdd)
            Type(screen.SUBJECT_CODETextBox, "IT101")
            Assert.Equal({"Question"}, Click(screen.btnSave, DialogResult.No))
            Assert.Equal(3, Rows(Scheduled).Length)
            Assert.False(screen.btnAdd.Enabled OrElse screen.btnPrev.Enabled OrElse screen.btnNext.Enabled)
            Assert.True(screen.btnSave.Enabled AndAlso screen.SUBJECT_CODETextBox.Enabled)
            Click(screen.btnSave, DialogResult.Yes, DialogResult.OK)
            Assert.Contains("IT101|INTRODUCTION TO COMPUTING||", Rows(Scheduled))
        End Using
    End Sub

    <Fact>
    Public Sub AListedSubjectCodeSetsItsNameAndAnUnlistedOneLeavesIt()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Click(screen.btnAdd)
            Type(screen.SUBJECT_CODETextBox, "NSTP1")
            Assert.Equal("NATIONAL TRAINING SERVICE PROGRAM 1", screen.SUBJECT_NAMETextBox.Text)
            Type(screen.SUBJECT_CODETextBox, "CS50")
            Assert.Equal("NATIONAL TRAINING SERVICE PROGRAM 1", screen.SUBJECT_NAMETextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheCurrentRecordOnYesAndShowsTheNext()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Assert.Equal({"Warning", "Information"}, Click(screen.btnRemove, DialogResult.Yes, DialogResult.OK))
            Assert.Equal({"GE102|READING IN PHILIPPINE HISTORY|WEDNESDAY|1:00-3:00", "PE4|TEAM SPORTS|MONDAY|8:00-10:00"}, Rows(Scheduled))
            Assert.Equal("GE102", screen.SUBJECT_CODETextBox.Text)

            Click(screen.btnSearchOn)
            Type(screen.txtSearch, "IT101")
            Click(screen.btnSearch)
            Assert.Empty(Click(screen.btnRemove, DialogResult.Yes, DialogResult.OK))
            Assert.Equal(2, Rows(Scheduled).Length)
        End Using
    End Sub

    <Fact>
    Public Sub PreviousAndNextMoveThroughTheRecordsAndStopAtTheEnds()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Click(screen.btnPrev)
            Assert.Equal("GE101", screen.SUBJECT_CODETextBox.Text)
            For i As Integer = 1 To 3
                Click(screen.btnNext)
            Next
            Assert.Equal("PE4", screen.SUBJECT_CODETextBox.Text)
            Click(screen.btnPrev)
            Assert.Equal("GE102", screen.SUBJECT_CODETextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchShowsTheExactCodeOnlyAndRefreshShowsAllAgain()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Click(screen.btnSearchOn)
            Assert.True(screen.txtSearch.Enabled AndAlso screen.btnSearch.Enabled)
            Type(screen.txtSearch, "GE10")
            Click(screen.btnSearch)
            Assert.Equal(0, screen.CdpScheduleBindingSource.Count)
            Type(screen.txtSearch, "GE102")
            Click(screen.btnSearch)
            Assert.Equal(1, screen.CdpScheduleBindingSource.Count)
            Assert.Equal("GE102", screen.SUBJECT_CODETextBox.Text)
            Type(screen.txtSearch, "O'Brien")
            Click(screen.btnSearch)
            Assert.Equal(0, screen.CdpScheduleBindingSource.Count)
            Click(screen.btnSearchOff)
            Assert.False(screen.txtSearch.Enabled OrElse screen.btnSearch.Enabled)

            Click(screen.btnRefresh)
            Assert.Equal(3, screen.CdpScheduleDataGridView.Rows.Count)
            Assert.Equal({"", "", "", ""}, {screen.SUBJECT_CODETextBox.Text, screen.SUBJECT_NAMETextBox.Text, screen.txtSearch.Text, screen.TIME_SCHEDULETextBox.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SearchFromTheLastRecordShowsAMatchAndNavigationGoesOn()
        Using main As New SolriNia.Form1()
            Dim screen = OpenWithThreeSubjects(main)
            Click(screen.btnNext)
            Click(screen.btnNext)
            Click(screen.btnSearchOn)
            Type(screen.txtSearch, "GE101")
            Click(screen.btnSearch)
            Assert.Equal(1, screen.CdpScheduleDataGridView.Rows.Count)
            Assert.Equal("GE101", screen.SUBJECT_CODETextBox.Text)
            Click(screen.btnPrev)
            Click(screen.btnNext)
            Assert.Equal("GE101", screen.SUBJECT_CODETextBox.Text)
            Click(screen.btnRefresh)
            Assert.Equal(3, screen.CdpScheduleDataGridView.Rows.Count)
        End Using
    End Sub
End Class
