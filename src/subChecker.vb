Public Class subChecker
    Private Sub CdpCheckerBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.CdpCheckerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.NewCDPDataSet)

    End Sub
    Private Sub subChecker_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so reloading replaces the rows rather than adding to them.
        Me.CdpCheckerTableAdapter.Fill(Me.NewCDPDataSet.cdpChecker)

    End Sub

    ''' <summary>
    ''' SUBJECT_NAMETextBox is never enabled, so this is the only way a subject name gets set. A
    ''' code not listed here leaves the previous name in place.
    ''' </summary>
    Private Sub SUBJECT_CODEComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SUBJECT_CODEComboBox.SelectedIndexChanged
        If Me.SUBJECT_CODEComboBox.Text = "NSTP1" Then
            Me.SUBJECT_NAMETextBox.Text = "NATIONAL TRAINING SERVICE PROGRAM 1"
        ElseIf Me.SUBJECT_CODEComboBox.Text = "GE101" Then
            Me.SUBJECT_NAMETextBox.Text = "UNDERSTANDING THE SELF"
        ElseIf Me.SUBJECT_CODEComboBox.Text = "PE4" Then
            Me.SUBJECT_NAMETextBox.Text = "TEAM SPORTS"
        ElseIf Me.SUBJECT_CODEComboBox.Text = "GE102" Then
            Me.SUBJECT_NAMETextBox.Text = "READING IN PHILIPPINE HISTORY"
        ElseIf Me.SUBJECT_CODEComboBox.Text = "IT101" Then
            Me.SUBJECT_NAMETextBox.Text = "INTRODUCTION TO COMPUTING"
        End If
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' AddNew moves the current position to the new row, so the bound controls now edit that
        ' row. Mono's BindingSource leaves the position where it was, so MoveLast makes that so.
        Me.CdpCheckerBindingSource.AddNew()
        Me.CdpCheckerBindingSource.MoveLast()
        ' Mono keeps the previous row's code selected under the blank text, so picking that code
        ' again would not fire SelectedIndexChanged.
        Me.SUBJECT_CODEComboBox.SelectedIndex = -1
        Me.btnAdd.Enabled = False
        Me.ACTIVITY_CODETextBox.Enabled = True
        Me.SUBJECT_CODEComboBox.Enabled = True
        Me.ACTIVITY_NAMETextBox.Enabled = True
        Me.DEADLINEMonthCalendar.Enabled = True
        Me.SUBMITTED_ONMonthCalendar.Enabled = True
        Me.btnSave.Enabled = True
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Only Yes saves and ends the edit. No and Cancel leave the fields and buttons as they are.
        If MessageBox.Show("Do you want to continue to save changes?", "Question", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Validate()
            ' .NET's EndEdit also writes the name the code set and the calendars' dates; Mono's does not.
            Me.SUBJECT_NAMETextBox.DataBindings(0).WriteValue()
            Me.DEADLINEMonthCalendar.DataBindings(0).WriteValue()
            Me.SUBMITTED_ONMonthCalendar.DataBindings(0).WriteValue()
            ' EndEdit commits the pending row, such as the one from AddNew, to the DataTable.
            ' Without it, UpdateAll does not send that row.
            Me.CdpCheckerBindingSource.EndEdit()
            ' Mono's grid adds a second line for the committed new row; .NET's does not. A reset redraws it.
            Me.CdpCheckerBindingSource.ResetBindings(False)
            Me.TableAdapterManager.UpdateAll(Me.NewCDPDataSet)
            MessageBox.Show("Save successful.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.ACTIVITY_CODETextBox.Enabled = False
            Me.SUBJECT_CODEComboBox.Enabled = False
            Me.ACTIVITY_NAMETextBox.Enabled = False
            Me.DEADLINEMonthCalendar.Enabled = False
            Me.SUBMITTED_ONMonthCalendar.Enabled = False
            Me.btnAdd.Enabled = True
            Me.btnSave.Enabled = False
        End If
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        Me.CdpCheckerBindingSource.MovePrevious()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Me.CdpCheckerBindingSource.MoveNext()
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        ' RemoveCurrent throws when the list has no current row, so an empty list asks nothing.
        If Me.CdpCheckerBindingSource.Current IsNot Nothing AndAlso MessageBox.Show("Do you want to delete your selection?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' This marks the current row deleted in the DataTable. The following UpdateAll is what
            ' removes it from the database.
            Dim position As Integer = Me.CdpCheckerBindingSource.Position
            Me.CdpCheckerBindingSource.RemoveCurrent()
            ' Mono's grid moves on a row while its row is removed, so the record after next became
            ' current; .NET keeps the position, which now holds the next record.
            Me.CdpCheckerBindingSource.Position = position
            Me.Validate()
            Me.CdpCheckerBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.NewCDPDataSet)
            MessageBox.Show("Delete successful.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.ACTIVITY_CODETextBox.Enabled = False
            Me.SUBJECT_CODEComboBox.Enabled = False
            Me.ACTIVITY_NAMETextBox.Enabled = False
            Me.DEADLINEMonthCalendar.Enabled = False
            Me.SUBMITTED_ONMonthCalendar.Enabled = False
        End If
        Me.btnAdd.Enabled = True
        Me.btnSave.Enabled = False


    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' .NET moves a position past the rows the filter keeps to the last of them; Mono keeps it and
        ' then fails on it. Filtering from the first row and putting the position back gives .NET's.
        Dim position As Integer = Me.CdpCheckerBindingSource.Position
        Me.CdpCheckerBindingSource.MoveFirst()
        Me.CdpCheckerBindingSource.Filter = "SUBJECT_CODE = '" & searchBox.Text & "'"
        Me.CdpCheckerBindingSource.Position = position
    End Sub

    Private Sub btnOff_Click(sender As Object, e As EventArgs) Handles btnOff.Click
        Me.CdpCheckerDataGridView.Enabled = False
        Me.btnPrev.Enabled = False
        Me.btnNext.Enabled = False

    End Sub

    Private Sub btnOn_Click(sender As Object, e As EventArgs) Handles btnOn.Click
        Me.btnPrev.Enabled = True
        Me.btnNext.Enabled = True
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Me.CdpCheckerBindingSource.Filter = Nothing
        Me.SUBJECT_NAMETextBox.Clear()
        Me.ACTIVITY_CODETextBox.Clear()
        Me.ACTIVITY_NAMETextBox.Clear()
    End Sub

    Private Sub btnSearchOff_Click(sender As Object, e As EventArgs) Handles btnSearchOff.Click
        Me.searchBox.Enabled = False
        Me.btnSearch.Enabled = False
    End Sub

    Private Sub btnSearchOn_Click(sender As Object, e As EventArgs) Handles btnSearchOn.Click
        Me.searchBox.Enabled = True
        Me.btnSearch.Enabled = True
    End Sub

    ''' <summary>
    ''' Only the submission date and activity name are unlocked. The codes and deadline stay fixed
    ''' for an existing record.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Me.SUBMITTED_ONMonthCalendar.Enabled = True
        Me.ACTIVITY_NAMETextBox.Enabled = True
        Me.btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' This only locks the fields again and does not undo edits already made to the current row.
    ''' </summary>
    Private Sub btnUpdateOff_Click(sender As Object, e As EventArgs) Handles btnUpdateOff.Click
        Me.btnSave.Enabled = False
        Me.SUBMITTED_ONMonthCalendar.Enabled = False
        Me.ACTIVITY_NAMETextBox.Enabled = False
    End Sub
End Class
