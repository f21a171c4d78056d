<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPathTestCount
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPathTestCount))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmbTest = New System.Windows.Forms.ComboBox
        Me.DtPDateTo = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.DtpDateFrom = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.DgVPathTest = New System.Windows.Forms.DataGridView
        Me.SL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CbxConsolidated = New System.Windows.Forms.CheckBox
        Me.dton = New System.Windows.Forms.DateTimePicker
        Me.DgvDateWise = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TsmCommon = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmSubmit = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmReset = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactCybezoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TlsSubmit = New System.Windows.Forms.ToolStripButton
        Me.TlsReset = New System.Windows.Forms.ToolStripButton
        Me.TlsPrint = New System.Windows.Forms.ToolStripButton
        CType(Me.DgVPathTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvDateWise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(676, 89)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 40)
        Me.Button1.TabIndex = 106
        Me.Button1.Text = "Generate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 18)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "Test"
        '
        'CmbTest
        '
        Me.CmbTest.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbTest.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTest.FormattingEnabled = True
        Me.CmbTest.Location = New System.Drawing.Point(55, 58)
        Me.CmbTest.Name = "CmbTest"
        Me.CmbTest.Size = New System.Drawing.Size(302, 26)
        Me.CmbTest.TabIndex = 104
        '
        'DtPDateTo
        '
        Me.DtPDateTo.CustomFormat = "dd/MMM/yyyy"
        Me.DtPDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtPDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtPDateTo.Location = New System.Drawing.Point(676, 58)
        Me.DtPDateTo.Name = "DtPDateTo"
        Me.DtPDateTo.Size = New System.Drawing.Size(134, 24)
        Me.DtPDateTo.TabIndex = 101
        Me.DtPDateTo.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(644, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 18)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "To"
        '
        'DtpDateFrom
        '
        Me.DtpDateFrom.CustomFormat = "dd/MMM/yyyy"
        Me.DtpDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDateFrom.Location = New System.Drawing.Point(500, 58)
        Me.DtpDateFrom.Name = "DtpDateFrom"
        Me.DtpDateFrom.Size = New System.Drawing.Size(138, 24)
        Me.DtpDateFrom.TabIndex = 98
        Me.DtpDateFrom.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(415, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 18)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "Date From"
        '
        'DgVPathTest
        '
        Me.DgVPathTest.BackgroundColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgVPathTest.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgVPathTest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgVPathTest.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SL, Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgVPathTest.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgVPathTest.Location = New System.Drawing.Point(3, 161)
        Me.DgVPathTest.Name = "DgVPathTest"
        Me.DgVPathTest.Size = New System.Drawing.Size(821, 374)
        Me.DgVPathTest.TabIndex = 97
        '
        'SL
        '
        Me.SL.HeaderText = "S/L"
        Me.SL.Name = "SL"
        Me.SL.Width = 70
        '
        'Column1
        '
        Me.Column1.HeaderText = "Date"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "Test Id"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Test Name"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 280
        '
        'Column4
        '
        Me.Column4.HeaderText = "Cost"
        Me.Column4.Name = "Column4"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(563, 89)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 40)
        Me.Button2.TabIndex = 107
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(115, 98)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(134, 24)
        Me.TextBox1.TabIndex = 108
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 18)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Total Amount"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(357, 98)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(134, 24)
        Me.TextBox2.TabIndex = 108
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(266, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 18)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "Total Count"
        '
        'CbxConsolidated
        '
        Me.CbxConsolidated.AutoSize = True
        Me.CbxConsolidated.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxConsolidated.ForeColor = System.Drawing.Color.Red
        Me.CbxConsolidated.Location = New System.Drawing.Point(16, 133)
        Me.CbxConsolidated.Name = "CbxConsolidated"
        Me.CbxConsolidated.Size = New System.Drawing.Size(121, 21)
        Me.CbxConsolidated.TabIndex = 110
        Me.CbxConsolidated.Text = "Consolidated"
        Me.CbxConsolidated.UseVisualStyleBackColor = True
        '
        'dton
        '
        Me.dton.CustomFormat = "dd/MMM/yyyy"
        Me.dton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dton.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dton.Location = New System.Drawing.Point(821, 133)
        Me.dton.Name = "dton"
        Me.dton.Size = New System.Drawing.Size(10, 24)
        Me.dton.TabIndex = 111
        Me.dton.TabStop = False
        '
        'DgvDateWise
        '
        Me.DgvDateWise.BackgroundColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvDateWise.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DgvDateWise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvDateWise.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column5})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvDateWise.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgvDateWise.Location = New System.Drawing.Point(3, 161)
        Me.DgvDateWise.Name = "DgvDateWise"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvDateWise.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DgvDateWise.Size = New System.Drawing.Size(687, 384)
        Me.DgvDateWise.TabIndex = 112
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "S/L"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Test"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 350
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Amount"
        Me.Column5.Name = "Column5"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmCommon, Me.TsmHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(831, 25)
        Me.MenuStrip1.TabIndex = 102
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TsmCommon
        '
        Me.TsmCommon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmSubmit, Me.TsmPrint, Me.UpdateToolStripMenuItem, Me.TsmReset, Me.ExitToolStripMenuItem, Me.ExportToExcelToolStripMenuItem})
        Me.TsmCommon.Name = "TsmCommon"
        Me.TsmCommon.Size = New System.Drawing.Size(83, 21)
        Me.TsmCommon.Text = "&Common"
        Me.TsmCommon.ToolTipText = "common"
        '
        'TsmSubmit
        '
        Me.TsmSubmit.Name = "TsmSubmit"
        Me.TsmSubmit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.TsmSubmit.Size = New System.Drawing.Size(251, 22)
        Me.TsmSubmit.Text = "&Generate"
        Me.TsmSubmit.ToolTipText = "generate"
        '
        'TsmPrint
        '
        Me.TsmPrint.Name = "TsmPrint"
        Me.TsmPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.TsmPrint.Size = New System.Drawing.Size(251, 22)
        Me.TsmPrint.Text = "&Print"
        Me.TsmPrint.ToolTipText = "print"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.UpdateToolStripMenuItem.Text = "&Update"
        Me.UpdateToolStripMenuItem.ToolTipText = "update"
        '
        'TsmReset
        '
        Me.TsmReset.Name = "TsmReset"
        Me.TsmReset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TsmReset.Size = New System.Drawing.Size(251, 22)
        Me.TsmReset.Text = "&Reset"
        Me.TsmReset.ToolTipText = "reset"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ExitToolStripMenuItem.ToolTipText = "exit"
        '
        'ExportToExcelToolStripMenuItem
        '
        Me.ExportToExcelToolStripMenuItem.Name = "ExportToExcelToolStripMenuItem"
        Me.ExportToExcelToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExportToExcelToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ExportToExcelToolStripMenuItem.Text = "&Export To Excel"
        Me.ExportToExcelToolStripMenuItem.ToolTipText = "export to excel"
        '
        'TsmHelp
        '
        Me.TsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ContactCybezoToolStripMenuItem})
        Me.TsmHelp.Name = "TsmHelp"
        Me.TsmHelp.Size = New System.Drawing.Size(51, 21)
        Me.TsmHelp.Text = "&Help"
        Me.TsmHelp.ToolTipText = "help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem1.Text = "&About Topic"
        Me.ToolStripMenuItem1.ToolTipText = "about topic"
        '
        'ContactCybezoToolStripMenuItem
        '
        Me.ContactCybezoToolStripMenuItem.Name = "ContactCybezoToolStripMenuItem"
        Me.ContactCybezoToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ContactCybezoToolStripMenuItem.Text = "&Contact Cybezo"
        Me.ContactCybezoToolStripMenuItem.ToolTipText = "contact cybezo"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSubmit, Me.TlsReset, Me.TlsPrint})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(831, 25)
        Me.ToolStrip1.TabIndex = 113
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
        'TlsPrint
        '
        Me.TlsPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsPrint.Image = CType(resources.GetObject("TlsPrint.Image"), System.Drawing.Image)
        Me.TlsPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsPrint.Name = "TlsPrint"
        Me.TlsPrint.Size = New System.Drawing.Size(23, 22)
        Me.TlsPrint.Text = "Print"
        '
        'FrmPathTestCount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OliveDrab
        Me.ClientSize = New System.Drawing.Size(831, 547)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DgvDateWise)
        Me.Controls.Add(Me.dton)
        Me.Controls.Add(Me.CbxConsolidated)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbTest)
        Me.Controls.Add(Me.DtPDateTo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DtpDateFrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DgVPathTest)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPathTestCount"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Path Test Count"
        CType(Me.DgVPathTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvDateWise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TsmCommon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmSubmit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactCybezoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbTest As System.Windows.Forms.ComboBox
    Friend WithEvents DtPDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DtpDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DgVPathTest As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CbxConsolidated As System.Windows.Forms.CheckBox
    Friend WithEvents dton As System.Windows.Forms.DateTimePicker
    Friend WithEvents DgvDateWise As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TlsSubmit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsPrint As System.Windows.Forms.ToolStripButton
End Class
