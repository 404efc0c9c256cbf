<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gmeetForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSchool = New System.Windows.Forms.Button()
        Me.btnPortfolio = New System.Windows.Forms.Button()
        Me.btnIT101 = New System.Windows.Forms.Button()
        Me.btnPE4 = New System.Windows.Forms.Button()
        Me.btnGE102 = New System.Windows.Forms.Button()
        Me.btnGE101 = New System.Windows.Forms.Button()
        Me.btnNSTP = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Proxima Nova Rg", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(974, 106)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "GOOGLE MEET LINKS"
        '
        'btnSchool
        '
        Me.btnSchool.BackColor = System.Drawing.Color.SlateBlue
        Me.btnSchool.FlatAppearance.BorderSize = 0
        Me.btnSchool.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSchool.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchool.ForeColor = System.Drawing.Color.White
        Me.btnSchool.Image = My.Resources.Resources.sjblogo12
        Me.btnSchool.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSchool.Location = New System.Drawing.Point(834, 531)
        Me.btnSchool.Name = "btnSchool"
        Me.btnSchool.Size = New System.Drawing.Size(175, 145)
        Me.btnSchool.TabIndex = 25
        Me.btnSchool.Text = "NORTH HILL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ACADEMY"
        Me.btnSchool.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSchool.UseVisualStyleBackColor = False
        '
        'btnPortfolio
        '
        Me.btnPortfolio.BackColor = System.Drawing.Color.OrangeRed
        Me.btnPortfolio.FlatAppearance.BorderSize = 0
        Me.btnPortfolio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPortfolio.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPortfolio.ForeColor = System.Drawing.Color.White
        Me.btnPortfolio.Image = My.Resources.Resources.cdplogo
        Me.btnPortfolio.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPortfolio.Location = New System.Drawing.Point(651, 531)
        Me.btnPortfolio.Name = "btnPortfolio"
        Me.btnPortfolio.Size = New System.Drawing.Size(175, 145)
        Me.btnPortfolio.TabIndex = 24
        Me.btnPortfolio.Text = "CDP PORTFOLIO"
        Me.btnPortfolio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPortfolio.UseVisualStyleBackColor = False
        '
        'btnIT101
        '
        Me.btnIT101.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnIT101.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIT101.FlatAppearance.BorderSize = 0
        Me.btnIT101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIT101.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIT101.ForeColor = System.Drawing.Color.White
        Me.btnIT101.Image = My.Resources.Resources.settings
        Me.btnIT101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnIT101.Location = New System.Drawing.Point(275, 348)
        Me.btnIT101.Name = "btnIT101"
        Me.btnIT101.Size = New System.Drawing.Size(358, 145)
        Me.btnIT101.TabIndex = 23
        Me.btnIT101.Text = "IT101" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INTRODUCTION TO COMPUTING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnIT101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIT101.UseVisualStyleBackColor = False
        '
        'btnPE4
        '
        Me.btnPE4.BackColor = System.Drawing.Color.DarkRed
        Me.btnPE4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPE4.FlatAppearance.BorderSize = 0
        Me.btnPE4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPE4.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPE4.ForeColor = System.Drawing.Color.White
        Me.btnPE4.Image = My.Resources.Resources.sports
        Me.btnPE4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPE4.Location = New System.Drawing.Point(651, 348)
        Me.btnPE4.Name = "btnPE4"
        Me.btnPE4.Size = New System.Drawing.Size(358, 145)
        Me.btnPE4.TabIndex = 22
        Me.btnPE4.Text = "PE4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEAM SPORTS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnPE4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPE4.UseVisualStyleBackColor = False
        '
        'btnGE102
        '
        Me.btnGE102.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGE102.FlatAppearance.BorderSize = 0
        Me.btnGE102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGE102.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGE102.ForeColor = System.Drawing.Color.White
        Me.btnGE102.Image = My.Resources.Resources.history
        Me.btnGE102.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGE102.Location = New System.Drawing.Point(275, 531)
        Me.btnGE102.Name = "btnGE102"
        Me.btnGE102.Size = New System.Drawing.Size(358, 145)
        Me.btnGE102.TabIndex = 21
        Me.btnGE102.Text = "GE102" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "READING IN PHILIPPINE HISTORY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnGE102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGE102.UseVisualStyleBackColor = False
        '
        'btnGE101
        '
        Me.btnGE101.BackColor = System.Drawing.Color.Goldenrod
        Me.btnGE101.FlatAppearance.BorderSize = 0
        Me.btnGE101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGE101.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGE101.ForeColor = System.Drawing.Color.White
        Me.btnGE101.Image = My.Resources.Resources.self_esteem
        Me.btnGE101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGE101.Location = New System.Drawing.Point(651, 169)
        Me.btnGE101.Name = "btnGE101"
        Me.btnGE101.Size = New System.Drawing.Size(358, 145)
        Me.btnGE101.TabIndex = 20
        Me.btnGE101.Text = "GE101" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UNDERSTANDING THE SELF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnGE101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGE101.UseVisualStyleBackColor = False
        '
        'btnNSTP
        '
        Me.btnNSTP.BackColor = System.Drawing.Color.Green
        Me.btnNSTP.FlatAppearance.BorderSize = 0
        Me.btnNSTP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNSTP.Font = New System.Drawing.Font("Roboto Bk", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNSTP.ForeColor = System.Drawing.Color.White
        Me.btnNSTP.Image = My.Resources.Resources.philippines
        Me.btnNSTP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNSTP.Location = New System.Drawing.Point(275, 169)
        Me.btnNSTP.Name = "btnNSTP"
        Me.btnNSTP.Size = New System.Drawing.Size(358, 145)
        Me.btnNSTP.TabIndex = 19
        Me.btnNSTP.Text = "NSTP1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NATIONAL SERVICE TRAINING PROGRAM 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnNSTP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNSTP.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.meet1
        Me.PictureBox1.Location = New System.Drawing.Point(-222, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(467, 507)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'gmeetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1021, 696)
        Me.Controls.Add(Me.btnSchool)
        Me.Controls.Add(Me.btnPortfolio)
        Me.Controls.Add(Me.btnIT101)
        Me.Controls.Add(Me.btnPE4)
        Me.Controls.Add(Me.btnGE102)
        Me.Controls.Add(Me.btnGE101)
        Me.Controls.Add(Me.btnNSTP)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "gmeetForm"
        Me.Text = "gmeetForm"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnNSTP As Button
    Friend WithEvents btnGE101 As Button
    Friend WithEvents btnGE102 As Button
    Friend WithEvents btnPE4 As Button
    Friend WithEvents btnIT101 As Button
    Friend WithEvents btnPortfolio As Button
    Friend WithEvents btnSchool As Button
End Class
