<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPatientTest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPatientTest))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbRefferedBy = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbTest = New System.Windows.Forms.ComboBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.DgvTests = New System.Windows.Forms.DataGridView()
        Me.BtnRemove = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtTotal = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtDiscount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtNetPayable = New System.Windows.Forms.TextBox()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.BtnReset = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(23, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Patient Name"
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(160, 17)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(300, 23)
        Me.TxtName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(470, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Age"
        '
        'TxtAge
        '
        Me.TxtAge.Location = New System.Drawing.Point(520, 17)
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(90, 23)
        Me.TxtAge.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(23, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Referred By"
        '
        'CmbRefferedBy
        '
        Me.CmbRefferedBy.Location = New System.Drawing.Point(160, 51)
        Me.CmbRefferedBy.Name = "CmbRefferedBy"
        Me.CmbRefferedBy.Size = New System.Drawing.Size(250, 24)
        Me.CmbRefferedBy.TabIndex = 5
        Me.CmbRefferedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(420, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Date"
        '
        'DtpDate
        '
        Me.DtpDate.Location = New System.Drawing.Point(470, 51)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(140, 23)
        Me.DtpDate.TabIndex = 7
        Me.DtpDate.CustomFormat = "dd/MMM/yyyy"
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(23, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Test"
        '
        'CmbTest
        '
        Me.CmbTest.Location = New System.Drawing.Point(160, 85)
        Me.CmbTest.Name = "CmbTest"
        Me.CmbTest.Size = New System.Drawing.Size(330, 24)
        Me.CmbTest.TabIndex = 9
        Me.CmbTest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(500, 82)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(110, 36)
        Me.BtnAdd.TabIndex = 10
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'DgvTests
        '
        Me.DgvTests.Location = New System.Drawing.Point(23, 125)
        Me.DgvTests.Name = "DgvTests"
        Me.DgvTests.Size = New System.Drawing.Size(590, 240)
        Me.DgvTests.TabIndex = 11
        Me.DgvTests.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvTests.RowHeadersWidth = 20
        Me.DgvTests.AllowUserToAddRows = False
        Me.DgvTests.ReadOnly = True
        Me.DgvTests.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgvTests.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Test", .Name = "Column1"}, New System.Windows.Forms.DataGridViewTextBoxColumn() With {.HeaderText = "Rate", .Name = "Column2"}})
        '
        'BtnRemove
        '
        Me.BtnRemove.Location = New System.Drawing.Point(23, 372)
        Me.BtnRemove.Name = "BtnRemove"
        Me.BtnRemove.Size = New System.Drawing.Size(110, 36)
        Me.BtnRemove.TabIndex = 12
        Me.BtnRemove.Text = "Remove"
        Me.BtnRemove.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(330, 378)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.TabIndex = 13
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Total"
        '
        'TxtTotal
        '
        Me.TxtTotal.Location = New System.Drawing.Point(470, 375)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(140, 23)
        Me.TxtTotal.TabIndex = 14
        Me.TxtTotal.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(330, 410)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.TabIndex = 15
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Discount"
        '
        'TxtDiscount
        '
        Me.TxtDiscount.Location = New System.Drawing.Point(470, 407)
        Me.TxtDiscount.Name = "TxtDiscount"
        Me.TxtDiscount.Size = New System.Drawing.Size(140, 23)
        Me.TxtDiscount.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(330, 442)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 17)
        Me.Label8.TabIndex = 17
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Net Payable"
        '
        'TxtNetPayable
        '
        Me.TxtNetPayable.Location = New System.Drawing.Point(470, 439)
        Me.TxtNetPayable.Name = "TxtNetPayable"
        Me.TxtNetPayable.Size = New System.Drawing.Size(140, 23)
        Me.TxtNetPayable.TabIndex = 18
        Me.TxtNetPayable.ReadOnly = True
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(380, 474)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(110, 36)
        Me.BtnSave.TabIndex = 19
        Me.BtnSave.Text = "Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'BtnReset
        '
        Me.BtnReset.Location = New System.Drawing.Point(500, 474)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(110, 36)
        Me.BtnReset.TabIndex = 20
        Me.BtnReset.Text = "Reset"
        Me.BtnReset.UseVisualStyleBackColor = True
        '
        'FrmPatientTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 520)
        Me.Controls.Add(Me.BtnReset)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtNetPayable)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtDiscount)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtTotal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnRemove)
        Me.Controls.Add(Me.DgvTests)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.CmbTest)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DtpDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CmbRefferedBy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtName)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "FrmPatientTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmbRefferedBy As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmbTest As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents DgvTests As System.Windows.Forms.DataGridView
    Friend WithEvents BtnRemove As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtNetPayable As System.Windows.Forms.TextBox
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnReset As System.Windows.Forms.Button
End Class
