<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblUID = New System.Windows.Forms.Label()
        Me.LblTime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnChangePassword = New System.Windows.Forms.Button()
        Me.LblChangepassword1 = New System.Windows.Forms.Label()
        Me.LblChangePassword2 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnChemical = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnCreateMotivator = New System.Windows.Forms.Button()
        Me.Lblchemical1 = New System.Windows.Forms.Label()
        Me.LblCreateMotivator1 = New System.Windows.Forms.Label()
        Me.LblCreateMotivator2 = New System.Windows.Forms.Label()
        Me.LblChemical2 = New System.Windows.Forms.Label()
        Me.BtnNewTest = New System.Windows.Forms.Button()
        Me.LblNewTest1 = New System.Windows.Forms.Label()
        Me.LblNewTest2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnPaymentReport = New System.Windows.Forms.Button()
        Me.LblPaymentReport2 = New System.Windows.Forms.Label()
        Me.LblDocReport1 = New System.Windows.Forms.Label()
        Me.LblPaymentReport1 = New System.Windows.Forms.Label()
        Me.LblDocReport2 = New System.Windows.Forms.Label()
        Me.BtnDocReport = New System.Windows.Forms.Button()
        Me.LblMatrix2 = New System.Windows.Forms.Label()
        Me.LblMatrix1 = New System.Windows.Forms.Label()
        Me.BtnMotivatorPayment = New System.Windows.Forms.Button()
        Me.BtnMatrix = New System.Windows.Forms.Button()
        Me.LblMotivatorPayment1 = New System.Windows.Forms.Label()
        Me.LblMotivatorPayment2 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.BtnLabEntry = New System.Windows.Forms.Button()
        Me.BtnPathoCounter = New System.Windows.Forms.Button()
        Me.BtnLabReports = New System.Windows.Forms.Button()
        Me.LblPathocounter1 = New System.Windows.Forms.Label()
        Me.LblPathocounter2 = New System.Windows.Forms.Label()
        Me.LblLabentry2 = New System.Windows.Forms.Label()
        Me.LblLabEntry = New System.Windows.Forms.Label()
        Me.LblLabReport2 = New System.Windows.Forms.Label()
        Me.LblLabReports = New System.Windows.Forms.Label()
        Me.BtnListofReport = New System.Windows.Forms.Button()
        Me.LblList1 = New System.Windows.Forms.Label()
        Me.Lbllist2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TsmPathology = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmPatientTest = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmLabReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewCultureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FieldsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotivatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateMotivatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotivatorPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotivatorMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToDoctorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmThisForm = New System.Windows.Forms.ToolStripMenuItem()
        Me.TsmCybezo = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeltaraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrinterSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(14, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 17)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "WELCOME"
        '
        'LblUID
        '
        Me.LblUID.AutoSize = True
        Me.LblUID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUID.ForeColor = System.Drawing.Color.Red
        Me.LblUID.Location = New System.Drawing.Point(107, 48)
        Me.LblUID.Name = "LblUID"
        Me.LblUID.Size = New System.Drawing.Size(0, 17)
        Me.LblUID.TabIndex = 30
        '
        'LblTime
        '
        Me.LblTime.AutoSize = True
        Me.LblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblTime.Location = New System.Drawing.Point(114, 75)
        Me.LblTime.Name = "LblTime"
        Me.LblTime.Size = New System.Drawing.Size(0, 15)
        Me.LblTime.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(17, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 15)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "LOGIN TIME:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.BtnChangePassword)
        Me.GroupBox2.Controls.Add(Me.LblChangepassword1)
        Me.GroupBox2.Controls.Add(Me.LblChangePassword2)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.LblUID)
        Me.GroupBox2.Controls.Add(Me.LblTime)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(920, 597)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'BtnChangePassword
        '
        Me.BtnChangePassword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnChangePassword.BackgroundImage = CType(resources.GetObject("BtnChangePassword.BackgroundImage"), System.Drawing.Image)
        Me.BtnChangePassword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnChangePassword.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnChangePassword.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnChangePassword.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnChangePassword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnChangePassword.Location = New System.Drawing.Point(499, 357)
        Me.BtnChangePassword.Name = "BtnChangePassword"
        Me.BtnChangePassword.Size = New System.Drawing.Size(53, 53)
        Me.BtnChangePassword.TabIndex = 40
        Me.BtnChangePassword.UseVisualStyleBackColor = False
        '
        'LblChangepassword1
        '
        Me.LblChangepassword1.AutoSize = True
        Me.LblChangepassword1.BackColor = System.Drawing.Color.Transparent
        Me.LblChangepassword1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChangepassword1.ForeColor = System.Drawing.Color.Maroon
        Me.LblChangepassword1.Location = New System.Drawing.Point(496, 410)
        Me.LblChangepassword1.Name = "LblChangepassword1"
        Me.LblChangepassword1.Size = New System.Drawing.Size(61, 16)
        Me.LblChangepassword1.TabIndex = 41
        Me.LblChangepassword1.Text = "Change"
        '
        'LblChangePassword2
        '
        Me.LblChangePassword2.AutoSize = True
        Me.LblChangePassword2.BackColor = System.Drawing.Color.Transparent
        Me.LblChangePassword2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChangePassword2.ForeColor = System.Drawing.Color.Maroon
        Me.LblChangePassword2.Location = New System.Drawing.Point(491, 426)
        Me.LblChangePassword2.Name = "LblChangePassword2"
        Me.LblChangePassword2.Size = New System.Drawing.Size(76, 16)
        Me.LblChangePassword2.TabIndex = 41
        Me.LblChangePassword2.Text = "Password"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.BtnChemical)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.BtnCreateMotivator)
        Me.GroupBox5.Controls.Add(Me.Lblchemical1)
        Me.GroupBox5.Controls.Add(Me.LblCreateMotivator1)
        Me.GroupBox5.Controls.Add(Me.LblCreateMotivator2)
        Me.GroupBox5.Controls.Add(Me.LblChemical2)
        Me.GroupBox5.Controls.Add(Me.BtnNewTest)
        Me.GroupBox5.Controls.Add(Me.LblNewTest1)
        Me.GroupBox5.Controls.Add(Me.LblNewTest2)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox5.Location = New System.Drawing.Point(585, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(117, 578)
        Me.GroupBox5.TabIndex = 61
        Me.GroupBox5.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(33, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 57
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(30, 285)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Create"
        '
        'BtnChemical
        '
        Me.BtnChemical.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnChemical.BackgroundImage = CType(resources.GetObject("BtnChemical.BackgroundImage"), System.Drawing.Image)
        Me.BtnChemical.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnChemical.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnChemical.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnChemical.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnChemical.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnChemical.Location = New System.Drawing.Point(33, 342)
        Me.BtnChemical.Name = "BtnChemical"
        Me.BtnChemical.Size = New System.Drawing.Size(50, 50)
        Me.BtnChemical.TabIndex = 47
        Me.BtnChemical.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(30, 300)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Culture"
        '
        'BtnCreateMotivator
        '
        Me.BtnCreateMotivator.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnCreateMotivator.BackgroundImage = CType(resources.GetObject("BtnCreateMotivator.BackgroundImage"), System.Drawing.Image)
        Me.BtnCreateMotivator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCreateMotivator.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCreateMotivator.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnCreateMotivator.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnCreateMotivator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCreateMotivator.Location = New System.Drawing.Point(34, 24)
        Me.BtnCreateMotivator.Name = "BtnCreateMotivator"
        Me.BtnCreateMotivator.Size = New System.Drawing.Size(50, 50)
        Me.BtnCreateMotivator.TabIndex = 48
        Me.BtnCreateMotivator.UseVisualStyleBackColor = False
        '
        'Lblchemical1
        '
        Me.Lblchemical1.AutoSize = True
        Me.Lblchemical1.BackColor = System.Drawing.Color.Transparent
        Me.Lblchemical1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblchemical1.ForeColor = System.Drawing.Color.Maroon
        Me.Lblchemical1.Location = New System.Drawing.Point(22, 410)
        Me.Lblchemical1.Name = "Lblchemical1"
        Me.Lblchemical1.Size = New System.Drawing.Size(72, 16)
        Me.Lblchemical1.TabIndex = 46
        Me.Lblchemical1.Text = "Chemical"
        '
        'LblCreateMotivator1
        '
        Me.LblCreateMotivator1.AutoSize = True
        Me.LblCreateMotivator1.BackColor = System.Drawing.Color.Transparent
        Me.LblCreateMotivator1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCreateMotivator1.ForeColor = System.Drawing.Color.Maroon
        Me.LblCreateMotivator1.Location = New System.Drawing.Point(30, 78)
        Me.LblCreateMotivator1.Name = "LblCreateMotivator1"
        Me.LblCreateMotivator1.Size = New System.Drawing.Size(54, 16)
        Me.LblCreateMotivator1.TabIndex = 53
        Me.LblCreateMotivator1.Text = "Create"
        '
        'LblCreateMotivator2
        '
        Me.LblCreateMotivator2.AutoSize = True
        Me.LblCreateMotivator2.BackColor = System.Drawing.Color.Transparent
        Me.LblCreateMotivator2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCreateMotivator2.ForeColor = System.Drawing.Color.Maroon
        Me.LblCreateMotivator2.Location = New System.Drawing.Point(25, 94)
        Me.LblCreateMotivator2.Name = "LblCreateMotivator2"
        Me.LblCreateMotivator2.Size = New System.Drawing.Size(72, 16)
        Me.LblCreateMotivator2.TabIndex = 56
        Me.LblCreateMotivator2.Text = "Motivator"
        '
        'LblChemical2
        '
        Me.LblChemical2.AutoSize = True
        Me.LblChemical2.BackColor = System.Drawing.Color.Transparent
        Me.LblChemical2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblChemical2.ForeColor = System.Drawing.Color.Maroon
        Me.LblChemical2.Location = New System.Drawing.Point(30, 394)
        Me.LblChemical2.Name = "LblChemical2"
        Me.LblChemical2.Size = New System.Drawing.Size(56, 16)
        Me.LblChemical2.TabIndex = 46
        Me.LblChemical2.Text = "Culture"
        '
        'BtnNewTest
        '
        Me.BtnNewTest.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnNewTest.BackgroundImage = CType(resources.GetObject("BtnNewTest.BackgroundImage"), System.Drawing.Image)
        Me.BtnNewTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewTest.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNewTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnNewTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnNewTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNewTest.Location = New System.Drawing.Point(34, 124)
        Me.BtnNewTest.Name = "BtnNewTest"
        Me.BtnNewTest.Size = New System.Drawing.Size(50, 50)
        Me.BtnNewTest.TabIndex = 44
        Me.BtnNewTest.UseVisualStyleBackColor = False
        '
        'LblNewTest1
        '
        Me.LblNewTest1.AutoSize = True
        Me.LblNewTest1.BackColor = System.Drawing.Color.Transparent
        Me.LblNewTest1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNewTest1.ForeColor = System.Drawing.Color.Maroon
        Me.LblNewTest1.Location = New System.Drawing.Point(31, 177)
        Me.LblNewTest1.Name = "LblNewTest1"
        Me.LblNewTest1.Size = New System.Drawing.Size(54, 16)
        Me.LblNewTest1.TabIndex = 45
        Me.LblNewTest1.Text = "Create"
        '
        'LblNewTest2
        '
        Me.LblNewTest2.AutoSize = True
        Me.LblNewTest2.BackColor = System.Drawing.Color.Transparent
        Me.LblNewTest2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNewTest2.ForeColor = System.Drawing.Color.Maroon
        Me.LblNewTest2.Location = New System.Drawing.Point(24, 192)
        Me.LblNewTest2.Name = "LblNewTest2"
        Me.LblNewTest2.Size = New System.Drawing.Size(73, 16)
        Me.LblNewTest2.TabIndex = 45
        Me.LblNewTest2.Text = "New Test"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnPaymentReport)
        Me.GroupBox1.Controls.Add(Me.LblPaymentReport2)
        Me.GroupBox1.Controls.Add(Me.LblDocReport1)
        Me.GroupBox1.Controls.Add(Me.LblPaymentReport1)
        Me.GroupBox1.Controls.Add(Me.LblDocReport2)
        Me.GroupBox1.Controls.Add(Me.BtnDocReport)
        Me.GroupBox1.Controls.Add(Me.LblMatrix2)
        Me.GroupBox1.Controls.Add(Me.LblMatrix1)
        Me.GroupBox1.Controls.Add(Me.BtnMotivatorPayment)
        Me.GroupBox1.Controls.Add(Me.BtnMatrix)
        Me.GroupBox1.Controls.Add(Me.LblMotivatorPayment1)
        Me.GroupBox1.Controls.Add(Me.LblMotivatorPayment2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Location = New System.Drawing.Point(702, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(103, 578)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        '
        'BtnPaymentReport
        '
        Me.BtnPaymentReport.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPaymentReport.BackgroundImage = CType(resources.GetObject("BtnPaymentReport.BackgroundImage"), System.Drawing.Image)
        Me.BtnPaymentReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPaymentReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPaymentReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnPaymentReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnPaymentReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPaymentReport.Location = New System.Drawing.Point(22, 342)
        Me.BtnPaymentReport.Name = "BtnPaymentReport"
        Me.BtnPaymentReport.Size = New System.Drawing.Size(50, 50)
        Me.BtnPaymentReport.TabIndex = 65
        Me.BtnPaymentReport.UseVisualStyleBackColor = False
        '
        'LblPaymentReport2
        '
        Me.LblPaymentReport2.AutoSize = True
        Me.LblPaymentReport2.BackColor = System.Drawing.Color.Transparent
        Me.LblPaymentReport2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPaymentReport2.ForeColor = System.Drawing.Color.Maroon
        Me.LblPaymentReport2.Location = New System.Drawing.Point(20, 410)
        Me.LblPaymentReport2.Name = "LblPaymentReport2"
        Me.LblPaymentReport2.Size = New System.Drawing.Size(55, 16)
        Me.LblPaymentReport2.TabIndex = 63
        Me.LblPaymentReport2.Text = "Report"
        '
        'LblDocReport1
        '
        Me.LblDocReport1.AutoSize = True
        Me.LblDocReport1.BackColor = System.Drawing.Color.Transparent
        Me.LblDocReport1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocReport1.ForeColor = System.Drawing.Color.Maroon
        Me.LblDocReport1.Location = New System.Drawing.Point(15, 285)
        Me.LblDocReport1.Name = "LblDocReport1"
        Me.LblDocReport1.Size = New System.Drawing.Size(72, 16)
        Me.LblDocReport1.TabIndex = 58
        Me.LblDocReport1.Text = "Report to"
        '
        'LblPaymentReport1
        '
        Me.LblPaymentReport1.AutoSize = True
        Me.LblPaymentReport1.BackColor = System.Drawing.Color.Transparent
        Me.LblPaymentReport1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPaymentReport1.ForeColor = System.Drawing.Color.Maroon
        Me.LblPaymentReport1.Location = New System.Drawing.Point(15, 395)
        Me.LblPaymentReport1.Name = "LblPaymentReport1"
        Me.LblPaymentReport1.Size = New System.Drawing.Size(68, 16)
        Me.LblPaymentReport1.TabIndex = 64
        Me.LblPaymentReport1.Text = "Payment"
        '
        'LblDocReport2
        '
        Me.LblDocReport2.AutoSize = True
        Me.LblDocReport2.BackColor = System.Drawing.Color.Transparent
        Me.LblDocReport2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocReport2.ForeColor = System.Drawing.Color.Maroon
        Me.LblDocReport2.Location = New System.Drawing.Point(15, 301)
        Me.LblDocReport2.Name = "LblDocReport2"
        Me.LblDocReport2.Size = New System.Drawing.Size(72, 16)
        Me.LblDocReport2.TabIndex = 57
        Me.LblDocReport2.Text = "Motivator"
        '
        'BtnDocReport
        '
        Me.BtnDocReport.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnDocReport.BackgroundImage = CType(resources.GetObject("BtnDocReport.BackgroundImage"), System.Drawing.Image)
        Me.BtnDocReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDocReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnDocReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDocReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDocReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDocReport.Location = New System.Drawing.Point(22, 232)
        Me.BtnDocReport.Name = "BtnDocReport"
        Me.BtnDocReport.Size = New System.Drawing.Size(50, 50)
        Me.BtnDocReport.TabIndex = 59
        Me.BtnDocReport.UseVisualStyleBackColor = False
        '
        'LblMatrix2
        '
        Me.LblMatrix2.AutoSize = True
        Me.LblMatrix2.BackColor = System.Drawing.Color.Transparent
        Me.LblMatrix2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMatrix2.ForeColor = System.Drawing.Color.Maroon
        Me.LblMatrix2.Location = New System.Drawing.Point(13, 177)
        Me.LblMatrix2.Name = "LblMatrix2"
        Me.LblMatrix2.Size = New System.Drawing.Size(72, 16)
        Me.LblMatrix2.TabIndex = 54
        Me.LblMatrix2.Text = "Motivator"
        '
        'LblMatrix1
        '
        Me.LblMatrix1.AutoSize = True
        Me.LblMatrix1.BackColor = System.Drawing.Color.Transparent
        Me.LblMatrix1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMatrix1.ForeColor = System.Drawing.Color.Maroon
        Me.LblMatrix1.Location = New System.Drawing.Point(21, 193)
        Me.LblMatrix1.Name = "LblMatrix1"
        Me.LblMatrix1.Size = New System.Drawing.Size(49, 16)
        Me.LblMatrix1.TabIndex = 55
        Me.LblMatrix1.Text = "Matrix"
        '
        'BtnMotivatorPayment
        '
        Me.BtnMotivatorPayment.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnMotivatorPayment.BackgroundImage = CType(resources.GetObject("BtnMotivatorPayment.BackgroundImage"), System.Drawing.Image)
        Me.BtnMotivatorPayment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMotivatorPayment.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMotivatorPayment.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnMotivatorPayment.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnMotivatorPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMotivatorPayment.Location = New System.Drawing.Point(22, 24)
        Me.BtnMotivatorPayment.Name = "BtnMotivatorPayment"
        Me.BtnMotivatorPayment.Size = New System.Drawing.Size(50, 50)
        Me.BtnMotivatorPayment.TabIndex = 49
        Me.BtnMotivatorPayment.UseVisualStyleBackColor = False
        '
        'BtnMatrix
        '
        Me.BtnMatrix.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnMatrix.BackgroundImage = CType(resources.GetObject("BtnMatrix.BackgroundImage"), System.Drawing.Image)
        Me.BtnMatrix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMatrix.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMatrix.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnMatrix.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnMatrix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMatrix.Location = New System.Drawing.Point(22, 124)
        Me.BtnMatrix.Name = "BtnMatrix"
        Me.BtnMatrix.Size = New System.Drawing.Size(50, 50)
        Me.BtnMatrix.TabIndex = 50
        Me.BtnMatrix.UseVisualStyleBackColor = False
        '
        'LblMotivatorPayment1
        '
        Me.LblMotivatorPayment1.AutoSize = True
        Me.LblMotivatorPayment1.BackColor = System.Drawing.Color.Transparent
        Me.LblMotivatorPayment1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMotivatorPayment1.ForeColor = System.Drawing.Color.Maroon
        Me.LblMotivatorPayment1.Location = New System.Drawing.Point(15, 78)
        Me.LblMotivatorPayment1.Name = "LblMotivatorPayment1"
        Me.LblMotivatorPayment1.Size = New System.Drawing.Size(72, 16)
        Me.LblMotivatorPayment1.TabIndex = 51
        Me.LblMotivatorPayment1.Text = "Motivator"
        '
        'LblMotivatorPayment2
        '
        Me.LblMotivatorPayment2.AutoSize = True
        Me.LblMotivatorPayment2.BackColor = System.Drawing.Color.Transparent
        Me.LblMotivatorPayment2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMotivatorPayment2.ForeColor = System.Drawing.Color.Maroon
        Me.LblMotivatorPayment2.Location = New System.Drawing.Point(17, 94)
        Me.LblMotivatorPayment2.Name = "LblMotivatorPayment2"
        Me.LblMotivatorPayment2.Size = New System.Drawing.Size(68, 16)
        Me.LblMotivatorPayment2.TabIndex = 52
        Me.LblMotivatorPayment2.Text = "Payment"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.BtnLabEntry)
        Me.GroupBox6.Controls.Add(Me.BtnPathoCounter)
        Me.GroupBox6.Controls.Add(Me.BtnLabReports)
        Me.GroupBox6.Controls.Add(Me.LblPathocounter1)
        Me.GroupBox6.Controls.Add(Me.LblPathocounter2)
        Me.GroupBox6.Controls.Add(Me.LblLabentry2)
        Me.GroupBox6.Controls.Add(Me.LblLabEntry)
        Me.GroupBox6.Controls.Add(Me.LblLabReport2)
        Me.GroupBox6.Controls.Add(Me.LblLabReports)
        Me.GroupBox6.Controls.Add(Me.BtnListofReport)
        Me.GroupBox6.Controls.Add(Me.LblList1)
        Me.GroupBox6.Controls.Add(Me.Lbllist2)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(805, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(112, 578)
        Me.GroupBox6.TabIndex = 59
        Me.GroupBox6.TabStop = False
        '
        'BtnLabEntry
        '
        Me.BtnLabEntry.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnLabEntry.BackgroundImage = CType(resources.GetObject("BtnLabEntry.BackgroundImage"), System.Drawing.Image)
        Me.BtnLabEntry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLabEntry.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnLabEntry.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnLabEntry.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnLabEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLabEntry.Location = New System.Drawing.Point(28, 24)
        Me.BtnLabEntry.Name = "BtnLabEntry"
        Me.BtnLabEntry.Size = New System.Drawing.Size(50, 50)
        Me.BtnLabEntry.TabIndex = 4
        Me.BtnLabEntry.UseVisualStyleBackColor = False
        '
        'BtnPathoCounter
        '
        Me.BtnPathoCounter.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPathoCounter.BackgroundImage = CType(resources.GetObject("BtnPathoCounter.BackgroundImage"), System.Drawing.Image)
        Me.BtnPathoCounter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPathoCounter.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPathoCounter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnPathoCounter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnPathoCounter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPathoCounter.Location = New System.Drawing.Point(30, 242)
        Me.BtnPathoCounter.Name = "BtnPathoCounter"
        Me.BtnPathoCounter.Size = New System.Drawing.Size(50, 50)
        Me.BtnPathoCounter.TabIndex = 5
        Me.BtnPathoCounter.UseVisualStyleBackColor = False
        '
        'BtnLabReports
        '
        Me.BtnLabReports.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnLabReports.BackgroundImage = CType(resources.GetObject("BtnLabReports.BackgroundImage"), System.Drawing.Image)
        Me.BtnLabReports.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLabReports.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnLabReports.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnLabReports.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnLabReports.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLabReports.Location = New System.Drawing.Point(28, 134)
        Me.BtnLabReports.Name = "BtnLabReports"
        Me.BtnLabReports.Size = New System.Drawing.Size(50, 50)
        Me.BtnLabReports.TabIndex = 5
        Me.BtnLabReports.UseVisualStyleBackColor = False
        '
        'LblPathocounter1
        '
        Me.LblPathocounter1.AutoSize = True
        Me.LblPathocounter1.BackColor = System.Drawing.Color.Transparent
        Me.LblPathocounter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPathocounter1.ForeColor = System.Drawing.Color.Maroon
        Me.LblPathocounter1.Location = New System.Drawing.Point(25, 312)
        Me.LblPathocounter1.Name = "LblPathocounter1"
        Me.LblPathocounter1.Size = New System.Drawing.Size(61, 16)
        Me.LblPathocounter1.TabIndex = 12
        Me.LblPathocounter1.Text = "Counter"
        '
        'LblPathocounter2
        '
        Me.LblPathocounter2.AutoSize = True
        Me.LblPathocounter2.BackColor = System.Drawing.Color.Transparent
        Me.LblPathocounter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPathocounter2.ForeColor = System.Drawing.Color.Maroon
        Me.LblPathocounter2.Location = New System.Drawing.Point(30, 296)
        Me.LblPathocounter2.Name = "LblPathocounter2"
        Me.LblPathocounter2.Size = New System.Drawing.Size(48, 16)
        Me.LblPathocounter2.TabIndex = 12
        Me.LblPathocounter2.Text = "Patho"
        '
        'LblLabentry2
        '
        Me.LblLabentry2.AutoSize = True
        Me.LblLabentry2.BackColor = System.Drawing.Color.Transparent
        Me.LblLabentry2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLabentry2.ForeColor = System.Drawing.Color.Maroon
        Me.LblLabentry2.Location = New System.Drawing.Point(24, 78)
        Me.LblLabentry2.Name = "LblLabentry2"
        Me.LblLabentry2.Size = New System.Drawing.Size(56, 16)
        Me.LblLabentry2.TabIndex = 12
        Me.LblLabentry2.Text = "Patient"
        '
        'LblLabEntry
        '
        Me.LblLabEntry.AutoSize = True
        Me.LblLabEntry.BackColor = System.Drawing.Color.Transparent
        Me.LblLabEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLabEntry.ForeColor = System.Drawing.Color.Maroon
        Me.LblLabEntry.Location = New System.Drawing.Point(8, 94)
        Me.LblLabEntry.Name = "LblLabEntry"
        Me.LblLabEntry.Size = New System.Drawing.Size(92, 16)
        Me.LblLabEntry.TabIndex = 12
        Me.LblLabEntry.Text = "Registration"
        '
        'LblLabReport2
        '
        Me.LblLabReport2.AutoSize = True
        Me.LblLabReport2.BackColor = System.Drawing.Color.Transparent
        Me.LblLabReport2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLabReport2.ForeColor = System.Drawing.Color.Maroon
        Me.LblLabReport2.Location = New System.Drawing.Point(27, 203)
        Me.LblLabReport2.Name = "LblLabReport2"
        Me.LblLabReport2.Size = New System.Drawing.Size(60, 16)
        Me.LblLabReport2.TabIndex = 12
        Me.LblLabReport2.Text = "Results"
        '
        'LblLabReports
        '
        Me.LblLabReports.AutoSize = True
        Me.LblLabReports.BackColor = System.Drawing.Color.Transparent
        Me.LblLabReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLabReports.ForeColor = System.Drawing.Color.Maroon
        Me.LblLabReports.Location = New System.Drawing.Point(35, 187)
        Me.LblLabReports.Name = "LblLabReports"
        Me.LblLabReports.Size = New System.Drawing.Size(39, 16)
        Me.LblLabReports.TabIndex = 12
        Me.LblLabReports.Text = "Test"
        '
        'BtnListofReport
        '
        Me.BtnListofReport.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnListofReport.BackgroundImage = CType(resources.GetObject("BtnListofReport.BackgroundImage"), System.Drawing.Image)
        Me.BtnListofReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnListofReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnListofReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnListofReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnListofReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnListofReport.Location = New System.Drawing.Point(34, 352)
        Me.BtnListofReport.Name = "BtnListofReport"
        Me.BtnListofReport.Size = New System.Drawing.Size(50, 50)
        Me.BtnListofReport.TabIndex = 43
        Me.BtnListofReport.UseVisualStyleBackColor = False
        '
        'LblList1
        '
        Me.LblList1.AutoSize = True
        Me.LblList1.BackColor = System.Drawing.Color.Transparent
        Me.LblList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblList1.ForeColor = System.Drawing.Color.Maroon
        Me.LblList1.Location = New System.Drawing.Point(27, 421)
        Me.LblList1.Name = "LblList1"
        Me.LblList1.Size = New System.Drawing.Size(63, 16)
        Me.LblList1.TabIndex = 34
        Me.LblList1.Text = "Reports"
        '
        'Lbllist2
        '
        Me.Lbllist2.AutoSize = True
        Me.Lbllist2.BackColor = System.Drawing.Color.Transparent
        Me.Lbllist2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbllist2.ForeColor = System.Drawing.Color.Maroon
        Me.Lbllist2.Location = New System.Drawing.Point(34, 405)
        Me.Lbllist2.Name = "Lbllist2"
        Me.Lbllist2.Size = New System.Drawing.Size(49, 16)
        Me.Lbllist2.TabIndex = 34
        Me.Lbllist2.Text = "List of"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 29)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "mLab ONLINE - 19"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Location = New System.Drawing.Point(0, 491)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(920, 132)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox4.Location = New System.Drawing.Point(3, 92)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(914, 37)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "HELP"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(521, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(172, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "www.cybezo.com, www.cybezo.asia"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(323, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(177, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "info@cybezo.com , info@cybezo.asia"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(119, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Help Center Darbhanga"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(145, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(157, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "+91-0000-000000, 9000000000"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dddd - dd/MMM/yyyy  - hh:mm:ss"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(158, 66)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(407, 28)
        Me.DateTimePicker1.TabIndex = 1
        Me.DateTimePicker1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmPathology, Me.MotivatorToolStripMenuItem, Me.UserToolStripMenuItem, Me.TsmHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(920, 26)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TsmPathology
        '
        Me.TsmPathology.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmPatientTest, Me.TsmLabReport, Me.CreateTestToolStripMenuItem, Me.NewCultureToolStripMenuItem, Me.FieldsToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem13})
        Me.TsmPathology.Name = "TsmPathology"
        Me.TsmPathology.Size = New System.Drawing.Size(95, 22)
        Me.TsmPathology.Text = "&Pathology"
        Me.TsmPathology.ToolTipText = "pathology"
        '
        'TsmPatientTest
        '
        Me.TsmPatientTest.Name = "TsmPatientTest"
        Me.TsmPatientTest.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.TsmPatientTest.Size = New System.Drawing.Size(254, 22)
        Me.TsmPatientTest.Text = "&Patient Registration"
        Me.TsmPatientTest.ToolTipText = "patient test"
        '
        'TsmLabReport
        '
        Me.TsmLabReport.Name = "TsmLabReport"
        Me.TsmLabReport.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.TsmLabReport.Size = New System.Drawing.Size(254, 22)
        Me.TsmLabReport.Text = "&Test Reports"
        Me.TsmLabReport.ToolTipText = "lab report"
        '
        'CreateTestToolStripMenuItem
        '
        Me.CreateTestToolStripMenuItem.Name = "CreateTestToolStripMenuItem"
        Me.CreateTestToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.CreateTestToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.CreateTestToolStripMenuItem.Text = "Create &New Test"
        Me.CreateTestToolStripMenuItem.ToolTipText = "create test"
        '
        'NewCultureToolStripMenuItem
        '
        Me.NewCultureToolStripMenuItem.Name = "NewCultureToolStripMenuItem"
        Me.NewCultureToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.NewCultureToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.NewCultureToolStripMenuItem.Text = "Create New &Culture"
        '
        'FieldsToolStripMenuItem
        '
        Me.FieldsToolStripMenuItem.Name = "FieldsToolStripMenuItem"
        Me.FieldsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.FieldsToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.FieldsToolStripMenuItem.Text = "Culture Che&mical"
        Me.FieldsToolStripMenuItem.ToolTipText = "culture chemical"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem2.Text = "List of &Reports"
        Me.ToolStripMenuItem2.ToolTipText = "pathological report"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(254, 22)
        Me.ToolStripMenuItem13.Text = "Patho C&ounter"
        Me.ToolStripMenuItem13.ToolTipText = "patho counter"
        '
        'MotivatorToolStripMenuItem
        '
        Me.MotivatorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateMotivatorToolStripMenuItem, Me.MotivatorPaymentToolStripMenuItem, Me.MotivatorMatrixToolStripMenuItem, Me.ReportToDoctorToolStripMenuItem, Me.PaymentReportToolStripMenuItem})
        Me.MotivatorToolStripMenuItem.Name = "MotivatorToolStripMenuItem"
        Me.MotivatorToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.MotivatorToolStripMenuItem.Text = "Motivator"
        '
        'CreateMotivatorToolStripMenuItem
        '
        Me.CreateMotivatorToolStripMenuItem.Name = "CreateMotivatorToolStripMenuItem"
        Me.CreateMotivatorToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.CreateMotivatorToolStripMenuItem.Text = "Create Motivator"
        '
        'MotivatorPaymentToolStripMenuItem
        '
        Me.MotivatorPaymentToolStripMenuItem.Name = "MotivatorPaymentToolStripMenuItem"
        Me.MotivatorPaymentToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.MotivatorPaymentToolStripMenuItem.Text = "Motivator payment"
        '
        'MotivatorMatrixToolStripMenuItem
        '
        Me.MotivatorMatrixToolStripMenuItem.Name = "MotivatorMatrixToolStripMenuItem"
        Me.MotivatorMatrixToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.MotivatorMatrixToolStripMenuItem.Text = "Motivator Matrix"
        '
        'ReportToDoctorToolStripMenuItem
        '
        Me.ReportToDoctorToolStripMenuItem.Name = "ReportToDoctorToolStripMenuItem"
        Me.ReportToDoctorToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ReportToDoctorToolStripMenuItem.Text = "Report to Doctor"
        '
        'PaymentReportToolStripMenuItem
        '
        Me.PaymentReportToolStripMenuItem.Name = "PaymentReportToolStripMenuItem"
        Me.PaymentReportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.PaymentReportToolStripMenuItem.Text = "Payment Report"
        '
        'UserToolStripMenuItem
        '
        Me.UserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateUserToolStripMenuItem, Me.ChangePasswordToolStripMenuItem})
        Me.UserToolStripMenuItem.Name = "UserToolStripMenuItem"
        Me.UserToolStripMenuItem.Size = New System.Drawing.Size(55, 22)
        Me.UserToolStripMenuItem.Text = "&User"
        Me.UserToolStripMenuItem.ToolTipText = "user"
        '
        'CreateUserToolStripMenuItem
        '
        Me.CreateUserToolStripMenuItem.Name = "CreateUserToolStripMenuItem"
        Me.CreateUserToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.CreateUserToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.CreateUserToolStripMenuItem.Text = "Create &User"
        Me.CreateUserToolStripMenuItem.ToolTipText = "create user"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Pass&word"
        Me.ChangePasswordToolStripMenuItem.ToolTipText = "change password"
        '
        'TsmHelp
        '
        Me.TsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsmThisForm, Me.TsmCybezo, Me.WeltaraToolStripMenuItem, Me.PrinterSettingToolStripMenuItem})
        Me.TsmHelp.Name = "TsmHelp"
        Me.TsmHelp.Size = New System.Drawing.Size(54, 22)
        Me.TsmHelp.Text = "&Help"
        Me.TsmHelp.ToolTipText = "help"
        '
        'TsmThisForm
        '
        Me.TsmThisForm.Name = "TsmThisForm"
        Me.TsmThisForm.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.TsmThisForm.Size = New System.Drawing.Size(276, 22)
        Me.TsmThisForm.Text = "About PrineLia"
        Me.TsmThisForm.ToolTipText = "about prinelia"
        '
        'TsmCybezo
        '
        Me.TsmCybezo.Name = "TsmCybezo"
        Me.TsmCybezo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.TsmCybezo.Size = New System.Drawing.Size(276, 22)
        Me.TsmCybezo.Text = "Contact Cybezo"
        Me.TsmCybezo.ToolTipText = "contact cybezo"
        '
        'WeltaraToolStripMenuItem
        '
        Me.WeltaraToolStripMenuItem.Name = "WeltaraToolStripMenuItem"
        Me.WeltaraToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.WeltaraToolStripMenuItem.Text = "Weltara"
        Me.WeltaraToolStripMenuItem.ToolTipText = "weltara"
        '
        'PrinterSettingToolStripMenuItem
        '
        Me.PrinterSettingToolStripMenuItem.Name = "PrinterSettingToolStripMenuItem"
        Me.PrinterSettingToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.PrinterSettingToolStripMenuItem.Text = "Printer Setting"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(920, 623)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "mLab ONLINE - 19"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TsmPathology As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmCybezo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TsmPatientTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmLabReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CreateTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblUID As System.Windows.Forms.Label
    Friend WithEvents LblTime As System.Windows.Forms.Label
    Friend WithEvents WeltaraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsmThisForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FieldsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnChangePassword As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnLabEntry As System.Windows.Forms.Button
    Friend WithEvents BtnPathoCounter As System.Windows.Forms.Button
    Friend WithEvents BtnLabReports As System.Windows.Forms.Button
    Friend WithEvents LblPathocounter2 As System.Windows.Forms.Label
    Friend WithEvents LblLabEntry As System.Windows.Forms.Label
    Friend WithEvents LblLabReports As System.Windows.Forms.Label
    Friend WithEvents BtnListofReport As System.Windows.Forms.Button
    Friend WithEvents Lbllist2 As System.Windows.Forms.Label
    Friend WithEvents LblChangepassword1 As System.Windows.Forms.Label
    Friend WithEvents BtnNewTest As System.Windows.Forms.Button
    Friend WithEvents LblNewTest1 As System.Windows.Forms.Label
    Friend WithEvents BtnChemical As System.Windows.Forms.Button
    Friend WithEvents LblChemical2 As System.Windows.Forms.Label
    Friend WithEvents NewCultureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblLabentry2 As System.Windows.Forms.Label
    Friend WithEvents Lblchemical1 As System.Windows.Forms.Label
    Friend WithEvents LblLabReport2 As System.Windows.Forms.Label
    Friend WithEvents LblList1 As System.Windows.Forms.Label
    Friend WithEvents LblNewTest2 As System.Windows.Forms.Label
    Friend WithEvents LblPathocounter1 As System.Windows.Forms.Label
    Friend WithEvents PrinterSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotivatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateMotivatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotivatorPaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotivatorMatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToDoctorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnPaymentReport As System.Windows.Forms.Button
    Friend WithEvents BtnCreateMotivator As System.Windows.Forms.Button
    Friend WithEvents LblPaymentReport2 As System.Windows.Forms.Label
    Friend WithEvents LblDocReport1 As System.Windows.Forms.Label
    Friend WithEvents LblPaymentReport1 As System.Windows.Forms.Label
    Friend WithEvents LblDocReport2 As System.Windows.Forms.Label
    Friend WithEvents BtnDocReport As System.Windows.Forms.Button
    Friend WithEvents LblMatrix2 As System.Windows.Forms.Label
    Friend WithEvents LblMatrix1 As System.Windows.Forms.Label
    Friend WithEvents LblCreateMotivator2 As System.Windows.Forms.Label
    Friend WithEvents BtnMotivatorPayment As System.Windows.Forms.Button
    Friend WithEvents LblCreateMotivator1 As System.Windows.Forms.Label
    Friend WithEvents BtnMatrix As System.Windows.Forms.Button
    Friend WithEvents LblMotivatorPayment1 As System.Windows.Forms.Label
    Friend WithEvents LblMotivatorPayment2 As System.Windows.Forms.Label
    Friend WithEvents LblChangePassword2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
