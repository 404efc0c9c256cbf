<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class schedForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SUBJECT_CODELabel As System.Windows.Forms.Label
        Dim SUBJECT_NAMELabel As System.Windows.Forms.Label
        Dim DAYLabel As System.Windows.Forms.Label
        Dim TIME_SCHEDULELabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.NewCDPDataSet = New SolriNia.newCDPDataSet()
        Me.CdpScheduleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CdpScheduleTableAdapter = New SolriNia.newCDPDataSetTableAdapters.cdpScheduleTableAdapter()
        Me.TableAdapterManager = New SolriNia.newCDPDataSetTableAdapters.TableAdapterManager()
        Me.CdpScheduleDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUBJECT_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.TIME_SCHEDULETextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SUBJECT_CODETextBox = New System.Windows.Forms.TextBox()
        Me.DAYComboBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSearchOn = New System.Windows.Forms.Button()
        Me.btnSearchOff = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        SUBJECT_CODELabel = New System.Windows.Forms.Label()
        SUBJECT_NAMELabel = New System.Windows.Forms.Label()
        DAYLabel = New System.Windows.Forms.Label()
        TIME_SCHEDULELabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.NewCDPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CdpScheduleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CdpScheduleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SUBJECT_CODELabel
        '
        SUBJECT_CODELabel.AutoSize = True
        SUBJECT_CODELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBJECT_CODELabel.ForeColor = System.Drawing.Color.White
        SUBJECT_CODELabel.Location = New System.Drawing.Point(304, 552)
        SUBJECT_CODELabel.Name = "SUBJECT_CODELabel"
        SUBJECT_CODELabel.Size = New System.Drawing.Size(88, 13)
        SUBJECT_CODELabel.TabIndex = 9
        SUBJECT_CODELabel.Text = "SUBJECT CODE:"
        '
        'SUBJECT_NAMELabel
        '
        SUBJECT_NAMELabel.AutoSize = True
        SUBJECT_NAMELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBJECT_NAMELabel.ForeColor = System.Drawing.Color.White
        SUBJECT_NAMELabel.Location = New System.Drawing.Point(304, 591)
        SUBJECT_NAMELabel.Name = "SUBJECT_NAMELabel"
        SUBJECT_NAMELabel.Size = New System.Drawing.Size(91, 13)
        SUBJECT_NAMELabel.TabIndex = 11
        SUBJECT_NAMELabel.Text = "SUBJECT NAME:"
        '
        'DAYLabel
        '
        DAYLabel.AutoSize = True
        DAYLabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DAYLabel.ForeColor = System.Drawing.Color.White
        DAYLabel.Location = New System.Drawing.Point(739, 552)
        DAYLabel.Name = "DAYLabel"
        DAYLabel.Size = New System.Drawing.Size(31, 13)
        DAYLabel.TabIndex = 13
        DAYLabel.Text = "DAY:"
        '
        'TIME_SCHEDULELabel
        '
        TIME_SCHEDULELabel.AutoSize = True
        TIME_SCHEDULELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TIME_SCHEDULELabel.ForeColor = System.Drawing.Color.White
        TIME_SCHEDULELabel.Location = New System.Drawing.Point(739, 591)
        TIME_SCHEDULELabel.Name = "TIME_SCHEDULELabel"
        TIME_SCHEDULELabel.Size = New System.Drawing.Size(93, 13)
        TIME_SCHEDULELabel.TabIndex = 15
        TIME_SCHEDULELabel.Text = "TIME SCHEDULE:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(304, 514)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(52, 13)
        Label2.TabIndex = 31
        Label2.Text = "SEARCH:"
        '
        'NewCDPDataSet
        '
        Me.NewCDPDataSet.DataSetName = "newCDPDataSet"
        Me.NewCDPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CdpScheduleBindingSource
        '
        Me.CdpScheduleBindingSource.DataMember = "cdpSchedule"
        Me.CdpScheduleBindingSource.DataSource = Me.NewCDPDataSet
        '
        'CdpScheduleTableAdapter
        '
        Me.CdpScheduleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.cdpCheckerTableAdapter = Nothing
        Me.TableAdapterManager.cdpScheduleTableAdapter = Me.CdpScheduleTableAdapter
        Me.TableAdapterManager.UpdateOrder = SolriNia.newCDPDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CdpScheduleDataGridView
        '
        Me.CdpScheduleDataGridView.AllowUserToAddRows = False
        Me.CdpScheduleDataGridView.AutoGenerateColumns = False
        Me.CdpScheduleDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CdpScheduleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.CdpScheduleDataGridView.DataSource = Me.CdpScheduleBindingSource
        Me.CdpScheduleDataGridView.Enabled = False
        Me.CdpScheduleDataGridView.Location = New System.Drawing.Point(301, 127)
        Me.CdpScheduleDataGridView.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CdpScheduleDataGridView.Name = "CdpScheduleDataGridView"
        Me.CdpScheduleDataGridView.Size = New System.Drawing.Size(709, 357)
        Me.CdpScheduleDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SUBJECT_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SUBJECT CODE"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SUBJECT_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SUBJECT NAME"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 260
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DAY"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DAY"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TIME_SCHEDULE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "TIME SCHEDULE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 155
        '
        'SUBJECT_NAMETextBox
        '
        Me.SUBJECT_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpScheduleBindingSource, "SUBJECT_NAME", True))
        Me.SUBJECT_NAMETextBox.Enabled = False
        Me.SUBJECT_NAMETextBox.Location = New System.Drawing.Point(403, 588)
        Me.SUBJECT_NAMETextBox.Name = "SUBJECT_NAMETextBox"
        Me.SUBJECT_NAMETextBox.Size = New System.Drawing.Size(171, 21)
        Me.SUBJECT_NAMETextBox.TabIndex = 12
        '
        'TIME_SCHEDULETextBox
        '
        Me.TIME_SCHEDULETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpScheduleBindingSource, "TIME_SCHEDULE", True))
        Me.TIME_SCHEDULETextBox.Enabled = False
        Me.TIME_SCHEDULETextBox.Location = New System.Drawing.Point(838, 588)
        Me.TIME_SCHEDULETextBox.Name = "TIME_SCHEDULETextBox"
        Me.TIME_SCHEDULETextBox.Size = New System.Drawing.Size(171, 21)
        Me.TIME_SCHEDULETextBox.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Proxima Nova Rg", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(54, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(777, 106)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "SCHEDULE 2022"
        '
        'SUBJECT_CODETextBox
        '
        Me.SUBJECT_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpScheduleBindingSource, "SUBJECT_CODE", True))
        Me.SUBJECT_CODETextBox.Enabled = False
        Me.SUBJECT_CODETextBox.Location = New System.Drawing.Point(403, 549)
        Me.SUBJECT_CODETextBox.Name = "SUBJECT_CODETextBox"
        Me.SUBJECT_CODETextBox.Size = New System.Drawing.Size(100, 21)
        Me.SUBJECT_CODETextBox.TabIndex = 24
        '
        'DAYComboBox
        '
        Me.DAYComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpScheduleBindingSource, "DAY", True))
        Me.DAYComboBox.Enabled = False
        Me.DAYComboBox.FormattingEnabled = True
        Me.DAYComboBox.Items.AddRange(New Object() {"MONDAY", "TUESDAY", "WEDNESDAY", "THURSDAY", "FRIDAY", "SATURDAY", "SUNDAY"})
        Me.DAYComboBox.Location = New System.Drawing.Point(839, 549)
        Me.DAYComboBox.Name = "DAYComboBox"
        Me.DAYComboBox.Size = New System.Drawing.Size(171, 21)
        Me.DAYComboBox.TabIndex = 25
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.SolriNia.My.Resources.Resources.schedule1
        Me.PictureBox2.Location = New System.Drawing.Point(817, 12)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 103)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'btnNext
        '
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Image = Global.SolriNia.My.Resources.Resources._next
        Me.btnNext.Location = New System.Drawing.Point(502, 627)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(59, 57)
        Me.btnNext.TabIndex = 22
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrev
        '
        Me.btnPrev.FlatAppearance.BorderSize = 0
        Me.btnPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrev.Image = Global.SolriNia.My.Resources.Resources.previous
        Me.btnPrev.Location = New System.Drawing.Point(437, 627)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(59, 57)
        Me.btnPrev.TabIndex = 21
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Image = Global.SolriNia.My.Resources.Resources.floppy_disk
        Me.btnSave.Location = New System.Drawing.Point(372, 627)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(59, 57)
        Me.btnSave.TabIndex = 20
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Image = Global.SolriNia.My.Resources.Resources.add2
        Me.btnAdd.Location = New System.Drawing.Point(307, 627)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(59, 57)
        Me.btnAdd.TabIndex = 19
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.SolriNia.My.Resources.Resources.schedule1
        Me.PictureBox1.Location = New System.Drawing.Point(-224, 122)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(504, 606)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(900, 650)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "REFRESH:"
        '
        'btnRefresh
        '
        Me.btnRefresh.FlatAppearance.BorderSize = 0
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Image = Global.SolriNia.My.Resources.Resources.refresh1
        Me.btnRefresh.Location = New System.Drawing.Point(963, 641)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(46, 43)
        Me.btnRefresh.TabIndex = 27
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(736, 514)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "SEARCH SWITCH:"
        '
        'btnSearchOn
        '
        Me.btnSearchOn.FlatAppearance.BorderSize = 0
        Me.btnSearchOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchOn.Image = Global.SolriNia.My.Resources.Resources.switch_on
        Me.btnSearchOn.Location = New System.Drawing.Point(903, 506)
        Me.btnSearchOn.Name = "btnSearchOn"
        Me.btnSearchOn.Size = New System.Drawing.Size(59, 28)
        Me.btnSearchOn.TabIndex = 34
        Me.btnSearchOn.UseVisualStyleBackColor = True
        '
        'btnSearchOff
        '
        Me.btnSearchOff.FlatAppearance.BorderSize = 0
        Me.btnSearchOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchOff.Image = Global.SolriNia.My.Resources.Resources.switch_off
        Me.btnSearchOff.Location = New System.Drawing.Point(838, 506)
        Me.btnSearchOff.Name = "btnSearchOff"
        Me.btnSearchOff.Size = New System.Drawing.Size(59, 28)
        Me.btnSearchOff.TabIndex = 33
        Me.btnSearchOff.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Enabled = False
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Image = Global.SolriNia.My.Resources.Resources.search
        Me.btnSearch.Location = New System.Drawing.Point(509, 500)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(59, 40)
        Me.btnSearch.TabIndex = 30
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Enabled = False
        Me.txtSearch.Location = New System.Drawing.Point(403, 511)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 21)
        Me.txtSearch.TabIndex = 36
        '
        'btnRemove
        '
        Me.btnRemove.FlatAppearance.BorderSize = 0
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Image = Global.SolriNia.My.Resources.Resources.trash_bin
        Me.btnRemove.Location = New System.Drawing.Point(567, 627)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(59, 57)
        Me.btnRemove.TabIndex = 37
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'schedForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1021, 696)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSearchOn)
        Me.Controls.Add(Me.btnSearchOff)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.DAYComboBox)
        Me.Controls.Add(Me.SUBJECT_CODETextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(SUBJECT_CODELabel)
        Me.Controls.Add(SUBJECT_NAMELabel)
        Me.Controls.Add(Me.SUBJECT_NAMETextBox)
        Me.Controls.Add(DAYLabel)
        Me.Controls.Add(TIME_SCHEDULELabel)
        Me.Controls.Add(Me.TIME_SCHEDULETextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CdpScheduleDataGridView)
        Me.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "schedForm"
        Me.Text = "Form3"
        CType(Me.NewCDPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CdpScheduleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CdpScheduleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NewCDPDataSet As SolriNia.newCDPDataSet
    Friend WithEvents CdpScheduleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CdpScheduleTableAdapter As SolriNia.newCDPDataSetTableAdapters.cdpScheduleTableAdapter
    Friend WithEvents TableAdapterManager As SolriNia.newCDPDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CdpScheduleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SUBJECT_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TIME_SCHEDULETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUBJECT_CODETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DAYComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents Label4 As Label
    Friend WithEvents btnSearchOn As Button
    Friend WithEvents btnSearchOff As Button
    Friend WithEvents btnSearch As Button
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents btnRemove As Button
End Class
