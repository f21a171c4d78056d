<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMTVMotivatorPayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMTVMotivatorPayment))
        Me.prnPreview = New System.Windows.Forms.PrintPreviewDialog()
        Me.prnDocument = New System.Drawing.Printing.PrintDocument()
        Me.prnDialog = New System.Windows.Forms.PrintDialog()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtNaration = New System.Windows.Forms.ComboBox()
        Me.TxtAmount = New System.Windows.Forms.TextBox()
        Me.CmbMrMotivation = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.DgvAmtDetls = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCRN = New System.Windows.Forms.TextBox()
        Me.DtDtae = New System.Windows.Forms.DateTimePicker()
        Me.TxtFiYear = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnReset = New System.Windows.Forms.Button()
        Me.CmbRefferedBy = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbPayTo = New System.Windows.Forms.ComboBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.TxtMrTotal = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtDiscountTotal = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtMotivTotal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtTDSTotal = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtAmtPayable = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TlsSubmit = New System.Windows.Forms.ToolStripButton()
        Me.TlsReset = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TsmCommon = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmSubmit = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactCybezoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtreduction = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtDate = New System.Windows.Forms.TextBox()
        Me.BtnCancle = New System.Windows.Forms.Button()
        CType(Me.DgvAmtDetls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prnPreview
        '
        Me.prnPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.prnPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.prnPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.prnPreview.Enabled = True
        Me.prnPreview.Icon = CType(resources.GetObject("prnPreview.Icon"), System.Drawing.Icon)
        Me.prnPreview.Name = "PrintPreviewDialog1"
        Me.prnPreview.Visible = False
        '
        'prnDocument
        '
        '
        'prnDialog
        '
        Me.prnDialog.UseEXDialog = True
        '
        'BtnPrint
        '
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Location = New System.Drawing.Point(465, 448)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(84, 47)
        Me.BtnPrint.TabIndex = 13
        Me.BtnPrint.Text = "Print"
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(465, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 17)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "Add MR For Motivation"
        '
        'TxtNaration
        '
        Me.TxtNaration.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TxtNaration.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TxtNaration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TxtNaration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNaration.FormattingEnabled = True
        Me.TxtNaration.Location = New System.Drawing.Point(480, 226)
        Me.TxtNaration.Name = "TxtNaration"
        Me.TxtNaration.Size = New System.Drawing.Size(392, 24)
        Me.TxtNaration.TabIndex = 2
        '
        'TxtAmount
        '
        Me.TxtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmount.Location = New System.Drawing.Point(625, 282)
        Me.TxtAmount.Name = "TxtAmount"
        Me.TxtAmount.ReadOnly = True
        Me.TxtAmount.Size = New System.Drawing.Size(121, 23)
        Me.TxtAmount.TabIndex = 5
        '
        'CmbMrMotivation
        '
        Me.CmbMrMotivation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMrMotivation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMrMotivation.FormattingEnabled = True
        Me.CmbMrMotivation.Location = New System.Drawing.Point(468, 282)
        Me.CmbMrMotivation.Name = "CmbMrMotivation"
        Me.CmbMrMotivation.Size = New System.Drawing.Size(134, 24)
        Me.CmbMrMotivation.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(477, 206)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 17)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Naration"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(622, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "Amount"
        '
        'BtnSave
        '
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(786, 448)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(83, 47)
        Me.BtnSave.TabIndex = 16
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'DgvAmtDetls
        '
        Me.DgvAmtDetls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvAmtDetls.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column3, Me.amt, Me.Column5, Me.Column6})
        Me.DgvAmtDetls.Location = New System.Drawing.Point(6, 22)
        Me.DgvAmtDetls.Name = "DgvAmtDetls"
        Me.DgvAmtDetls.Size = New System.Drawing.Size(450, 473)
        Me.DgvAmtDetls.TabIndex = 0
        Me.DgvAmtDetls.TabStop = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "MR No"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "MR Amount"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 95
        '
        'Column4
        '
        Me.Column4.HeaderText = "Discount"
        Me.Column4.Name = "Column4"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Motivation"
        Me.Column3.Name = "Column3"
        '
        'amt
        '
        Me.amt.HeaderText = "Amount Total"
        Me.amt.Name = "amt"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Reduction"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "MrYear"
        Me.Column6.Name = "Column6"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(548, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "CRN."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DgvAmtDetls)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(459, 504)
        Me.GroupBox2.TabIndex = 83
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Particulars"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(685, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 16)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "Date"
        '
        'TxtCRN
        '
        Me.TxtCRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCRN.Location = New System.Drawing.Point(595, 85)
        Me.TxtCRN.Name = "TxtCRN"
        Me.TxtCRN.Size = New System.Drawing.Size(100, 23)
        Me.TxtCRN.TabIndex = 80
        Me.TxtCRN.TabStop = False
        '
        'DtDtae
        '
        Me.DtDtae.CustomFormat = "dd/MMM/yyyy"
        Me.DtDtae.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtDtae.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtDtae.Location = New System.Drawing.Point(728, 57)
        Me.DtDtae.Name = "DtDtae"
        Me.DtDtae.Size = New System.Drawing.Size(143, 22)
        Me.DtDtae.TabIndex = 82
        Me.DtDtae.TabStop = False
        '
        'TxtFiYear
        '
        Me.TxtFiYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFiYear.Location = New System.Drawing.Point(772, 85)
        Me.TxtFiYear.Name = "TxtFiYear"
        Me.TxtFiYear.Size = New System.Drawing.Size(100, 23)
        Me.TxtFiYear.TabIndex = 79
        Me.TxtFiYear.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(711, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 17)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(477, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 17)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Referred By "
        '
        'BtnReset
        '
        Me.BtnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReset.Location = New System.Drawing.Point(551, 448)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(83, 47)
        Me.BtnReset.TabIndex = 14
        Me.BtnReset.Text = "Reset"
        Me.BtnReset.UseVisualStyleBackColor = True
        '
        'CmbRefferedBy
        '
        Me.CmbRefferedBy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbRefferedBy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbRefferedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRefferedBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRefferedBy.FormattingEnabled = True
        Me.CmbRefferedBy.Location = New System.Drawing.Point(480, 179)
        Me.CmbRefferedBy.Name = "CmbRefferedBy"
        Me.CmbRefferedBy.Size = New System.Drawing.Size(391, 24)
        Me.CmbRefferedBy.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(477, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 17)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Pay To"
        '
        'CmbPayTo
        '
        Me.CmbPayTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbPayTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbPayTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbPayTo.FormattingEnabled = True
        Me.CmbPayTo.Location = New System.Drawing.Point(480, 135)
        Me.CmbPayTo.Name = "CmbPayTo"
        Me.CmbPayTo.Size = New System.Drawing.Size(391, 24)
        Me.CmbPayTo.TabIndex = 0
        '
        'BtnAdd
        '
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Location = New System.Drawing.Point(772, 311)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(100, 34)
        Me.BtnAdd.TabIndex = 6
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'TxtMrTotal
        '
        Me.TxtMrTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMrTotal.Location = New System.Drawing.Point(468, 373)
        Me.TxtMrTotal.Name = "TxtMrTotal"
        Me.TxtMrTotal.ReadOnly = True
        Me.TxtMrTotal.Size = New System.Drawing.Size(114, 23)
        Me.TxtMrTotal.TabIndex = 8
        Me.TxtMrTotal.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(465, 353)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 17)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "MR Amount Total"
        '
        'TxtDiscountTotal
        '
        Me.TxtDiscountTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiscountTotal.Location = New System.Drawing.Point(596, 373)
        Me.TxtDiscountTotal.Name = "TxtDiscountTotal"
        Me.TxtDiscountTotal.ReadOnly = True
        Me.TxtDiscountTotal.Size = New System.Drawing.Size(121, 23)
        Me.TxtDiscountTotal.TabIndex = 9
        Me.TxtDiscountTotal.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(593, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 17)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "Discount Total"
        '
        'TxtMotivTotal
        '
        Me.TxtMotivTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMotivTotal.Location = New System.Drawing.Point(751, 373)
        Me.TxtMotivTotal.Name = "TxtMotivTotal"
        Me.TxtMotivTotal.ReadOnly = True
        Me.TxtMotivTotal.Size = New System.Drawing.Size(121, 23)
        Me.TxtMotivTotal.TabIndex = 10
        Me.TxtMotivTotal.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(748, 353)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 17)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = "Motivation Total"
        '
        'TxtTDSTotal
        '
        Me.TxtTDSTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTDSTotal.Location = New System.Drawing.Point(595, 417)
        Me.TxtTDSTotal.Name = "TxtTDSTotal"
        Me.TxtTDSTotal.Size = New System.Drawing.Size(121, 23)
        Me.TxtTDSTotal.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(604, 397)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 17)
        Me.Label14.TabIndex = 100
        Me.Label14.Text = "TDS Amount"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(748, 397)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 17)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "Amount Payable"
        '
        'TxtAmtPayable
        '
        Me.TxtAmtPayable.Enabled = False
        Me.TxtAmtPayable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmtPayable.Location = New System.Drawing.Point(751, 417)
        Me.TxtAmtPayable.Name = "TxtAmtPayable"
        Me.TxtAmtPayable.Size = New System.Drawing.Size(106, 23)
        Me.TxtAmtPayable.TabIndex = 12
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSubmit, Me.TlsReset})
        Me.ToolStrip1.Location = New System.Drawing.Point(459, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(420, 25)
        Me.ToolStrip1.TabIndex = 85
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TlsSubmit
        '
        Me.TlsSubmit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TlsSubmit.Image = CType(resources.GetObject("TlsSubmit.Image"), System.Drawing.Image)
        Me.TlsSubmit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsSubmit.Name = "TlsSubmit"
        Me.TlsSubmit.Size = New System.Drawing.Size(23, 22)
        Me.TlsSubmit.Text = "Submit"
        '
        'TlsReset
        '
        Me.TlsReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TlsReset.Image = CType(resources.GetObject("TlsReset.Image"), System.Drawing.Image)
        Me.TlsReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsReset.Name = "TlsReset"
        Me.TlsReset.Size = New System.Drawing.Size(23, 22)
        Me.TlsReset.Text = "Reset"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmCommon, Me.TsmHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(459, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(420, 26)
        Me.MenuStrip1.TabIndex = 84
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TsmCommon
        '
        Me.TsmCommon.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmSubmit, Me.TsmReset, Me.ExitToolStripMenuItem})
        Me.TsmCommon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsmCommon.Name = "TsmCommon"
        Me.TsmCommon.Size = New System.Drawing.Size(83, 22)
        Me.TsmCommon.Text = "&Common"
        '
        'TsmSubmit
        '
        Me.TsmSubmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsmSubmit.Name = "TsmSubmit"
        Me.TsmSubmit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.TsmSubmit.Size = New System.Drawing.Size(172, 22)
        Me.TsmSubmit.Text = "&Submit"
        '
        'TsmReset
        '
        Me.TsmReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsmReset.Name = "TsmReset"
        Me.TsmReset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.TsmReset.Size = New System.Drawing.Size(172, 22)
        Me.TsmReset.Text = "&Reset"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'TsmHelp
        '
        Me.TsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ContactCybezoToolStripMenuItem})
        Me.TsmHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsmHelp.Name = "TsmHelp"
        Me.TsmHelp.Size = New System.Drawing.Size(50, 22)
        Me.TsmHelp.Text = "&Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem1.Text = "&About Topic"
        '
        'ContactCybezoToolStripMenuItem
        '
        Me.ContactCybezoToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactCybezoToolStripMenuItem.Name = "ContactCybezoToolStripMenuItem"
        Me.ContactCybezoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ContactCybezoToolStripMenuItem.Text = "&Contact Cybezo"
        '
        'txtreduction
        '
        Me.txtreduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreduction.Location = New System.Drawing.Point(751, 282)
        Me.txtreduction.Name = "txtreduction"
        Me.txtreduction.Size = New System.Drawing.Size(121, 23)
        Me.txtreduction.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(748, 262)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 17)
        Me.Label17.TabIndex = 105
        Me.Label17.Text = "Reduction"
        '
        'TxtDate
        '
        Me.TxtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(728, 57)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(124, 23)
        Me.TxtDate.TabIndex = 747
        '
        'BtnCancle
        '
        Me.BtnCancle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancle.Location = New System.Drawing.Point(697, 448)
        Me.BtnCancle.Name = "BtnCancle"
        Me.BtnCancle.Size = New System.Drawing.Size(83, 47)
        Me.BtnCancle.TabIndex = 748
        Me.BtnCancle.Text = "Cancle"
        Me.BtnCancle.UseVisualStyleBackColor = True
        '
        'FrmMTVMotivatorPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(879, 504)
        Me.Controls.Add(Me.BtnCancle)
        Me.Controls.Add(Me.TxtDate)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CmbMrMotivation)
        Me.Controls.Add(Me.txtreduction)
        Me.Controls.Add(Me.TxtAmount)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtTDSTotal)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtAmtPayable)
        Me.Controls.Add(Me.TxtMotivTotal)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtDiscountTotal)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtMrTotal)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CmbPayTo)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.TxtNaration)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtCRN)
        Me.Controls.Add(Me.DtDtae)
        Me.Controls.Add(Me.TxtFiYear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnReset)
        Me.Controls.Add(Me.CmbRefferedBy)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMTVMotivatorPayment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Voucher For Motivator Payment"
        CType(Me.DgvAmtDetls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prnPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents prnDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents prnDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtNaration As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TlsSubmit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactCybezoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtAmount As System.Windows.Forms.TextBox
    Friend WithEvents TsmReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmSubmit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmbMrMotivation As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TsmCommon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents DgvAmtDetls As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtCRN As System.Windows.Forms.TextBox
    Friend WithEvents DtDtae As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtFiYear As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents CmbRefferedBy As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbPayTo As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents TxtMrTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtDiscountTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtMotivTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtTDSTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtAmtPayable As System.Windows.Forms.TextBox
    Friend WithEvents txtreduction As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtDate As System.Windows.Forms.TextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnCancle As System.Windows.Forms.Button
End Class
