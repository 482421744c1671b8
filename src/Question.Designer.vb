<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Question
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
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.labTitle = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.labUser = New System.Windows.Forms.Label()
        Me.labPassword = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.chkSaveDetails = New System.Windows.Forms.CheckBox()
        Me.txtCmy = New System.Windows.Forms.TextBox()
        Me.labCmy = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtUser.Location = New System.Drawing.Point(128, 160)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(93, 26)
        Me.txtUser.TabIndex = 1
        Me.txtUser.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.LightGray
        Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(177, 192)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(143, 33)
        Me.btnCancel.TabIndex = 392
        Me.btnCancel.Text = "CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.LightGray
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDark
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Location = New System.Drawing.Point(30, 192)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(143, 33)
        Me.btnOK.TabIndex = 391
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'labTitle
        '
        Me.labTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labTitle.Location = New System.Drawing.Point(12, 48)
        Me.labTitle.Name = "labTitle"
        Me.labTitle.Size = New System.Drawing.Size(327, 84)
        Me.labTitle.TabIndex = 393
        Me.labTitle.Text = "Label1"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(227, 160)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(93, 26)
        Me.txtPassword.TabIndex = 2
        Me.txtPassword.Visible = False
        '
        'labUser
        '
        Me.labUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labUser.Location = New System.Drawing.Point(151, 142)
        Me.labUser.Name = "labUser"
        Me.labUser.Size = New System.Drawing.Size(56, 18)
        Me.labUser.TabIndex = 395
        Me.labUser.Text = "USER"
        Me.labUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.labUser.Visible = False
        '
        'labPassword
        '
        Me.labPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labPassword.Location = New System.Drawing.Point(228, 143)
        Me.labPassword.Name = "labPassword"
        Me.labPassword.Size = New System.Drawing.Size(93, 18)
        Me.labPassword.TabIndex = 396
        Me.labPassword.Text = "PASSWORD"
        Me.labPassword.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.tellerPro
        Me.PictureBox1.Location = New System.Drawing.Point(117, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(139, 33)
        Me.PictureBox1.TabIndex = 397
        Me.PictureBox1.TabStop = False
        '
        'txtOut
        '
        Me.txtOut.BackColor = System.Drawing.Color.White
        Me.txtOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtOut.ForeColor = System.Drawing.Color.Black
        Me.txtOut.Location = New System.Drawing.Point(30, 164)
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(289, 22)
        Me.txtOut.TabIndex = 399
        Me.txtOut.Text = "txtBox"
        Me.txtOut.Visible = False
        Me.txtOut.WordWrap = False
        '
        'chkSaveDetails
        '
        Me.chkSaveDetails.AutoSize = True
        Me.chkSaveDetails.Checked = My.MySettings.Default.saveCmyPassword
        Me.chkSaveDetails.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSaveDetails.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "saveCmyPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSaveDetails.Location = New System.Drawing.Point(218, 231)
        Me.chkSaveDetails.Name = "chkSaveDetails"
        Me.chkSaveDetails.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSaveDetails.Size = New System.Drawing.Size(102, 17)
        Me.chkSaveDetails.TabIndex = 400
        Me.chkSaveDetails.Text = "SAVE DETAILS"
        Me.chkSaveDetails.UseVisualStyleBackColor = True
        Me.chkSaveDetails.Visible = False
        '
        'txtCmy
        '
        Me.txtCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtCmy.Location = New System.Drawing.Point(30, 160)
        Me.txtCmy.Name = "txtCmy"
        Me.txtCmy.Size = New System.Drawing.Size(93, 26)
        Me.txtCmy.TabIndex = 0
        Me.txtCmy.Visible = False
        '
        'labCmy
        '
        Me.labCmy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labCmy.Location = New System.Drawing.Point(30, 142)
        Me.labCmy.Name = "labCmy"
        Me.labCmy.Size = New System.Drawing.Size(93, 18)
        Me.labCmy.TabIndex = 402
        Me.labCmy.Text = "COMMUNITY"
        Me.labCmy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.labCmy.Visible = False
        '
        'Question
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 252)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.txtCmy)
        Me.Controls.Add(Me.labCmy)
        Me.Controls.Add(Me.chkSaveDetails)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.labPassword)
        Me.Controls.Add(Me.labUser)
        Me.Controls.Add(Me.labTitle)
        Me.Name = "Question"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QUESTION"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents labTitle As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents labUser As System.Windows.Forms.Label
    Friend WithEvents labPassword As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents chkSaveDetails As System.Windows.Forms.CheckBox
    Friend WithEvents txtCmy As System.Windows.Forms.TextBox
    Friend WithEvents labCmy As System.Windows.Forms.Label
End Class
