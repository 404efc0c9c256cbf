' Exercises the typed dataset and its table adapters directly against a fresh database copy from
' UseNewDatabase, without opening any screen. Fill is checked for row counts, for merging rows by
' key and for turning stored date text into Date values. TableAdapterManager.UpdateAll is checked
' for how many rows each pass writes, and for leaving alone any table that has no adapter
' assigned. Rows reads back what was stored, with each row's values joined by '|'.
Imports SolriNia.newCDPDataSetTableAdapters

Public Class DataSetTests
    Private Const Essay As String = "INSERT INTO cdpChecker VALUES ('A1', 'PE4', 'TEAM SPORTS', 'Essay', '2026-12-20 00:00:00', '2026-12-18 00:00:00')"
    Private Const Monday As String = "INSERT INTO cdpSchedule VALUES ('PE4', 'TEAM SPORTS', 'MONDAY', '8:00-10:00')"

    <Fact>
    Public Sub FillLoadsEveryRowAndClearsFirstOnlyWhenAsked()
        UseNewDatabase(Essay, Monday, "INSERT INTO cdpSchedule VALUES ('GE101', 'UNDERSTANDING THE SELF', 'TUESDAY', '10:00-12:00')")
        Dim data As New SolriNia.newCDPDataSet()
        Dim adapter As New cdpScheduleTableAdapter()
        Assert.Equal(2, adapter.Fill(data.cdpSchedule))
        ' ClearBeforeFill is still at its default here, and this second load again leaves 2 rows
        ' rather than 4, so the table was emptied before reloading.
        Assert.Equal(2, adapter.Fill(data.cdpSchedule))
        Assert.Equal(2, data.cdpSchedule.Rows.Count)
        adapter.ClearBeforeFill = False
        data.cdpSchedule.Rows.Remove(data.cdpSchedule.Rows.Find("PE4"))
        ' With clearing off, this load re-adds PE4 and matches GE101 by its key instead of
        ' appending a copy: 1 row left after the removal, plus PE4, makes 2.
        adapter.Fill(data.cdpSchedule)
        Assert.Equal(2, data.cdpSchedule.Rows.Count)

        Dim checker As New cdpCheckerTableAdapter()
        checker.Fill(data.cdpChecker)
        ' DEADLINE was inserted as text but comes back as a Date.
        Assert.Equal(New Date(2026, 12, 20), data.cdpChecker.Rows(0)("DEADLINE"))
    End Sub

    <Fact>
    Public Sub UpdateAllWritesEachTableInsertsChangesAndDeletes()
        UseNewDatabase(Essay, Monday, "INSERT INTO cdpChecker VALUES ('A2', 'GE101', 'UNDERSTANDING THE SELF', 'Quiz', NULL, NULL)")
        Dim data As New SolriNia.newCDPDataSet()
        Dim manager As New TableAdapterManager() With {.cdpCheckerTableAdapter = New cdpCheckerTableAdapter(), .cdpScheduleTableAdapter = New cdpScheduleTableAdapter()}
        manager.cdpCheckerTableAdapter.Fill(data.cdpChecker)
        manager.cdpScheduleTableAdapter.Fill(data.cdpSchedule)
        data.cdpChecker.Rows.Add("A3", "IT101", "INTRODUCTION TO COMPUTING", "Lab", New Date(2026, 12, 24), New Date(2026, 12, 23))
        data.cdpChecker.Rows.Find("A1")("ACTIVITY_NAME") = "Essay, revised"
        data.cdpChecker.Rows.Find("A2").Delete()
        data.cdpSchedule.Rows.Add("IT101", "INTRODUCTION TO COMPUTING", "FRIDAY", "1:00-3:00")
        data.cdpSchedule.Rows.Find("PE4")("DAY") = "WEDNESDAY"

        ' Five changes are written: three in cdpChecker (A3 added, A1 edited, A2 deleted) and two
        ' in cdpSchedule (IT101 added, PE4 edited).
        Assert.Equal(5, manager.UpdateAll(data))
        Assert.Equal({"A1|PE4|TEAM SPORTS|Essay, revised|2026-12-20 00:00:00|2026-12-18 00:00:00",
                      "A3|IT101|INTRODUCTION TO COMPUTING|Lab|2026-12-24 00:00:00|2026-12-23 00:00:00"},
                     Rows("SELECT ACTIVITY_CODE, SUBJECT_CODE, SUBJECT_NAME, ACTIVITY_NAME, strftime('%Y-%m-%d %H:%M:%S', DEADLINE), strftime('%Y-%m-%d %H:%M:%S', SUBMITTED_ON) FROM cdpChecker ORDER BY 1"))
        Assert.Equal({"IT101|INTRODUCTION TO COMPUTING|FRIDAY|1:00-3:00", "PE4|TEAM SPORTS|WEDNESDAY|8:00-10:00"},
                     Rows("SELECT * FROM cdpSchedule ORDER BY 1"))

        data.cdpSchedule.Rows.Find("IT101").Delete()
        ' Only the IT101 deletion is pending, because the earlier changes were accepted once they
        ' were written.
        Assert.Equal(1, manager.UpdateAll(data))
        Assert.Equal({"PE4|TEAM SPORTS|WEDNESDAY|8:00-10:00"}, Rows("SELECT * FROM cdpSchedule"))
        ' Nothing is pending, so nothing is written.
        Assert.Equal(0, manager.UpdateAll(data))
    End Sub

    <Fact>
    Public Sub UpdateAllLeavesTheTablesWhoseAdapterIsNotSet()
        UseNewDatabase()
        Dim data As New SolriNia.newCDPDataSet()
        Dim manager As New TableAdapterManager() With {.cdpScheduleTableAdapter = New cdpScheduleTableAdapter()}
        data.cdpChecker.Rows.Add("A1", "PE4", "TEAM SPORTS", "Essay", Date.Today, Date.Today)
        data.cdpSchedule.Rows.Add("PE4", "TEAM SPORTS", "MONDAY", "8:00-10:00")

        ' Only the cdpSchedule row is counted. The cdpChecker row has no adapter, so it stays
        ' Added in memory and never reaches the database.
        Assert.Equal(1, manager.UpdateAll(data))
        Assert.Empty(Rows("SELECT * FROM cdpChecker"))
        Assert.Equal(DataRowState.Added, data.cdpChecker.Rows(0).RowState)
    End Sub
End Class
