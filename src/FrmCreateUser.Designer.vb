<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCreateUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCreateUser))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtDesignaton = New System.Windows.Forms.TextBox
        Me.TxtName = New System.Windows.Forms.TextBox
        Me.TxtEmpID = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TxtRePassword = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtPassword = New System.Windows.Forms.TextBox
        Me.BtnSubmit = New System.Windows.Forms.Button
        Me.BtnReset = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TlsSubmit = New System.Windows.Forms.ToolStripButton
        Me.TlsReset = New System.Windows.Forms.ToolStripButton
        Me.TlsDelete = New System.Windows.Forms.ToolStripButton
        Me.TlsEdit = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TsmCommon = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmSubmit = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmReset = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmThisForm = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactCybezoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtDesignaton)
        Me.GroupBox1.Controls.Add(Me.TxtName)
        Me.GroupBox1.Controls.Add(Me.TxtEmpID)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(377, 116)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Information"
        '
        'TxtDesignaton
        '
        Me.TxtDesignaton.Location = New System.Drawing.Point(100, 52)
        Me.TxtDesignaton.Name = "TxtDesignaton"
        Me.TxtDesignaton.Size = New System.Drawing.Size(263, 24)
        Me.TxtDesignaton.TabIndex = 3
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(100, 82)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(263, 24)
        Me.TxtName.TabIndex = 4
        '
        'TxtEmpID
        '
        Me.TxtEmpID.Location = New System.Drawing.Point(100, 19)
        Me.TxtEmpID.Name = "TxtEmpID"
        Me.TxtEmpID.Size = New System.Drawing.Size(263, 24)
        Me.TxtEmpID.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Designation"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(41, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User ID."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtRePassword)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TxtPassword)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 175)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(377, 85)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Access Code"
        '
        'TxtRePassword
        '
        Me.TxtRePassword.Location = New System.Drawing.Point(153, 50)
        Me.TxtRePassword.Name = "TxtRePassword"
        Me.TxtRePassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtRePassword.Size = New System.Drawing.Size(210, 24)
        Me.TxtRePassword.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Enter Password"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 18)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Re Enter Password"
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(153, 20)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(210, 24)
        Me.TxtPassword.TabIndex = 6
        '
        'BtnSubmit
        '
        Me.BtnSubmit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSubmit.Location = New System.Drawing.Point(261, 274)
        Me.BtnSubmit.Name = "BtnSubmit"
        Me.BtnSubmit.Size = New System.Drawing.Size(107, 41)
        Me.BtnSubmit.TabIndex = 21
        Me.BtnSubmit.Text = "&Submit"
        Me.BtnSubmit.UseVisualStyleBackColor = False
        '
        'BtnReset
        '
        Me.BtnReset.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReset.Location = New System.Drawing.Point(148, 274)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(107, 41)
        Me.BtnReset.TabIndex = 22
        Me.BtnReset.Text = "&Reset"
        Me.BtnReset.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSubmit, Me.TlsReset, Me.TlsDelete, Me.TlsEdit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(393, 25)
        Me.ToolStrip1.TabIndex = 24
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TlsSubmit
        '
        Me.TlsSubmit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsSubmit.Image = CType(resources.GetObject("TlsSubmit.Image"), System.Drawing.Image)
        Me.TlsSubmit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsSubmit.Name = "TlsSubmit"
        Me.TlsSubmit.Size = New System.Drawing.Size(23, 22)
        Me.TlsSubmit.Text = "Submit"
        '
        'TlsReset
        '
        Me.TlsReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsReset.Image = CType(resources.GetObject("TlsReset.Image"), System.Drawing.Image)
        Me.TlsReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsReset.Name = "TlsReset"
        Me.TlsReset.Size = New System.Drawing.Size(23, 22)
        Me.TlsReset.Text = "Reset"
        '
        'TlsDelete
        '
        Me.TlsDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsDelete.Image = CType(resources.GetObject("TlsDelete.Image"), System.Drawing.Image)
        Me.TlsDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsDelete.Name = "TlsDelete"
        Me.TlsDelete.Size = New System.Drawing.Size(23, 22)
        Me.TlsDelete.Text = "Delete"
        '
        'TlsEdit
        '
        Me.TlsEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsEdit.Image = CType(resources.GetObject("TlsEdit.Image"), System.Drawing.Image)
        Me.TlsEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsEdit.Name = "TlsEdit"
        Me.TlsEdit.Size = New System.Drawing.Size(23, 22)
        Me.TlsEdit.Text = "Edit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmCommon, Me.TsmHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(393, 26)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TsmCommon
        '
        Me.TsmCommon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmSubmit, Me.TsmReset, Me.TsmDelete, Me.TsmExit})
        Me.TsmCommon.Name = "TsmCommon"
        Me.TsmCommon.Size = New System.Drawing.Size(83, 22)
        Me.TsmCommon.Text = "&Common"
        Me.TsmCommon.ToolTipText = "common"
        '
        'TsmSubmit
        '
        Me.TsmSubmit.Name = "TsmSubmit"
        Me.TsmSubmit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.TsmSubmit.Size = New System.Drawing.Size(186, 22)
        Me.TsmSubmit.Text = "&Submit"
        Me.TsmSubmit.ToolTipText = "submit"
        '
        'TsmReset
        '
        Me.TsmReset.Name = "TsmReset"
        Me.TsmReset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TsmReset.Size = New System.Drawing.Size(186, 22)
        Me.TsmReset.Text = "&Reset"
        Me.TsmReset.ToolTipText = "reset"
        '
        'TsmDelete
        '
        Me.TsmDelete.Name = "TsmDelete"
        Me.TsmDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.TsmDelete.Size = New System.Drawing.Size(186, 22)
        Me.TsmDelete.Text = "&Delete"
        Me.TsmDelete.ToolTipText = "delete"
        '
        'TsmExit
        '
        Me.TsmExit.Name = "TsmExit"
        Me.TsmExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.TsmExit.Size = New System.Drawing.Size(186, 22)
        Me.TsmExit.Text = "E&xit"
        Me.TsmExit.ToolTipText = "exit"
        '
        'TsmHelp
        '
        Me.TsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmThisForm, Me.ContactCybezoToolStripMenuItem})
        Me.TsmHelp.Name = "TsmHelp"
        Me.TsmHelp.Size = New System.Drawing.Size(54, 22)
        Me.TsmHelp.Text = "&Help"
        Me.TsmHelp.ToolTipText = "help"
        '
        'TsmThisForm
        '
        Me.TsmThisForm.Name = "TsmThisForm"
        Me.TsmThisForm.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.TsmThisForm.Size = New System.Drawing.Size(222, 22)
        Me.TsmThisForm.Text = "&About Topic"
        Me.TsmThisForm.ToolTipText = "about topic"
        '
        'ContactCybezoToolStripMenuItem
        '
        Me.ContactCybezoToolStripMenuItem.Name = "ContactCybezoToolStripMenuItem"
        Me.ContactCybezoToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ContactCybezoToolStripMenuItem.Text = "&Contact Cybezo"
        Me.ContactCybezoToolStripMenuItem.ToolTipText = "contact cybezo"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.CheckBox1.Location = New System.Drawing.Point(7, 283)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(135, 24)
        Me.CheckBox1.TabIndex = 25
        Me.CheckBox1.Text = "Admin Rights"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FrmCreateUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OliveDrab
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(393, 327)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BtnReset)
        Me.Controls.Add(Me.BtnSubmit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCreateUser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create User"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtDesignaton As System.Windows.Forms.TextBox
    Friend WithEvents TxtEmpID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnSubmit As System.Windows.Forms.Button
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents TxtRePassword As System.Windows.Forms.TextBox
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TlsSubmit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TsmCommon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmSubmit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmThisForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactCybezoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
