<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class deaer_L_CTRL
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = MainForm
        MainForm.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _Command2_4 As System.Windows.Forms.Button
	Public WithEvents _Command2_1 As System.Windows.Forms.Button
	Public WithEvents _Command2_2 As System.Windows.Forms.Button
	Public WithEvents _Command2_3 As System.Windows.Forms.Button
	Public WithEvents _Command2_5 As System.Windows.Forms.Button
	Public WithEvents _Command2_0 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Shape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Image4_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image4_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image3_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image3_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image3_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Shape3_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label9_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_6 As System.Windows.Forms.Label
	Public WithEvents _Label4_3 As System.Windows.Forms.Label
	Public WithEvents _Label4_2 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_5 As System.Windows.Forms.Label
	Public WithEvents _Label4_4 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents _Image2_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Image2_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Image2_3 As System.Windows.Forms.PictureBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Image2_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image2_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image2_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Command2 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image3 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image4 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Shape3 As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deaer_L_CTRL))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Shape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Shape3_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Command2_4 = New System.Windows.Forms.Button
        Me._Command2_1 = New System.Windows.Forms.Button
        Me._Command2_2 = New System.Windows.Forms.Button
        Me._Command2_3 = New System.Windows.Forms.Button
        Me._Command2_5 = New System.Windows.Forms.Button
        Me._Command2_0 = New System.Windows.Forms.Button
        Me._Command1_1 = New System.Windows.Forms.Button
        Me._Command1_0 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me._Image4_1 = New System.Windows.Forms.PictureBox
        Me._Image4_0 = New System.Windows.Forms.PictureBox
        Me._Image3_2 = New System.Windows.Forms.PictureBox
        Me._Image3_1 = New System.Windows.Forms.PictureBox
        Me._Image3_0 = New System.Windows.Forms.PictureBox
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label4_6 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_5 = New System.Windows.Forms.Label
        Me._Label4_4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._Image2_5 = New System.Windows.Forms.PictureBox
        Me._Image2_4 = New System.Windows.Forms.PictureBox
        Me._Image2_3 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Image2_2 = New System.Windows.Forms.PictureBox
        Me._Image2_1 = New System.Windows.Forms.PictureBox
        Me._Image2_0 = New System.Windows.Forms.PictureBox
        Me._Image1_1 = New System.Windows.Forms.PictureBox
        Me._Image1_0 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command2 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image3 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image4 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Shape3 = New RectangleShapeArray(Me.components)
        Me.Spin1 = New SGSpin
        Me.Spin2 = New SGSpin
        Me.Spin3 = New SGSpin
        CType(Me._Image4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shape3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape4, Me._Shape3_1, Me.Shape2, Me.Shape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(415, 227)
        Me.ShapeContainer1.TabIndex = 55
        Me.ShapeContainer1.TabStop = False
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.SystemColors.Window
        Me.Shape4.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape4.FillColor = System.Drawing.Color.Black
        Me.Shape4.Location = New System.Drawing.Point(210, 162)
        Me.Shape4.Name = "Shape4"
        Me.Shape4.Size = New System.Drawing.Size(203, 59)
        '
        '_Shape3_1
        '
        Me._Shape3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Shape3_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Shape3_1.FillColor = System.Drawing.Color.Black
        Me._Shape3_1.Location = New System.Drawing.Point(2, 2)
        Me._Shape3_1.Name = "_Shape3_1"
        Me._Shape3_1.Size = New System.Drawing.Size(203, 55)
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.SystemColors.Window
        Me.Shape2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape2.FillColor = System.Drawing.Color.Black
        Me.Shape2.Location = New System.Drawing.Point(210, 2)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(203, 157)
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.Window
        Me.Shape1.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape1.FillColor = System.Drawing.Color.Black
        Me.Shape1.Location = New System.Drawing.Point(2, 92)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(203, 129)
        '
        '_Command2_4
        '
        Me._Command2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.SetIndex(Me._Command2_4, CType(4, Short))
        Me._Command2_4.Location = New System.Drawing.Point(144, 22)
        Me._Command2_4.Name = "_Command2_4"
        Me._Command2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_4.Size = New System.Drawing.Size(10, 13)
        Me._Command2_4.TabIndex = 23
        Me._Command2_4.UseVisualStyleBackColor = False
        '
        '_Command2_1
        '
        Me._Command2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.SetIndex(Me._Command2_1, CType(1, Short))
        Me._Command2_1.Location = New System.Drawing.Point(18, 38)
        Me._Command2_1.Name = "_Command2_1"
        Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_1.Size = New System.Drawing.Size(10, 13)
        Me._Command2_1.TabIndex = 24
        Me._Command2_1.UseVisualStyleBackColor = False
        '
        '_Command2_2
        '
        Me._Command2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.SetIndex(Me._Command2_2, CType(2, Short))
        Me._Command2_2.Location = New System.Drawing.Point(80, 22)
        Me._Command2_2.Name = "_Command2_2"
        Me._Command2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_2.Size = New System.Drawing.Size(10, 13)
        Me._Command2_2.TabIndex = 25
        Me._Command2_2.UseVisualStyleBackColor = False
        '
        '_Command2_3
        '
        Me._Command2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.SetIndex(Me._Command2_3, CType(3, Short))
        Me._Command2_3.Location = New System.Drawing.Point(80, 38)
        Me._Command2_3.Name = "_Command2_3"
        Me._Command2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_3.Size = New System.Drawing.Size(10, 13)
        Me._Command2_3.TabIndex = 26
        Me._Command2_3.UseVisualStyleBackColor = False
        '
        '_Command2_5
        '
        Me._Command2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.SetIndex(Me._Command2_5, CType(5, Short))
        Me._Command2_5.Location = New System.Drawing.Point(144, 38)
        Me._Command2_5.Name = "_Command2_5"
        Me._Command2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_5.Size = New System.Drawing.Size(10, 13)
        Me._Command2_5.TabIndex = 5
        Me._Command2_5.UseVisualStyleBackColor = False
        '
        '_Command2_0
        '
        Me._Command2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.SetIndex(Me._Command2_0, CType(0, Short))
        Me._Command2_0.Location = New System.Drawing.Point(18, 22)
        Me._Command2_0.Name = "_Command2_0"
        Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_0.Size = New System.Drawing.Size(10, 13)
        Me._Command2_0.TabIndex = 36
        Me._Command2_0.UseVisualStyleBackColor = False
        '
        '_Command1_1
        '
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
        Me._Command1_1.Location = New System.Drawing.Point(74, 122)
        Me._Command1_1.Name = "_Command1_1"
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.Size = New System.Drawing.Size(20, 20)
        Me._Command1_1.TabIndex = 10
        Me._Command1_1.Text = "A"
        Me._Command1_1.UseVisualStyleBackColor = False
        '
        '_Command1_0
        '
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
        Me._Command1_0.Location = New System.Drawing.Point(8, 122)
        Me._Command1_0.Name = "_Command1_0"
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.Size = New System.Drawing.Size(20, 20)
        Me._Command1_0.TabIndex = 0
        Me._Command1_0.Text = "M"
        Me._Command1_0.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(214, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(43, 16)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "DA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(214, 177)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(43, 28)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Steam Drum"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Black
        Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(258, 202)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(55, 17)
        Me._Label1_11.TabIndex = 39
        Me._Label1_11.Text = "---"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 182)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(92, 16)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "DA Flow Valve"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Black
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(26, 200)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(58, 17)
        Me._Label1_0.TabIndex = 37
        Me._Label1_0.Text = "---"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(87, 33)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "DA Level Control"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Image4_1
        '
        Me._Image4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_1.Image = CType(resources.GetObject("_Image4_1.Image"), System.Drawing.Image)
        Me.Image4.SetIndex(Me._Image4_1, CType(1, Short))
        Me._Image4_1.Location = New System.Drawing.Point(338, 80)
        Me._Image4_1.Name = "_Image4_1"
        Me._Image4_1.Size = New System.Drawing.Size(62, 22)
        Me._Image4_1.TabIndex = 42
        Me._Image4_1.TabStop = False
        '
        '_Image4_0
        '
        Me._Image4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_0.Image = CType(resources.GetObject("_Image4_0.Image"), System.Drawing.Image)
        Me.Image4.SetIndex(Me._Image4_0, CType(0, Short))
        Me._Image4_0.Location = New System.Drawing.Point(338, 4)
        Me._Image4_0.Name = "_Image4_0"
        Me._Image4_0.Size = New System.Drawing.Size(62, 22)
        Me._Image4_0.TabIndex = 43
        Me._Image4_0.TabStop = False
        '
        '_Image3_2
        '
        Me._Image3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_2.Image = CType(resources.GetObject("_Image3_2.Image"), System.Drawing.Image)
        Me.Image3.SetIndex(Me._Image3_2, CType(2, Short))
        Me._Image3_2.Location = New System.Drawing.Point(266, 268)
        Me._Image3_2.Name = "_Image3_2"
        Me._Image3_2.Size = New System.Drawing.Size(62, 22)
        Me._Image3_2.TabIndex = 44
        Me._Image3_2.TabStop = False
        Me._Image3_2.Visible = False
        '
        '_Image3_1
        '
        Me._Image3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_1.Image = CType(resources.GetObject("_Image3_1.Image"), System.Drawing.Image)
        Me.Image3.SetIndex(Me._Image3_1, CType(1, Short))
        Me._Image3_1.Location = New System.Drawing.Point(266, 248)
        Me._Image3_1.Name = "_Image3_1"
        Me._Image3_1.Size = New System.Drawing.Size(62, 22)
        Me._Image3_1.TabIndex = 45
        Me._Image3_1.TabStop = False
        Me._Image3_1.Visible = False
        '
        '_Image3_0
        '
        Me._Image3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_0.Image = CType(resources.GetObject("_Image3_0.Image"), System.Drawing.Image)
        Me.Image3.SetIndex(Me._Image3_0, CType(0, Short))
        Me._Image3_0.Location = New System.Drawing.Point(266, 226)
        Me._Image3_0.Name = "_Image3_0"
        Me._Image3_0.Size = New System.Drawing.Size(62, 22)
        Me._Image3_0.TabIndex = 46
        Me._Image3_0.TabStop = False
        Me._Image3_0.Visible = False
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(6, 2)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(188, 16)
        Me._Label1_10.TabIndex = 27
        Me._Label1_10.Text = "CONDENSATE PUMPS"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.Color.Black
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_1.ForeColor = System.Drawing.Color.Red
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Location = New System.Drawing.Point(338, 192)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(55, 17)
        Me._Label9_1.TabIndex = 28
        Me._Label9_1.Text = "---"
        Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(320, 164)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(89, 28)
        Me._Label2_1.TabIndex = 29
        Me._Label2_1.Text = "CONDENSATE FLOW"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_6
        '
        Me._Label4_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_6.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_6.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
        Me._Label4_6.Location = New System.Drawing.Point(156, 38)
        Me._Label4_6.Name = "_Label4_6"
        Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_6.Size = New System.Drawing.Size(25, 14)
        Me._Label4_6.TabIndex = 35
        Me._Label4_6.Text = "OFF"
        Me._Label4_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(92, 22)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(25, 14)
        Me._Label4_3.TabIndex = 34
        Me._Label4_3.Text = "ON"
        Me._Label4_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(30, 38)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(25, 14)
        Me._Label4_2.TabIndex = 33
        Me._Label4_2.Text = "OFF"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(30, 22)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(25, 14)
        Me._Label4_1.TabIndex = 32
        Me._Label4_1.Text = "ON"
        Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_5
        '
        Me._Label4_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_5.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
        Me._Label4_5.Location = New System.Drawing.Point(156, 22)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(25, 14)
        Me._Label4_5.TabIndex = 31
        Me._Label4_5.Text = "ON"
        Me._Label4_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("Corbel", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_4.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        Me._Label4_4.Location = New System.Drawing.Point(92, 38)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(25, 14)
        Me._Label4_4.TabIndex = 30
        Me._Label4_4.Text = "OFF"
        Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(122, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 33)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "HOTWELL LEVEL"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Black
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(130, 205)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(58, 17)
        Me._Label1_9.TabIndex = 21
        Me._Label1_9.Text = "---"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Black
        Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(258, 178)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(55, 17)
        Me._Label1_8.TabIndex = 20
        Me._Label1_8.Text = "---"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Black
        Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(302, 122)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(47, 17)
        Me._Label1_7.TabIndex = 19
        Me._Label1_7.Text = "---"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(216, 161)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "CONDUCTIVITY"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Black
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(302, 46)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(47, 17)
        Me._Label1_6.TabIndex = 17
        Me._Label1_6.Text = "---"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Black
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(302, 104)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(47, 17)
        Me._Label1_5.TabIndex = 16
        Me._Label1_5.Text = "---"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Black
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(302, 28)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(47, 17)
        Me._Label1_4.TabIndex = 15
        Me._Label1_4.Text = "---"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(188, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(229, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "IN              OUT             REGENERATE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Image2_5
        '
        Me._Image2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_5.Image = CType(resources.GetObject("_Image2_5.Image"), System.Drawing.Image)
        Me.Image2.SetIndex(Me._Image2_5, CType(5, Short))
        Me._Image2_5.Location = New System.Drawing.Point(352, 104)
        Me._Image2_5.Name = "_Image2_5"
        Me._Image2_5.Size = New System.Drawing.Size(32, 32)
        Me._Image2_5.TabIndex = 47
        Me._Image2_5.TabStop = False
        '
        '_Image2_4
        '
        Me._Image2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_4.Image = CType(resources.GetObject("_Image2_4.Image"), System.Drawing.Image)
        Me.Image2.SetIndex(Me._Image2_4, CType(4, Short))
        Me._Image2_4.Location = New System.Drawing.Point(268, 108)
        Me._Image2_4.Name = "_Image2_4"
        Me._Image2_4.Size = New System.Drawing.Size(32, 32)
        Me._Image2_4.TabIndex = 48
        Me._Image2_4.TabStop = False
        '
        '_Image2_3
        '
        Me._Image2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_3.Image = CType(resources.GetObject("_Image2_3.Image"), System.Drawing.Image)
        Me.Image2.SetIndex(Me._Image2_3, CType(3, Short))
        Me._Image2_3.Location = New System.Drawing.Point(220, 108)
        Me._Image2_3.Name = "_Image2_3"
        Me._Image2_3.Size = New System.Drawing.Size(32, 32)
        Me._Image2_3.TabIndex = 49
        Me._Image2_3.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(222, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 14)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "POLISHER -2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(188, 64)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(229, 16)
        Me._Label4_0.TabIndex = 12
        Me._Label4_0.Text = "IN              OUT             REGENERATE"
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Image2_2
        '
        Me._Image2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_2.Image = CType(resources.GetObject("_Image2_2.Image"), System.Drawing.Image)
        Me.Image2.SetIndex(Me._Image2_2, CType(2, Short))
        Me._Image2_2.Location = New System.Drawing.Point(352, 30)
        Me._Image2_2.Name = "_Image2_2"
        Me._Image2_2.Size = New System.Drawing.Size(32, 32)
        Me._Image2_2.TabIndex = 50
        Me._Image2_2.TabStop = False
        '
        '_Image2_1
        '
        Me._Image2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_1.Image = CType(resources.GetObject("_Image2_1.Image"), System.Drawing.Image)
        Me.Image2.SetIndex(Me._Image2_1, CType(1, Short))
        Me._Image2_1.Location = New System.Drawing.Point(268, 30)
        Me._Image2_1.Name = "_Image2_1"
        Me._Image2_1.Size = New System.Drawing.Size(32, 32)
        Me._Image2_1.TabIndex = 51
        Me._Image2_1.TabStop = False
        '
        '_Image2_0
        '
        Me._Image2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_0.Image = CType(resources.GetObject("_Image2_0.Image"), System.Drawing.Image)
        Me.Image2.SetIndex(Me._Image2_0, CType(0, Short))
        Me._Image2_0.Location = New System.Drawing.Point(220, 30)
        Me._Image2_0.Name = "_Image2_0"
        Me._Image2_0.Size = New System.Drawing.Size(32, 32)
        Me._Image2_0.TabIndex = 52
        Me._Image2_0.TabStop = False
        '
        '_Image1_1
        '
        Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
        Me._Image1_1.Location = New System.Drawing.Point(90, 224)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(32, 32)
        Me._Image1_1.TabIndex = 53
        Me._Image1_1.TabStop = False
        Me._Image1_1.Visible = False
        '
        '_Image1_0
        '
        Me._Image1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
        Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
        Me._Image1_0.Location = New System.Drawing.Point(52, 224)
        Me._Image1_0.Name = "_Image1_0"
        Me._Image1_0.Size = New System.Drawing.Size(32, 32)
        Me._Image1_0.TabIndex = 54
        Me._Image1_0.TabStop = False
        Me._Image1_0.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(222, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 14)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "POLISHER -1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Red
        Me._Label2_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(30, 124)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(43, 17)
        Me._Label2_0.TabIndex = 4
        Me._Label2_0.Text = "AUTO"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Black
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(130, 154)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(58, 17)
        Me._Label1_3.TabIndex = 1
        Me._Label1_3.Text = "---"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Black
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(26, 160)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(58, 17)
        Me._Label1_2.TabIndex = 2
        Me._Label1_2.Text = "---"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Black
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.Color.Red
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(130, 112)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(58, 17)
        Me._Label1_1.TabIndex = 3
        Me._Label1_1.Text = "---"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(110, 94)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(89, 16)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "DA DRAIN VLV"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(8, 144)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "DA Lvl Setpoint"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(122, 136)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(66, 16)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "DA LEVEL"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Spin1
        '
        Me.Spin1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1.BackgroundImage = CType(resources.GetObject("Spin1.BackgroundImage"), System.Drawing.Image)
        Me.Spin1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1.Location = New System.Drawing.Point(10, 198)
        Me.Spin1.Name = "Spin1"
        Me.Spin1.RepeatsInMilliseconds = 0
        Me.Spin1.Size = New System.Drawing.Size(13, 21)
        Me.Spin1.TabIndex = 59
        '
        'Spin2
        '
        Me.Spin2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin2.BackgroundImage = CType(resources.GetObject("Spin2.BackgroundImage"), System.Drawing.Image)
        Me.Spin2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin2.Location = New System.Drawing.Point(112, 110)
        Me.Spin2.Name = "Spin2"
        Me.Spin2.RepeatsInMilliseconds = 0
        Me.Spin2.Size = New System.Drawing.Size(13, 21)
        Me.Spin2.TabIndex = 60
        '
        'Spin3
        '
        Me.Spin3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin3.BackgroundImage = CType(resources.GetObject("Spin3.BackgroundImage"), System.Drawing.Image)
        Me.Spin3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin3.Location = New System.Drawing.Point(10, 162)
        Me.Spin3.Name = "Spin3"
        Me.Spin3.RepeatsInMilliseconds = 0
        Me.Spin3.Size = New System.Drawing.Size(14, 21)
        Me.Spin3.TabIndex = 61
        '
        'deaer_L_CTRL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(415, 227)
        Me.Controls.Add(Me.Spin3)
        Me.Controls.Add(Me.Spin1)
        Me.Controls.Add(Me.Spin2)
        Me.Controls.Add(Me._Command2_4)
        Me.Controls.Add(Me._Command2_1)
        Me.Controls.Add(Me._Command2_2)
        Me.Controls.Add(Me._Command2_3)
        Me.Controls.Add(Me._Command2_5)
        Me.Controls.Add(Me._Command2_0)
        Me.Controls.Add(Me._Command1_1)
        Me.Controls.Add(Me._Command1_0)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me._Image4_1)
        Me.Controls.Add(Me._Image4_0)
        Me.Controls.Add(Me._Image3_2)
        Me.Controls.Add(Me._Image3_1)
        Me.Controls.Add(Me._Image3_0)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label9_1)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label4_6)
        Me.Controls.Add(Me._Label4_3)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label4_5)
        Me.Controls.Add(Me._Label4_4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me._Image2_5)
        Me.Controls.Add(Me._Image2_4)
        Me.Controls.Add(Me._Image2_3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Image2_2)
        Me.Controls.Add(Me._Image2_1)
        Me.Controls.Add(Me._Image2_0)
        Me.Controls.Add(Me._Image1_1)
        Me.Controls.Add(Me._Image1_0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(80, 77)
        Me.MaximizeBox = False
        Me.Name = "deaer_L_CTRL"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Condensate System Control"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me._Image4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shape3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Spin1 As RXMODEL.SGSpin
    Friend WithEvents Spin2 As RXMODEL.SGSpin
    Friend WithEvents Spin3 As RXMODEL.SGSpin
#End Region
End Class
