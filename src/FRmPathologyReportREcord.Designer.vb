<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRmPathologyReportREcord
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRmPathologyReportREcord))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DtpTo = New System.Windows.Forms.DateTimePicker()
        Me.BtnShow = New System.Windows.Forms.Button()
        Me.BtnExport = New System.Windows.Forms.Button()
        Me.BtnReset = New System.Windows.Forms.Button()
        Me.DgvReport = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtTotal = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(23, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.AutoSize = True
        Me.Label1.Text = "From"
        '
        'DtpFrom
        '
        Me.DtpFrom.Location = New System.Drawing.Point(80, 17)
        Me.DtpFrom.Name = "DtpFrom"
        Me.DtpFrom.Size = New System.Drawing.Size(150, 23)
        Me.DtpFrom.TabIndex = 1
        Me.DtpFrom.CustomFormat = "dd/MMM/yyyy"
        Me.DtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(250, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.AutoSize = True
        Me.Label2.Text = "To"
        '
        'DtpTo
        '
        Me.DtpTo.Location = New System.Drawing.Point(290, 17)
        Me.DtpTo.Name = "DtpTo"
        Me.DtpTo.Size = New System.Drawing.Size(150, 23)
        Me.DtpTo.TabIndex = 3
        Me.DtpTo.CustomFormat = "dd/MMM/yyyy"
        Me.DtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'BtnShow
        '
        Me.BtnShow.Location = New System.Drawing.Point(460, 12)
        Me.BtnShow.Name = "BtnShow"
        Me.BtnShow.Size = New System.Drawing.Size(110, 36)
        Me.BtnShow.TabIndex = 4
        Me.BtnShow.Text = "Show"
        Me.BtnShow.UseVisualStyleBackColor = True
        '
        'BtnExport
        '
        Me.BtnExport.Location = New System.Drawing.Point(580, 12)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(150, 36)
        Me.BtnExport.TabIndex = 5
        Me.BtnExport.Text = "Export to Excel"
        Me.BtnExport.UseVisualStyleBackColor = True
        '
        'BtnReset
        '
        Me.BtnReset.Location = New System.Drawing.Point(740, 12)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(100, 36)
        Me.BtnReset.TabIndex = 6
        Me.BtnReset.Text = "Reset"
        Me.BtnReset.UseVisualStyleBackColor = True
        '
        'DgvReport
        '
        Me.DgvReport.Location = New System.Drawing.Point(23, 60)
        Me.DgvReport.Name = "DgvReport"
        Me.DgvReport.Size = New System.Drawing.Size(815, 430)
        Me.DgvReport.TabIndex = 7
        Me.DgvReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvReport.RowHeadersWidth = 20
        Me.DgvReport.ReadOnly = True
        Me.DgvReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Sl", .Name = "Column1"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Date", .Name = "Column2"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Rct. No.", .Name = "Column3"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Year", .Name = "Column4"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Patient", .Name = "Column5"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Referred By", .Name = "Column6"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Net Payable", .Name = "Column7"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Report", .Name = "Column8"}})
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(560, 505)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Total"
        '
        'TxtTotal
        '
        Me.TxtTotal.Location = New System.Drawing.Point(630, 502)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(150, 23)
        Me.TxtTotal.TabIndex = 9
        Me.TxtTotal.ReadOnly = True
        '
        'FRmPathologyReportREcord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 560)
        Me.Controls.Add(Me.TxtTotal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DgvReport)
        Me.Controls.Add(Me.BtnReset)
        Me.Controls.Add(Me.BtnExport)
        Me.Controls.Add(Me.BtnShow)
        Me.Controls.Add(Me.DtpTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DtpFrom)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "FRmPathologyReportREcord"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List of Reports"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents BtnShow As System.Windows.Forms.Button
    Friend WithEvents BtnExport As System.Windows.Forms.Button
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents DgvReport As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtTotal As System.Windows.Forms.TextBox
End Class
