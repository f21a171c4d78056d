<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMtvVoucherReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMtvVoucherReport))
        Me.TlsSubmit = New System.Windows.Forms.ToolStripButton
        Me.TlsReset = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TlsPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.DgvAcExpReport = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactCybezoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmReset = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmSubmit = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TsmCommon = New System.Windows.Forms.ToolStripMenuItem
        Me.TxtTotal = New System.Windows.Forms.TextBox
        Me.BtnSave = New System.Windows.Forms.Button
        Me.dttttt = New System.Windows.Forms.DateTimePicker
        Me.BtnReset = New System.Windows.Forms.Button
        Me.BtnClear = New System.Windows.Forms.Button
        Me.Total = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.DtTo = New System.Windows.Forms.DateTimePicker
        Me.DtDtae = New System.Windows.Forms.DateTimePicker
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DgvAcExpReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSubmit, Me.TlsReset, Me.TlsPrint, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 27)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(839, 25)
        Me.ToolStrip1.TabIndex = 75
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TlsPrint
        '
        Me.TlsPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsPrint.Image = CType(resources.GetObject("TlsPrint.Image"), System.Drawing.Image)
        Me.TlsPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsPrint.Name = "TlsPrint"
        Me.TlsPrint.Size = New System.Drawing.Size(23, 22)
        Me.TlsPrint.Text = "Print"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'DgvAcExpReport
        '
        Me.DgvAcExpReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvAcExpReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column7, Me.Column8})
        Me.DgvAcExpReport.Location = New System.Drawing.Point(2, 123)
        Me.DgvAcExpReport.Name = "DgvAcExpReport"
        Me.DgvAcExpReport.RowHeadersWidth = 20
        Me.DgvAcExpReport.Size = New System.Drawing.Size(832, 443)
        Me.DgvAcExpReport.TabIndex = 76
        '
        'Column1
        '
        Me.Column1.HeaderText = "Sl"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Date"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "Vr. No."
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 120
        '
        'Column4
        '
        Me.Column4.HeaderText = "Payee"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 150
        '
        'Column5
        '
        Me.Column5.HeaderText = "Head"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 150
        '
        'Column7
        '
        Me.Column7.HeaderText = "Amount"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Naration"
        Me.Column8.Name = "Column8"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'TsmHelp
        '
        Me.TsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ContactCybezoToolStripMenuItem})
        Me.TsmHelp.Name = "TsmHelp"
        Me.TsmHelp.Size = New System.Drawing.Size(51, 21)
        Me.TsmHelp.Text = "&Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem1.Text = "&About Topic"
        '
        'ContactCybezoToolStripMenuItem
        '
        Me.ContactCybezoToolStripMenuItem.Name = "ContactCybezoToolStripMenuItem"
        Me.ContactCybezoToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ContactCybezoToolStripMenuItem.Text = "&Contact Cybezo"
        '
        'TsmPrint
        '
        Me.TsmPrint.Name = "TsmPrint"
        Me.TsmPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.TsmPrint.Size = New System.Drawing.Size(178, 22)
        Me.TsmPrint.Text = "&Print"
        '
        'TsmReset
        '
        Me.TsmReset.Name = "TsmReset"
        Me.TsmReset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TsmReset.Size = New System.Drawing.Size(178, 22)
        Me.TsmReset.Text = "&Reset"
        '
        'TsmSubmit
        '
        Me.TsmSubmit.Name = "TsmSubmit"
        Me.TsmSubmit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.TsmSubmit.Size = New System.Drawing.Size(178, 22)
        Me.TsmSubmit.Text = "&Submit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmCommon, Me.TsmHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(839, 27)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TsmCommon
        '
        Me.TsmCommon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmSubmit, Me.TsmReset, Me.TsmPrint, Me.ExitToolStripMenuItem})
        Me.TsmCommon.Name = "TsmCommon"
        Me.TsmCommon.Size = New System.Drawing.Size(83, 21)
        Me.TsmCommon.Text = "&Common"
        '
        'TxtTotal
        '
        Me.TxtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxtTotal.Location = New System.Drawing.Point(675, 88)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(122, 23)
        Me.TxtTotal.TabIndex = 85
        '
        'BtnSave
        '
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(375, 82)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(172, 35)
        Me.BtnSave.TabIndex = 82
        Me.BtnSave.Text = "Show"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'dttttt
        '
        Me.dttttt.CustomFormat = "dd/MMM/yyyy"
        Me.dttttt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dttttt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dttttt.Location = New System.Drawing.Point(749, 437)
        Me.dttttt.Name = "dttttt"
        Me.dttttt.ShowUpDown = True
        Me.dttttt.Size = New System.Drawing.Size(10, 22)
        Me.dttttt.TabIndex = 86
        Me.dttttt.TabStop = False
        '
        'BtnReset
        '
        Me.BtnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReset.Location = New System.Drawing.Point(198, 82)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(171, 35)
        Me.BtnReset.TabIndex = 83
        Me.BtnReset.Text = "Export To Excel"
        Me.BtnReset.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Location = New System.Drawing.Point(11, 82)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(171, 35)
        Me.BtnClear.TabIndex = 84
        Me.BtnClear.Text = "Reset"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'Total
        '
        Me.Total.AutoSize = True
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Total.Location = New System.Drawing.Point(600, 91)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(44, 16)
        Me.Total.TabIndex = 79
        Me.Total.Text = "Total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(241, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 16)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "To"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 16)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "From Date"
        '
        'DtTo
        '
        Me.DtTo.CustomFormat = "dd/MMM/yyyy"
        Me.DtTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtTo.Location = New System.Drawing.Point(272, 54)
        Me.DtTo.Name = "DtTo"
        Me.DtTo.Size = New System.Drawing.Size(120, 22)
        Me.DtTo.TabIndex = 80
        Me.DtTo.TabStop = False
        '
        'DtDtae
        '
        Me.DtDtae.CustomFormat = "dd/MMM/yyyy"
        Me.DtDtae.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtDtae.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtDtae.Location = New System.Drawing.Point(114, 54)
        Me.DtDtae.Name = "DtDtae"
        Me.DtDtae.Size = New System.Drawing.Size(120, 22)
        Me.DtDtae.TabIndex = 81
        Me.DtDtae.TabStop = False
        '
        'FrmMtvVoucherReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(839, 571)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DgvAcExpReport)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TxtTotal)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.dttttt)
        Me.Controls.Add(Me.BtnReset)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DtTo)
        Me.Controls.Add(Me.DtDtae)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMtvVoucherReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivator Voucher Report"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DgvAcExpReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TlsSubmit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TlsPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DgvAcExpReport As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactCybezoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmSubmit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TsmCommon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtTotal As System.Windows.Forms.TextBox
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents dttttt As System.Windows.Forms.DateTimePicker
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents Total As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtDtae As System.Windows.Forms.DateTimePicker
End Class
