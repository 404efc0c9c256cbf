Public Class schedForm

    Private Sub CdpScheduleBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.CdpScheduleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.NewCDPDataSet)
    End Sub

    Private Sub schedForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CdpScheduleTableAdapter.Fill(Me.NewCDPDataSet.cdpSchedule)

    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Navigation stays off until Save, keeping the new row current. Mono's AddNew does not
        ' move to the new row as .NET's does, so MoveLast does.
        CdpScheduleBindingSource.AddNew()
        CdpScheduleBindingSource.MoveLast()
        ' Mono keeps the previous row's day selected under the blank text, so picking that day
        ' again would leave the text blank.
        DAYComboBox.SelectedIndex = -1
        SUBJECT_CODETextBox.Enabled = True
        DAYComboBox.Enabled = True
        TIME_SCHEDULETextBox.Enabled = True
        SUBJECT_NAMETextBox.Enabled = False
        btnAdd.Enabled = False
        btnSave.Enabled = True
        btnPrev.Enabled = False
        btnNext.Enabled = False

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If MessageBox.Show("Do you want to continue to save changes?", "Question", _
MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = DialogResult.Yes Then


            ' Validate and EndEdit commit the pending edit or the row from AddNew before
            ' UpdateAll; otherwise a new row may not be written.
            Me.Validate()
            ' .NET's EndEdit also writes the name the code set; Mono's does not.
            SUBJECT_NAMETextBox.DataBindings(0).WriteValue()
            Me.CdpScheduleBindingSource.EndEdit()
            ' Mono's grid adds a second line for the committed new row; .NET's does not. A reset redraws it.
            Me.CdpScheduleBindingSource.ResetBindings(False)
            Me.TableAdapterManager.UpdateAll(Me.NewCDPDataSet)
            MessageBox.Show("Save successful.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

            SUBJECT_CODETextBox.Enabled = False
            SUBJECT_NAMETextBox.Enabled = False
            DAYComboBox.Enabled = False
            TIME_SCHEDULETextBox.Enabled = False
            ' Only Yes ends Add; after No or Cancel the new row can still be saved.
            btnAdd.Enabled = True
            btnSave.Enabled = False
            btnPrev.Enabled = True
            btnNext.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Also fires when navigation rebinds the box. Unknown codes leave the name unchanged.
    ''' </summary>
    Private Sub SUBJECT_CODETextBox_TextChanged(sender As Object, e As EventArgs) Handles SUBJECT_CODETextBox.TextChanged
        If SUBJECT_CODETextBox.Text = "NSTP1" Then
            SUBJECT_NAMETextBox.Text = "NATIONAL TRAINING SERVICE PROGRAM 1"
        ElseIf SUBJECT_CODETextBox.Text = "GE101" Then
            SUBJECT_NAMETextBox.Text = "UNDERSTANDING THE SELF"
        ElseIf SUBJECT_CODETextBox.Text = "PE4" Then
            SUBJECT_NAMETextBox.Text = "TEAM SPORTS"
        ElseIf SUBJECT_CODETextBox.Text = "GE102" Then
            SUBJECT_NAMETextBox.Text = "READING IN PHILIPPINE HISTORY"
        ElseIf SUBJECT_CODETextBox.Text = "IT101" Then
            SUBJECT_NAMETextBox.Text = "INTRODUCTION TO COMPUTING"
        End If
    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' A Nothing filter shows all rows again.
        CdpScheduleBindingSource.Filter = Nothing
        SUBJECT_CODETextBox.Clear()
        SUBJECT_NAMETextBox.Clear()
        txtSearch.Clear()
        TIME_SCHEDULETextBox.Clear()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' .NET moves a position past the rows the filter keeps to the last of them; Mono keeps it and
        ' then fails on it. Filtering from the first row and putting the position back gives .NET's.
        Dim position As Integer = CdpScheduleBindingSource.Position
        CdpScheduleBindingSource.MoveFirst()
        ' Doubling single quotes keeps a typed apostrophe inside the filter's string literal. The
        ' match is on the whole subject code, not a prefix.
        CdpScheduleBindingSource.Filter = "SUBJECT_CODE = '" & txtSearch.Text.Replace("'", "''") & "'"
        CdpScheduleBindingSource.Position = position
    End Sub

    Private Sub btnSearchOff_Click(sender As Object, e As EventArgs) Handles btnSearchOff.Click
        txtSearch.Enabled = False
        btnSearch.Enabled = False
    End Sub

    Private Sub btnSearchOn_Click(sender As Object, e As EventArgs) Handles btnSearchOn.Click
        txtSearch.Enabled = True
        btnSearch.Enabled = True
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        ' RemoveCurrent throws when the list has no current row, so an empty list asks nothing.
        If CdpScheduleBindingSource.Current IsNot Nothing AndAlso MessageBox.Show("Do you want to delete your selection?", "Warning", MessageBoxButtons.YesNo, _
MessageBoxIcon.Question) = DialogResult.Yes Then
            ' The row is only marked deleted until UpdateAll sends it to the database.
            Dim position As Integer = CdpScheduleBindingSource.Position
            CdpScheduleBindingSource.RemoveCurrent()
            ' Mono's grid moves on a row while its row is removed, so the record after next became
            ' current; .NET keeps the position, which now holds the next record.
            CdpScheduleBindingSource.Position = position
            Me.Validate()
            Me.CdpScheduleBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.NewCDPDataSet)

            MessageBox.Show("Delete successful.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' MoveNext and MovePrevious stop at the ends; they never wrap.
        CdpScheduleBindingSource.MoveNext()
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        CdpScheduleBindingSource.MovePrevious()
    End Sub

End Class
