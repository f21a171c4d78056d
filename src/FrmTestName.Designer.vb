<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTestName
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTestName))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TxtCut = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CmbSpecimen = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnReset = New System.Windows.Forms.Button
        Me.BtnSubmit = New System.Windows.Forms.Button
        Me.CmbUnit = New System.Windows.Forms.ComboBox
        Me.DgvTestReport = New System.Windows.Forms.DataGridView
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CmbTestName = New System.Windows.Forms.ComboBox
        Me.TxtNormal = New System.Windows.Forms.TextBox
        Me.TxtCost = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TlsSubmit = New System.Windows.Forms.ToolStripButton
        Me.TlsReset = New System.Windows.Forms.ToolStripButton
        Me.TlsDelete = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TsmCommon = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmSubmit = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmReset = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactCybezoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CbxSinglepage = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvTestReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CbxSinglepage)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.TxtCut)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CmbSpecimen)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BtnReset)
        Me.GroupBox1.Controls.Add(Me.BtnSubmit)
        Me.GroupBox1.Controls.Add(Me.CmbUnit)
        Me.GroupBox1.Controls.Add(Me.DgvTestReport)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.CmbTestName)
        Me.GroupBox1.Controls.Add(Me.TxtNormal)
        Me.GroupBox1.Controls.Add(Me.TxtCost)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 431)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tests Information"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(246, 81)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 20)
        Me.PictureBox2.TabIndex = 72
        Me.PictureBox2.TabStop = False
        '
        'TxtCut
        '
        Me.TxtCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCut.Location = New System.Drawing.Point(268, 78)
        Me.TxtCut.Name = "TxtCut"
        Me.TxtCut.Size = New System.Drawing.Size(114, 24)
        Me.TxtCut.TabIndex = 71
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(215, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 18)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Cut"
        '
        'CmbSpecimen
        '
        Me.CmbSpecimen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbSpecimen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbSpecimen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSpecimen.FormattingEnabled = True
        Me.CmbSpecimen.Location = New System.Drawing.Point(468, 48)
        Me.CmbSpecimen.Name = "CmbSpecimen"
        Me.CmbSpecimen.Size = New System.Drawing.Size(232, 26)
        Me.CmbSpecimen.TabIndex = 69
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(388, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 18)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Specimen"
        '
        'BtnReset
        '
        Me.BtnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReset.Location = New System.Drawing.Point(580, 81)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(120, 40)
        Me.BtnReset.TabIndex = 6
        Me.BtnReset.Text = "&Reset"
        Me.BtnReset.UseVisualStyleBackColor = True
        '
        'BtnSubmit
        '
        Me.BtnSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSubmit.Location = New System.Drawing.Point(438, 81)
        Me.BtnSubmit.Name = "BtnSubmit"
        Me.BtnSubmit.Size = New System.Drawing.Size(125, 40)
        Me.BtnSubmit.TabIndex = 5
        Me.BtnSubmit.Text = "&Submit"
        Me.BtnSubmit.UseVisualStyleBackColor = True
        '
        'CmbUnit
        '
        Me.CmbUnit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbUnit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbUnit.FormattingEnabled = True
        Me.CmbUnit.Items.AddRange(New Object() {"mg/24Hr", "IU/ml", "K.A. Unit", "U/L", "mg/dl", "Min", "mg/l", "IU/L", "u/g HB", "gm", "ng/ml", "/cumm", "mEq/L", "Sec.", "Mill./cumm", "%", "Units/ml", "ug/dl", "gm/dl", "uIU/ml"})
        Me.CmbUnit.Location = New System.Drawing.Point(292, 48)
        Me.CmbUnit.Name = "CmbUnit"
        Me.CmbUnit.Size = New System.Drawing.Size(90, 26)
        Me.CmbUnit.TabIndex = 3
        Me.CmbUnit.Text = "mg/dl"
        '
        'DgvTestReport
        '
        Me.DgvTestReport.BackgroundColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgvTestReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvTestReport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgvTestReport.Location = New System.Drawing.Point(3, 127)
        Me.DgvTestReport.Name = "DgvTestReport"
        Me.DgvTestReport.Size = New System.Drawing.Size(706, 301)
        Me.DgvTestReport.TabIndex = 66
        Me.DgvTestReport.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(65, 81)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 20)
        Me.PictureBox1.TabIndex = 65
        Me.PictureBox1.TabStop = False
        '
        'CmbTestName
        '
        Me.CmbTestName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbTestName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbTestName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTestName.FormattingEnabled = True
        Me.CmbTestName.Location = New System.Drawing.Point(95, 14)
        Me.CmbTestName.Name = "CmbTestName"
        Me.CmbTestName.Size = New System.Drawing.Size(605, 26)
        Me.CmbTestName.TabIndex = 1
        '
        'TxtNormal
        '
        Me.TxtNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNormal.Location = New System.Drawing.Point(65, 48)
        Me.TxtNormal.Name = "TxtNormal"
        Me.TxtNormal.Size = New System.Drawing.Size(215, 24)
        Me.TxtNormal.TabIndex = 2
        '
        'TxtCost
        '
        Me.TxtCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCost.Location = New System.Drawing.Point(87, 78)
        Me.TxtCost.Name = "TxtCost"
        Me.TxtCost.Size = New System.Drawing.Size(111, 24)
        Me.TxtCost.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 18)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Cost"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Range"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Test Name"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSubmit, Me.TlsReset, Me.TlsDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(712, 25)
        Me.ToolStrip1.TabIndex = 72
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
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmCommon, Me.TsmHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(712, 24)
        Me.MenuStrip1.TabIndex = 62
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TsmCommon
        '
        Me.TsmCommon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmSubmit, Me.TsmReset, Me.TsmDelete, Me.ExitToolStripMenuItem})
        Me.TsmCommon.Name = "TsmCommon"
        Me.TsmCommon.Size = New System.Drawing.Size(80, 20)
        Me.TsmCommon.Text = "&Common"
        Me.TsmCommon.ToolTipText = "common"
        '
        'TsmSubmit
        '
        Me.TsmSubmit.Name = "TsmSubmit"
        Me.TsmSubmit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.TsmSubmit.Size = New System.Drawing.Size(172, 22)
        Me.TsmSubmit.Text = "&Submit"
        Me.TsmSubmit.ToolTipText = "submit"
        '
        'TsmReset
        '
        Me.TsmReset.Name = "TsmReset"
        Me.TsmReset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TsmReset.Size = New System.Drawing.Size(172, 22)
        Me.TsmReset.Text = "&Reset"
        Me.TsmReset.ToolTipText = "reset"
        '
        'TsmDelete
        '
        Me.TsmDelete.Name = "TsmDelete"
        Me.TsmDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.TsmDelete.Size = New System.Drawing.Size(172, 22)
        Me.TsmDelete.Text = "&Delete"
        Me.TsmDelete.ToolTipText = "delete"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ExitToolStripMenuItem.ToolTipText = "exit"
        '
        'TsmHelp
        '
        Me.TsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ContactCybezoToolStripMenuItem})
        Me.TsmHelp.Name = "TsmHelp"
        Me.TsmHelp.Size = New System.Drawing.Size(53, 20)
        Me.TsmHelp.Text = "Help"
        Me.TsmHelp.ToolTipText = "help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem1.Text = "&About Topic"
        Me.ToolStripMenuItem1.ToolTipText = "about topic"
        '
        'ContactCybezoToolStripMenuItem
        '
        Me.ContactCybezoToolStripMenuItem.Name = "ContactCybezoToolStripMenuItem"
        Me.ContactCybezoToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ContactCybezoToolStripMenuItem.Text = "&Contact Cybezo"
        Me.ContactCybezoToolStripMenuItem.ToolTipText = "contact cybezo"
        '
        'CbxSinglepage
        '
        Me.CbxSinglepage.AutoSize = True
        Me.CbxSinglepage.Location = New System.Drawing.Point(12, 107)
        Me.CbxSinglepage.Name = "CbxSinglepage"
        Me.CbxSinglepage.Size = New System.Drawing.Size(163, 20)
        Me.CbxSinglepage.TabIndex = 73
        Me.CbxSinglepage.Text = "Report on Single Page"
        Me.CbxSinglepage.UseVisualStyleBackColor = True
        '
        'FrmTestName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OliveDrab
        Me.ClientSize = New System.Drawing.Size(712, 482)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTestName"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Name"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvTestReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TlsSubmit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TsmCommon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmSubmit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbTestName As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCost As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DgvTestReport As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents BtnSubmit As System.Windows.Forms.Button
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactCybezoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtNormal As System.Windows.Forms.TextBox
    Friend WithEvents CmbUnit As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbSpecimen As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtCut As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CbxSinglepage As System.Windows.Forms.CheckBox
End Class
