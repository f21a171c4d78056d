<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTestReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTestReport))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtRctNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtYear = New System.Windows.Forms.TextBox()
        Me.BtnLoad = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.DgvTestReport = New System.Windows.Forms.DataGridView()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(23, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Receipt No."
        '
        'TxtRctNo
        '
        Me.TxtRctNo.Location = New System.Drawing.Point(130, 17)
        Me.TxtRctNo.Name = "TxtRctNo"
        Me.TxtRctNo.Size = New System.Drawing.Size(100, 23)
        Me.TxtRctNo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(250, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Year"
        '
        'TxtYear
        '
        Me.TxtYear.Location = New System.Drawing.Point(300, 17)
        Me.TxtYear.Name = "TxtYear"
        Me.TxtYear.Size = New System.Drawing.Size(80, 23)
        Me.TxtYear.TabIndex = 3
        '
        'BtnLoad
        '
        Me.BtnLoad.Location = New System.Drawing.Point(400, 12)
        Me.BtnLoad.Name = "BtnLoad"
        Me.BtnLoad.Size = New System.Drawing.Size(110, 36)
        Me.BtnLoad.TabIndex = 4
        Me.BtnLoad.Text = "Load"
        Me.BtnLoad.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(23, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Patient"
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(130, 51)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(350, 23)
        Me.TxtName.TabIndex = 6
        Me.TxtName.ReadOnly = True
        '
        'DgvTestReport
        '
        Me.DgvTestReport.Location = New System.Drawing.Point(23, 90)
        Me.DgvTestReport.Name = "DgvTestReport"
        Me.DgvTestReport.Size = New System.Drawing.Size(650, 330)
        Me.DgvTestReport.TabIndex = 7
        Me.DgvTestReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvTestReport.RowHeadersWidth = 20
        Me.DgvTestReport.AllowUserToAddRows = False
        Me.DgvTestReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Test", .ReadOnly = True, .Name = "Column1"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Result", .Name = "Column2"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Status", .ReadOnly = True, .Name = "Column3"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Unit", .ReadOnly = True, .Name = "Column4"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Normal Range", .ReadOnly = True, .Name = "Column5"}})
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(563, 430)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(110, 36)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'FrmTestReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 480)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.DgvTestReport)
        Me.Controls.Add(Me.TxtName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnLoad)
        Me.Controls.Add(Me.TxtYear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtRctNo)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "FrmTestReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Results"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtRctNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtYear As System.Windows.Forms.TextBox
    Friend WithEvents BtnLoad As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents DgvTestReport As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSave As System.Windows.Forms.Button
End Class
