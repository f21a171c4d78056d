<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMHELP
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
        Dim Node8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("User Creation")
        Dim Node9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Login")
        Dim Node10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Change Password")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Login", New System.Windows.Forms.TreeNode() {Node8, Node9, Node10})
        Dim Node11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shortcuts")
        Dim Node12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Interface")
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main Windows", New System.Windows.Forms.TreeNode() {Node11, Node12})
        Dim Node14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Test Master")
        Dim Node15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Field Master")
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Masters", New System.Windows.Forms.TreeNode() {Node14, Node15})
        Dim Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Test Entry")
        Dim Node16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main Entry")
        Dim Node17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Linked Entry")
        Dim Node4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Test Report", New System.Windows.Forms.TreeNode() {Node16, Node17})
        Dim Node18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Record of Reports")
        Dim Node19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Test Counter")
        Dim Node5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Records", New System.Windows.Forms.TreeNode() {Node18, Node19})
        Dim Node34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Asiatic Fluid")
        Dim Node35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Plural Fluid")
        Dim Node36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cerebro Spinal Fluid")
        Dim Node37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Seminal Fluid")
        Dim Node38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Urine")
        Dim Node39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stool")
        Dim Node40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bone Marrow")
        Dim Node20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Examinations", New System.Windows.Forms.TreeNode() {Node34, Node35, Node36, Node37, Node38, Node39, Node40})
        Dim Node41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Entry")
        Dim Node42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Changing Chemical")
        Dim Node21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cultures", New System.Windows.Forms.TreeNode() {Node41, Node42})
        Dim Node22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Blood Grouping")
        Dim Node23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bilirubin")
        Dim Node24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Complete Blood Count (CBC)")
        Dim Node25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ESR")
        Dim Node26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lever Function Test (LFT)")
        Dim Node27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lipid Profile")
        Dim Node28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prothombine Time")
        Dim Node29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("T3,T4,TSH")
        Dim Node30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Total Protein Count")
        Dim Node31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Widal")
        Dim Node32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Defferential Blood Count (DLC)")
        Dim Node33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chooshing Fields")
        Dim Node6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tests", New System.Windows.Forms.TreeNode() {Node20, Node21, Node22, Node23, Node24, Node25, Node26, Node27, Node28, Node29, Node30, Node31, Node32, Node33})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMHELP))
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.rtb1 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(12, 12)
        Me.TreeView1.Name = "TreeView1"
        Node8.ForeColor = System.Drawing.Color.Black
        Node8.Name = "Node8"
        Node8.Text = "User Creation"
        Node9.Name = "Node9"
        Node9.Text = "Login"
        Node10.Name = "Node10"
        Node10.Text = "Change Password"
        Node0.Name = "Node0"
        Node0.Text = "Login"
        Node11.Name = "Node11"
        Node11.Text = "Shortcuts"
        Node12.Name = "Node12"
        Node12.Text = "Interface"
        Node1.Name = "Node1"
        Node1.Text = "Main Windows"
        Node14.Name = "Node14"
        Node14.Text = "Test Master"
        Node15.Name = "Node15"
        Node15.Text = "Field Master"
        Node2.Name = "Node2"
        Node2.Text = "Masters"
        Node3.Name = "Node3"
        Node3.Text = "Test Entry"
        Node16.Name = "Node16"
        Node16.Text = "Main Entry"
        Node17.Name = "Node17"
        Node17.Text = "Linked Entry"
        Node4.Name = "Node4"
        Node4.Text = "Test Report"
        Node18.Name = "Node18"
        Node18.Text = "Record of Reports"
        Node19.Name = "Node19"
        Node19.Text = "Test Counter"
        Node5.Name = "Node5"
        Node5.Text = "Records"
        Node34.Name = "Node34"
        Node34.Text = "Asiatic Fluid"
        Node35.Name = "Node35"
        Node35.Text = "Plural Fluid"
        Node36.Name = "Node36"
        Node36.Text = "Cerebro Spinal Fluid"
        Node37.Name = "Node37"
        Node37.Text = "Seminal Fluid"
        Node38.Name = "Node38"
        Node38.Text = "Urine"
        Node39.Name = "Node39"
        Node39.Text = "Stool"
        Node40.Name = "Node40"
        Node40.Text = "Bone Marrow"
        Node20.Name = "Node20"
        Node20.Text = "Examinations"
        Node41.Name = "Node41"
        Node41.Text = "Entry"
        Node42.Name = "Node42"
        Node42.Text = "Changing Chemical"
        Node21.Name = "Node21"
        Node21.Text = "Cultures"
        Node22.Name = "Node22"
        Node22.Text = "Blood Grouping"
        Node23.Name = "Node23"
        Node23.Text = "Bilirubin"
        Node24.Name = "Node24"
        Node24.Text = "Complete Blood Count (CBC)"
        Node25.Name = "Node25"
        Node25.Text = "ESR"
        Node26.Name = "Node26"
        Node26.Text = "Lever Function Test (LFT)"
        Node27.Name = "Node27"
        Node27.Text = "Lipid Profile"
        Node28.Name = "Node28"
        Node28.Text = "Prothombine Time"
        Node29.Name = "Node29"
        Node29.Text = "T3,T4,TSH"
        Node30.Name = "Node30"
        Node30.Text = "Total Protein Count"
        Node31.Name = "Node31"
        Node31.Text = "Widal"
        Node32.Name = "Node32"
        Node32.Text = "Defferential Blood Count (DLC)"
        Node33.Name = "Node33"
        Node33.Text = "Chooshing Fields"
        Node6.Name = "Node6"
        Node6.Text = "Tests"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0, Node1, Node2, Node3, Node4, Node5, Node6})
        Me.TreeView1.Size = New System.Drawing.Size(225, 527)
        Me.TreeView1.TabIndex = 1
        '
        'rtb1
        '
        Me.rtb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb1.Location = New System.Drawing.Point(243, 12)
        Me.rtb1.Name = "rtb1"
        Me.rtb1.Size = New System.Drawing.Size(340, 527)
        Me.rtb1.TabIndex = 3
        Me.rtb1.Text = ""
        '
        'FRMHELP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(595, 551)
        Me.Controls.Add(Me.rtb1)
        Me.Controls.Add(Me.TreeView1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FRMHELP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HELP"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents rtb1 As System.Windows.Forms.RichTextBox
End Class
