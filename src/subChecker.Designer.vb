<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class subChecker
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
        Dim ACTIVITY_CODELabel As System.Windows.Forms.Label
        Dim SUBJECT_CODELabel As System.Windows.Forms.Label
        Dim SUBJECT_NAMELabel As System.Windows.Forms.Label
        Dim ACTIVITY_NAMELabel As System.Windows.Forms.Label
        Dim DEADLINELabel As System.Windows.Forms.Label
        Dim SUBMITTED_ONLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.NewCDPDataSet = New SolriNia.newCDPDataSet()
        Me.CdpCheckerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CdpCheckerTableAdapter = New SolriNia.newCDPDataSetTableAdapters.cdpCheckerTableAdapter()
        Me.TableAdapterManager = New SolriNia.newCDPDataSetTableAdapters.TableAdapterManager()
        Me.ACTIVITY_CODETextBox = New System.Windows.Forms.TextBox()
        Me.SUBJECT_CODEComboBox = New System.Windows.Forms.ComboBox()
        Me.ACTIVITY_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.searchBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SUBJECT_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnSearchOn = New System.Windows.Forms.Button()
        Me.btnSearchOff = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnOn = New System.Windows.Forms.Button()
        Me.btnOff = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.DEADLINEMonthCalendar = New System.Windows.Forms.MonthCalendar()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CdpCheckerDataGridView = New System.Windows.Forms.DataGridView()
        Me.SUBMITTED_ONMonthCalendar = New System.Windows.Forms.MonthCalendar()
        Me.btnUpdateOff = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        ACTIVITY_CODELabel = New System.Windows.Forms.Label()
        SUBJECT_CODELabel = New System.Windows.Forms.Label()
        SUBJECT_NAMELabel = New System.Windows.Forms.Label()
        ACTIVITY_NAMELabel = New System.Windows.Forms.Label()
        DEADLINELabel = New System.Windows.Forms.Label()
        SUBMITTED_ONLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.NewCDPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CdpCheckerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CdpCheckerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ACTIVITY_CODELabel
        '
        ACTIVITY_CODELabel.AutoSize = True
        ACTIVITY_CODELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACTIVITY_CODELabel.ForeColor = System.Drawing.Color.White
        ACTIVITY_CODELabel.Location = New System.Drawing.Point(15, 493)
        ACTIVITY_CODELabel.Name = "ACTIVITY_CODELabel"
        ACTIVITY_CODELabel.Size = New System.Drawing.Size(87, 13)
        ACTIVITY_CODELabel.TabIndex = 3
        ACTIVITY_CODELabel.Text = "ACTIVITY CODE:"
        '
        'SUBJECT_CODELabel
        '
        SUBJECT_CODELabel.AutoSize = True
        SUBJECT_CODELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBJECT_CODELabel.ForeColor = System.Drawing.Color.White
        SUBJECT_CODELabel.Location = New System.Drawing.Point(15, 528)
        SUBJECT_CODELabel.Name = "SUBJECT_CODELabel"
        SUBJECT_CODELabel.Size = New System.Drawing.Size(88, 13)
        SUBJECT_CODELabel.TabIndex = 5
        SUBJECT_CODELabel.Text = "SUBJECT CODE:"
        '
        'SUBJECT_NAMELabel
        '
        SUBJECT_NAMELabel.AutoSize = True
        SUBJECT_NAMELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBJECT_NAMELabel.ForeColor = System.Drawing.Color.White
        SUBJECT_NAMELabel.Location = New System.Drawing.Point(15, 564)
        SUBJECT_NAMELabel.Name = "SUBJECT_NAMELabel"
        SUBJECT_NAMELabel.Size = New System.Drawing.Size(91, 13)
        SUBJECT_NAMELabel.TabIndex = 7
        SUBJECT_NAMELabel.Text = "SUBJECT NAME:"
        '
        'ACTIVITY_NAMELabel
        '
        ACTIVITY_NAMELabel.AutoSize = True
        ACTIVITY_NAMELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ACTIVITY_NAMELabel.ForeColor = System.Drawing.Color.White
        ACTIVITY_NAMELabel.Location = New System.Drawing.Point(15, 600)
        ACTIVITY_NAMELabel.Name = "ACTIVITY_NAMELabel"
        ACTIVITY_NAMELabel.Size = New System.Drawing.Size(90, 13)
        ACTIVITY_NAMELabel.TabIndex = 9
        ACTIVITY_NAMELabel.Text = "ACTIVITY NAME:"
        '
        'DEADLINELabel
        '
        DEADLINELabel.AutoSize = True
        DEADLINELabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DEADLINELabel.ForeColor = System.Drawing.Color.White
        DEADLINELabel.Location = New System.Drawing.Point(626, 457)
        DEADLINELabel.Name = "DEADLINELabel"
        DEADLINELabel.Size = New System.Drawing.Size(60, 13)
        DEADLINELabel.TabIndex = 11
        DEADLINELabel.Text = "DEADLINE:"
        '
        'SUBMITTED_ONLabel
        '
        SUBMITTED_ONLabel.AutoSize = True
        SUBMITTED_ONLabel.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SUBMITTED_ONLabel.ForeColor = System.Drawing.Color.White
        SUBMITTED_ONLabel.Location = New System.Drawing.Point(856, 457)
        SUBMITTED_ONLabel.Name = "SUBMITTED_ONLabel"
        SUBMITTED_ONLabel.Size = New System.Drawing.Size(89, 13)
        SUBMITTED_ONLabel.TabIndex = 13
        SUBMITTED_ONLabel.Text = "SUBMITTED ON:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(15, 27)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(52, 13)
        Label1.TabIndex = 19
        Label1.Text = "SEARCH:"
        '
        'NewCDPDataSet
        '
        Me.NewCDPDataSet.DataSetName = "newCDPDataSet"
        Me.NewCDPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CdpCheckerBindingSource
        '
        Me.CdpCheckerBindingSource.DataMember = "cdpChecker"
        Me.CdpCheckerBindingSource.DataSource = Me.NewCDPDataSet
        '
        'CdpCheckerTableAdapter
        '
        Me.CdpCheckerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.cdpCheckerTableAdapter = Me.CdpCheckerTableAdapter
        Me.TableAdapterManager.cdpScheduleTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SolriNia.newCDPDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ACTIVITY_CODETextBox
        '
        Me.ACTIVITY_CODETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpCheckerBindingSource, "ACTIVITY_CODE", True))
        Me.ACTIVITY_CODETextBox.Enabled = False
        Me.ACTIVITY_CODETextBox.Location = New System.Drawing.Point(108, 490)
        Me.ACTIVITY_CODETextBox.Name = "ACTIVITY_CODETextBox"
        Me.ACTIVITY_CODETextBox.Size = New System.Drawing.Size(200, 21)
        Me.ACTIVITY_CODETextBox.TabIndex = 4
        '
        'SUBJECT_CODEComboBox
        '
        Me.SUBJECT_CODEComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpCheckerBindingSource, "SUBJECT_CODE", True))
        Me.SUBJECT_CODEComboBox.Enabled = False
        Me.SUBJECT_CODEComboBox.FormattingEnabled = True
        Me.SUBJECT_CODEComboBox.Items.AddRange(New Object() {"NSTP1", "PE4", "GE101", "GE102", "IT101"})
        Me.SUBJECT_CODEComboBox.Location = New System.Drawing.Point(108, 525)
        Me.SUBJECT_CODEComboBox.Name = "SUBJECT_CODEComboBox"
        Me.SUBJECT_CODEComboBox.Size = New System.Drawing.Size(84, 21)
        Me.SUBJECT_CODEComboBox.TabIndex = 6
        '
        'ACTIVITY_NAMETextBox
        '
        Me.ACTIVITY_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpCheckerBindingSource, "ACTIVITY_NAME", True))
        Me.ACTIVITY_NAMETextBox.Enabled = False
        Me.ACTIVITY_NAMETextBox.Location = New System.Drawing.Point(108, 597)
        Me.ACTIVITY_NAMETextBox.Name = "ACTIVITY_NAMETextBox"
        Me.ACTIVITY_NAMETextBox.Size = New System.Drawing.Size(200, 21)
        Me.ACTIVITY_NAMETextBox.TabIndex = 10
        '
        'searchBox
        '
        Me.searchBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.searchBox.Enabled = False
        Me.searchBox.FormattingEnabled = True
        Me.searchBox.Items.AddRange(New Object() {"NSTP1", "PE4", "GE101", "GE102", "IT101"})
        Me.searchBox.Location = New System.Drawing.Point(70, 22)
        Me.searchBox.Name = "searchBox"
        Me.searchBox.Size = New System.Drawing.Size(87, 21)
        Me.searchBox.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(15, 459)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "DATAVIEW SWITCH: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(900, 653)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "REFRESH:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(225, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "SEARCH SWITCH:"
        '
        'SUBJECT_NAMETextBox
        '
        Me.SUBJECT_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CdpCheckerBindingSource, "SUBJECT_NAME", True))
        Me.SUBJECT_NAMETextBox.Enabled = False
        Me.SUBJECT_NAMETextBox.Location = New System.Drawing.Point(108, 561)
        Me.SUBJECT_NAMETextBox.Name = "SUBJECT_NAMETextBox"
        Me.SUBJECT_NAMETextBox.Size = New System.Drawing.Size(200, 21)
        Me.SUBJECT_NAMETextBox.TabIndex = 31
        '
        'btnUpdate
        '
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Image = My.Resources.Resources.update
        Me.btnUpdate.Location = New System.Drawing.Point(364, 473)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(59, 57)
        Me.btnUpdate.TabIndex = 30
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnSearchOn
        '
        Me.btnSearchOn.FlatAppearance.BorderSize = 0
        Me.btnSearchOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchOn.Image = My.Resources.Resources.switch_on
        Me.btnSearchOn.Location = New System.Drawing.Point(406, 19)
        Me.btnSearchOn.Name = "btnSearchOn"
        Me.btnSearchOn.Size = New System.Drawing.Size(59, 28)
        Me.btnSearchOn.TabIndex = 28
        Me.btnSearchOn.UseVisualStyleBackColor = True
        '
        'btnSearchOff
        '
        Me.btnSearchOff.FlatAppearance.BorderSize = 0
        Me.btnSearchOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchOff.Image = My.Resources.Resources.switch_off
        Me.btnSearchOff.Location = New System.Drawing.Point(341, 19)
        Me.btnSearchOff.Name = "btnSearchOff"
        Me.btnSearchOff.Size = New System.Drawing.Size(59, 28)
        Me.btnSearchOff.TabIndex = 27
        Me.btnSearchOff.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.FlatAppearance.BorderSize = 0
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Image = My.Resources.Resources.refresh1
        Me.btnRefresh.Location = New System.Drawing.Point(963, 644)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(46, 43)
        Me.btnRefresh.TabIndex = 25
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnOn
        '
        Me.btnOn.FlatAppearance.BorderSize = 0
        Me.btnOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOn.Image = My.Resources.Resources.switch_on
        Me.btnOn.Location = New System.Drawing.Point(196, 451)
        Me.btnOn.Name = "btnOn"
        Me.btnOn.Size = New System.Drawing.Size(59, 28)
        Me.btnOn.TabIndex = 23
        Me.btnOn.UseVisualStyleBackColor = True
        '
        'btnOff
        '
        Me.btnOff.FlatAppearance.BorderSize = 0
        Me.btnOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOff.Image = My.Resources.Resources.switch_off
        Me.btnOff.Location = New System.Drawing.Point(131, 451)
        Me.btnOff.Name = "btnOff"
        Me.btnOff.Size = New System.Drawing.Size(59, 28)
        Me.btnOff.TabIndex = 22
        Me.btnOff.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Image = My.Resources.Resources._next
        Me.btnNext.Location = New System.Drawing.Point(206, 626)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(59, 57)
        Me.btnNext.TabIndex = 18
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrev
        '
        Me.btnPrev.Enabled = False
        Me.btnPrev.FlatAppearance.BorderSize = 0
        Me.btnPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrev.Image = My.Resources.Resources.previous
        Me.btnPrev.Location = New System.Drawing.Point(141, 626)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(59, 57)
        Me.btnPrev.TabIndex = 17
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Enabled = False
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Image = My.Resources.Resources.search
        Me.btnSearch.Location = New System.Drawing.Point(163, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(59, 57)
        Me.btnSearch.TabIndex = 16
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.FlatAppearance.BorderSize = 0
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Image = My.Resources.Resources.trash_bin
        Me.btnRemove.Location = New System.Drawing.Point(271, 627)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(59, 57)
        Me.btnRemove.TabIndex = 15
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Image = My.Resources.Resources.floppy_disk
        Me.btnSave.Location = New System.Drawing.Point(76, 626)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(59, 57)
        Me.btnSave.TabIndex = 3
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Image = My.Resources.Resources.add2
        Me.btnAdd.Location = New System.Drawing.Point(11, 626)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(59, 57)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'DEADLINEMonthCalendar
        '
        ' Mono's Binding drops the formattingEnabled argument, so the property sets it here and below.
        Me.DEADLINEMonthCalendar.DataBindings.Add(New System.Windows.Forms.Binding("SelectionStart", Me.CdpCheckerBindingSource, "DEADLINE", True) With {.FormattingEnabled = True})
        Me.DEADLINEMonthCalendar.Enabled = False
        Me.DEADLINEMonthCalendar.Location = New System.Drawing.Point(550, 476)
        Me.DEADLINEMonthCalendar.Name = "DEADLINEMonthCalendar"
        Me.DEADLINEMonthCalendar.TabIndex = 32
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SUBMITTED_ON"
        Me.DataGridViewTextBoxColumn6.HeaderText = "SUBMITTED_ON"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 190
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DEADLINE"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DEADLINE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 155
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ACTIVITY_NAME"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ACTIVITY_NAME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SUBJECT_NAME"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SUBJECT_NAME"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SUBJECT_CODE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SUBJECT_CODE"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ACTIVITY_CODE"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ACTIVITY_CODE"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'CdpCheckerDataGridView
        '
        Me.CdpCheckerDataGridView.AllowUserToAddRows = False
        Me.CdpCheckerDataGridView.AutoGenerateColumns = False
        Me.CdpCheckerDataGridView.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.CdpCheckerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CdpCheckerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.CdpCheckerDataGridView.DataSource = Me.CdpCheckerBindingSource
        Me.CdpCheckerDataGridView.Enabled = False
        Me.CdpCheckerDataGridView.Location = New System.Drawing.Point(11, 66)
        Me.CdpCheckerDataGridView.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CdpCheckerDataGridView.Name = "CdpCheckerDataGridView"
        Me.CdpCheckerDataGridView.Size = New System.Drawing.Size(999, 376)
        Me.CdpCheckerDataGridView.TabIndex = 1
        '
        'SUBMITTED_ONMonthCalendar
        '
        Me.SUBMITTED_ONMonthCalendar.DataBindings.Add(New System.Windows.Forms.Binding("SelectionStart", Me.CdpCheckerBindingSource, "SUBMITTED_ON", True) With {.FormattingEnabled = True})
        Me.SUBMITTED_ONMonthCalendar.Enabled = False
        Me.SUBMITTED_ONMonthCalendar.Location = New System.Drawing.Point(783, 476)
        Me.SUBMITTED_ONMonthCalendar.Name = "SUBMITTED_ONMonthCalendar"
        Me.SUBMITTED_ONMonthCalendar.TabIndex = 33
        '
        'btnUpdateOff
        '
        Me.btnUpdateOff.FlatAppearance.BorderSize = 0
        Me.btnUpdateOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateOff.Image = My.Resources.Resources.update
        Me.btnUpdateOff.Location = New System.Drawing.Point(429, 473)
        Me.btnUpdateOff.Name = "btnUpdateOff"
        Me.btnUpdateOff.Size = New System.Drawing.Size(59, 57)
        Me.btnUpdateOff.TabIndex = 34
        Me.btnUpdateOff.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(385, 457)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "ON"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Roboto Bk", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(448, 457)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "OFF"
        '
        'subChecker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1021, 696)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnUpdateOff)
        Me.Controls.Add(Me.SUBMITTED_ONMonthCalendar)
        Me.Controls.Add(Me.DEADLINEMonthCalendar)
        Me.Controls.Add(Me.SUBJECT_NAMETextBox)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSearchOn)
        Me.Controls.Add(Me.btnSearchOff)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnOn)
        Me.Controls.Add(Me.btnOff)
        Me.Controls.Add(Me.searchBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(ACTIVITY_CODELabel)
        Me.Controls.Add(Me.ACTIVITY_CODETextBox)
        Me.Controls.Add(SUBJECT_CODELabel)
        Me.Controls.Add(Me.SUBJECT_CODEComboBox)
        Me.Controls.Add(SUBJECT_NAMELabel)
        Me.Controls.Add(ACTIVITY_NAMELabel)
        Me.Controls.Add(Me.ACTIVITY_NAMETextBox)
        Me.Controls.Add(DEADLINELabel)
        Me.Controls.Add(SUBMITTED_ONLabel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.CdpCheckerDataGridView)
        Me.Font = New System.Drawing.Font("Roboto", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "subChecker"
        Me.Text = "Form2"
        CType(Me.NewCDPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CdpCheckerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CdpCheckerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NewCDPDataSet As SolriNia.newCDPDataSet
    Friend WithEvents CdpCheckerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CdpCheckerTableAdapter As SolriNia.newCDPDataSetTableAdapters.cdpCheckerTableAdapter
    Friend WithEvents TableAdapterManager As SolriNia.newCDPDataSetTableAdapters.TableAdapterManager
    Friend WithEvents btnAdd As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents ACTIVITY_CODETextBox As TextBox
    Friend WithEvents SUBJECT_CODEComboBox As ComboBox
    Friend WithEvents ACTIVITY_NAMETextBox As TextBox
    Friend WithEvents btnRemove As Button
    Friend WithEvents btnSearch As Button
    Friend WithEvents btnPrev As Button
    Friend WithEvents btnNext As Button
    Friend WithEvents searchBox As ComboBox
    Friend WithEvents btnOff As Button
    Friend WithEvents btnOn As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents btnRefresh As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnSearchOn As Button
    Friend WithEvents btnSearchOff As Button
    Friend WithEvents btnUpdate As Button
    Friend WithEvents SUBJECT_NAMETextBox As TextBox
    Friend WithEvents DEADLINEMonthCalendar As MonthCalendar
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CdpCheckerDataGridView As DataGridView
    Friend WithEvents SUBMITTED_ONMonthCalendar As MonthCalendar
    Friend WithEvents btnUpdateOff As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
