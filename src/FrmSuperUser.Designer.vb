<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSuperUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSuperUser))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Txtnouse = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtRNewPassword = New System.Windows.Forms.TextBox
        Me.txtNewPassword = New System.Windows.Forms.TextBox
        Me.txtuserid = New System.Windows.Forms.TextBox
        Me.LblReNewPwd = New System.Windows.Forms.Label
        Me.LblNewPwd = New System.Windows.Forms.Label
        Me.LblUID = New System.Windows.Forms.Label
        Me.BtnSv = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Number of max Uses"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Txtnouse)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 57)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Create Demo"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(251, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txtnouse
        '
        Me.Txtnouse.Location = New System.Drawing.Point(145, 23)
        Me.Txtnouse.Name = "Txtnouse"
        Me.Txtnouse.Size = New System.Drawing.Size(100, 20)
        Me.Txtnouse.TabIndex = 1
        Me.Txtnouse.Text = "100000000"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(354, 21)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(205, 45)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Clean Data"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtRNewPassword)
        Me.GroupBox2.Controls.Add(Me.txtNewPassword)
        Me.GroupBox2.Controls.Add(Me.txtuserid)
        Me.GroupBox2.Controls.Add(Me.LblReNewPwd)
        Me.GroupBox2.Controls.Add(Me.LblNewPwd)
        Me.GroupBox2.Controls.Add(Me.LblUID)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 88)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(373, 110)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'txtRNewPassword
        '
        Me.txtRNewPassword.Location = New System.Drawing.Point(140, 78)
        Me.txtRNewPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRNewPassword.Name = "txtRNewPassword"
        Me.txtRNewPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtRNewPassword.Size = New System.Drawing.Size(223, 20)
        Me.txtRNewPassword.TabIndex = 4
        '
        'txtNewPassword
        '
        Me.txtNewPassword.Location = New System.Drawing.Point(140, 49)
        Me.txtNewPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNewPassword.Name = "txtNewPassword"
        Me.txtNewPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtNewPassword.Size = New System.Drawing.Size(223, 20)
        Me.txtNewPassword.TabIndex = 3
        '
        'txtuserid
        '
        Me.txtuserid.Location = New System.Drawing.Point(140, 17)
        Me.txtuserid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtuserid.Name = "txtuserid"
        Me.txtuserid.Size = New System.Drawing.Size(223, 20)
        Me.txtuserid.TabIndex = 1
        Me.txtuserid.Text = "labadmin"
        '
        'LblReNewPwd
        '
        Me.LblReNewPwd.AutoSize = True
        Me.LblReNewPwd.Location = New System.Drawing.Point(8, 81)
        Me.LblReNewPwd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblReNewPwd.Name = "LblReNewPwd"
        Me.LblReNewPwd.Size = New System.Drawing.Size(95, 13)
        Me.LblReNewPwd.TabIndex = 0
        Me.LblReNewPwd.Text = "Re-New Password"
        '
        'LblNewPwd
        '
        Me.LblNewPwd.AutoSize = True
        Me.LblNewPwd.Location = New System.Drawing.Point(8, 52)
        Me.LblNewPwd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblNewPwd.Name = "LblNewPwd"
        Me.LblNewPwd.Size = New System.Drawing.Size(78, 13)
        Me.LblNewPwd.TabIndex = 0
        Me.LblNewPwd.Text = "New Password"
        '
        'LblUID
        '
        Me.LblUID.AutoSize = True
        Me.LblUID.Location = New System.Drawing.Point(8, 20)
        Me.LblUID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblUID.Name = "LblUID"
        Me.LblUID.Size = New System.Drawing.Size(43, 13)
        Me.LblUID.TabIndex = 0
        Me.LblUID.Text = "User ID"
        '
        'BtnSv
        '
        Me.BtnSv.BackColor = System.Drawing.Color.White
        Me.BtnSv.Location = New System.Drawing.Point(394, 94)
        Me.BtnSv.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSv.Name = "BtnSv"
        Me.BtnSv.Size = New System.Drawing.Size(105, 41)
        Me.BtnSv.TabIndex = 7
        Me.BtnSv.Text = "Save"
        Me.BtnSv.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(394, 166)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 41)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Dint"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(394, 142)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(105, 20)
        Me.DateTimePicker1.TabIndex = 9
        '
        'FrmSuperUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(585, 220)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BtnSv)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSuperUser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SuperUser"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Txtnouse As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtuserid As System.Windows.Forms.TextBox
    Friend WithEvents LblReNewPwd As System.Windows.Forms.Label
    Friend WithEvents LblNewPwd As System.Windows.Forms.Label
    Friend WithEvents LblUID As System.Windows.Forms.Label
    Friend WithEvents BtnSv As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
End Class
