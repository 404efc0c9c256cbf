<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.panelSide = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnMeet = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSched = New System.Windows.Forms.Button()
        Me.btnSC = New System.Windows.Forms.Button()
        Me.panelChange = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.panelSide.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.panelChange.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelSide
        '
        Me.panelSide.BackColor = System.Drawing.Color.DimGray
        Me.panelSide.Controls.Add(Me.PictureBox2)
        Me.panelSide.Controls.Add(Me.btnMeet)
        Me.panelSide.Controls.Add(Me.Panel3)
        Me.panelSide.Controls.Add(Me.btnSched)
        Me.panelSide.Controls.Add(Me.btnSC)
        Me.panelSide.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelSide.Location = New System.Drawing.Point(0, 0)
        Me.panelSide.Name = "panelSide"
        Me.panelSide.Size = New System.Drawing.Size(245, 696)
        Me.panelSide.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.SolriNia.My.Resources.Resources.cdplogo1
        Me.PictureBox2.Location = New System.Drawing.Point(25, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(199, 175)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'btnMeet
        '
        Me.btnMeet.FlatAppearance.BorderSize = 0
        Me.btnMeet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMeet.Font = New System.Drawing.Font("Roboto", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeet.ForeColor = System.Drawing.Color.White
        Me.btnMeet.Image = Global.SolriNia.My.Resources.Resources.meet
        Me.btnMeet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMeet.Location = New System.Drawing.Point(0, 353)
        Me.btnMeet.Name = "btnMeet"
        Me.btnMeet.Size = New System.Drawing.Size(298, 61)
        Me.btnMeet.TabIndex = 3
        Me.btnMeet.Text = "GOOGLE MEET LINKS"
        Me.btnMeet.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 596)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(245, 100)
        Me.Panel3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(34, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "By: Alex Rivera"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(63, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Copyrights © 2022 "
        '
        'btnSched
        '
        Me.btnSched.FlatAppearance.BorderSize = 0
        Me.btnSched.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSched.Font = New System.Drawing.Font("Roboto", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSched.ForeColor = System.Drawing.Color.White
        Me.btnSched.Image = Global.SolriNia.My.Resources.Resources.schedule
        Me.btnSched.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSched.Location = New System.Drawing.Point(-1, 291)
        Me.btnSched.Name = "btnSched"
        Me.btnSched.Size = New System.Drawing.Size(290, 61)
        Me.btnSched.TabIndex = 1
        Me.btnSched.Text = "SCHEDULE"
        Me.btnSched.UseVisualStyleBackColor = True
        '
        'btnSC
        '
        Me.btnSC.FlatAppearance.BorderSize = 0
        Me.btnSC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSC.Font = New System.Drawing.Font("Roboto", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSC.ForeColor = System.Drawing.Color.White
        Me.btnSC.Image = Global.SolriNia.My.Resources.Resources.cdplogo
        Me.btnSC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSC.Location = New System.Drawing.Point(-1, 229)
        Me.btnSC.Name = "btnSC"
        Me.btnSC.Size = New System.Drawing.Size(299, 61)
        Me.btnSC.TabIndex = 0
        Me.btnSC.Text = "SUBMISSION CHECKER"
        Me.btnSC.UseVisualStyleBackColor = True
        '
        'panelChange
        '
        Me.panelChange.Controls.Add(Me.PictureBox3)
        Me.panelChange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelChange.Location = New System.Drawing.Point(245, 0)
        Me.panelChange.Name = "panelChange"
        Me.panelChange.Size = New System.Drawing.Size(1021, 696)
        Me.panelChange.TabIndex = 2
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox3.Image = Global.SolriNia.My.Resources.Resources.cdplogo1
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1021, 696)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1266, 696)
        Me.Controls.Add(Me.panelChange)
        Me.Controls.Add(Me.panelSide)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VALNEVIK Submission Checker v1.0"
        Me.panelSide.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.panelChange.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panelSide As Panel
    Friend WithEvents panelChange As Panel
    Friend WithEvents btnSC As Button
    Friend WithEvents btnSched As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents btnMeet As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
End Class
