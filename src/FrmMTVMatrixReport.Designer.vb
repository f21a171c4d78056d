<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMTVMatrixReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMTVMatrixReport))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.DgvRefferalReport3 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DtTo = New System.Windows.Forms.DateTimePicker()
        Me.DtDtae = New System.Windows.Forms.DateTimePicker()
        Me.TxtCli = New System.Windows.Forms.TextBox()
        Me.Txtredc = New System.Windows.Forms.TextBox()
        Me.Txtpaid = New System.Windows.Forms.TextBox()
        Me.Txtunpaid = New System.Windows.Forms.TextBox()
        Me.TxtZero = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DgvRefferalReport3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(183, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(157, 35)
        Me.Button2.TabIndex = 149
        Me.Button2.Text = "Reset"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(346, 40)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 35)
        Me.Button1.TabIndex = 148
        Me.Button1.Text = "Export to Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(509, 40)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(157, 35)
        Me.BtnSave.TabIndex = 147
        Me.BtnSave.Text = "Show"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'DgvRefferalReport3
        '
        Me.DgvRefferalReport3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvRefferalReport3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.DataGridViewTextBoxColumn5, Me.Column8, Me.Column7, Me.Column1, Me.Column9, Me.Column2})
        Me.DgvRefferalReport3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DgvRefferalReport3.Location = New System.Drawing.Point(0, 125)
        Me.DgvRefferalReport3.Name = "DgvRefferalReport3"
        Me.DgvRefferalReport3.ReadOnly = True
        Me.DgvRefferalReport3.RowHeadersWidth = 20
        Me.DgvRefferalReport3.Size = New System.Drawing.Size(856, 437)
        Me.DgvRefferalReport3.TabIndex = 146
        '
        'Column3
        '
        Me.Column3.HeaderText = "Motivator"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Total Cut"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.HeaderText = "Reduction"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "Paid"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Unpaid"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.HeaderText = "SetZero"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Rcpt Total"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Total
        '
        Me.Total.AutoSize = True
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.ForeColor = System.Drawing.Color.White
        Me.Total.Location = New System.Drawing.Point(66, 97)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(61, 25)
        Me.Total.TabIndex = 142
        Me.Total.Text = "Total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(242, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 16)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "To"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(38, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 16)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "From Date"
        '
        'DtTo
        '
        Me.DtTo.CustomFormat = "dd/MMM/yyyy"
        Me.DtTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtTo.Location = New System.Drawing.Point(273, 14)
        Me.DtTo.Name = "DtTo"
        Me.DtTo.Size = New System.Drawing.Size(120, 22)
        Me.DtTo.TabIndex = 143
        Me.DtTo.TabStop = False
        '
        'DtDtae
        '
        Me.DtDtae.CustomFormat = "dd/MMM/yyyy"
        Me.DtDtae.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtDtae.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtDtae.Location = New System.Drawing.Point(115, 14)
        Me.DtDtae.Name = "DtDtae"
        Me.DtDtae.Size = New System.Drawing.Size(120, 22)
        Me.DtDtae.TabIndex = 144
        Me.DtDtae.TabStop = False
        '
        'TxtCli
        '
        Me.TxtCli.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxtCli.Location = New System.Drawing.Point(231, 96)
        Me.TxtCli.Name = "TxtCli"
        Me.TxtCli.ReadOnly = True
        Me.TxtCli.Size = New System.Drawing.Size(89, 23)
        Me.TxtCli.TabIndex = 150
        '
        'Txtredc
        '
        Me.Txtredc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtredc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txtredc.Location = New System.Drawing.Point(326, 96)
        Me.Txtredc.Name = "Txtredc"
        Me.Txtredc.ReadOnly = True
        Me.Txtredc.Size = New System.Drawing.Size(89, 23)
        Me.Txtredc.TabIndex = 150
        '
        'Txtpaid
        '
        Me.Txtpaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtpaid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txtpaid.Location = New System.Drawing.Point(430, 96)
        Me.Txtpaid.Name = "Txtpaid"
        Me.Txtpaid.ReadOnly = True
        Me.Txtpaid.Size = New System.Drawing.Size(83, 23)
        Me.Txtpaid.TabIndex = 150
        '
        'Txtunpaid
        '
        Me.Txtunpaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtunpaid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txtunpaid.Location = New System.Drawing.Point(529, 96)
        Me.Txtunpaid.Name = "Txtunpaid"
        Me.Txtunpaid.ReadOnly = True
        Me.Txtunpaid.Size = New System.Drawing.Size(89, 23)
        Me.Txtunpaid.TabIndex = 150
        '
        'TxtZero
        '
        Me.TxtZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtZero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxtZero.Location = New System.Drawing.Point(624, 96)
        Me.TxtZero.Name = "TxtZero"
        Me.TxtZero.ReadOnly = True
        Me.TxtZero.Size = New System.Drawing.Size(83, 23)
        Me.TxtZero.TabIndex = 150
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(12, 40)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(157, 35)
        Me.Button3.TabIndex = 151
        Me.Button3.Text = "Pay All"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'FrmMTVMatrixReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(856, 562)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TxtCli)
        Me.Controls.Add(Me.TxtZero)
        Me.Controls.Add(Me.Txtunpaid)
        Me.Controls.Add(Me.Txtpaid)
        Me.Controls.Add(Me.Txtredc)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.DgvRefferalReport3)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DtTo)
        Me.Controls.Add(Me.DtDtae)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMTVMatrixReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Motivator Matrix Report"
        CType(Me.DgvRefferalReport3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents DgvRefferalReport3 As System.Windows.Forms.DataGridView
    Friend WithEvents Total As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DtTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtDtae As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtCli As System.Windows.Forms.TextBox
    Friend WithEvents Txtredc As System.Windows.Forms.TextBox
    Friend WithEvents Txtpaid As System.Windows.Forms.TextBox
    Friend WithEvents Txtunpaid As System.Windows.Forms.TextBox
    Friend WithEvents TxtZero As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
