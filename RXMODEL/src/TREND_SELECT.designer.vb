<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class trend_select
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MDIParent = MainForm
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
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents _Command1_9 As System.Windows.Forms.Button
	Public WithEvents _Command1_8 As System.Windows.Forms.Button
	Public WithEvents _Command1_7 As System.Windows.Forms.Button
	Public WithEvents _Command1_6 As System.Windows.Forms.Button
	Public WithEvents _Command1_5 As System.Windows.Forms.Button
	Public WithEvents _Command1_4 As System.Windows.Forms.Button
	Public WithEvents _Command1_3 As System.Windows.Forms.Button
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents TRENDS As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Spin1_0 As RXMODEL.SGSpin
	Friend WithEvents Spin1_1 As RXMODEL.SGSpin
	Friend WithEvents Spin1_2 As RXMODEL.SGSpin
	Friend WithEvents Spin1_3 As RXMODEL.SGSpin
	Friend WithEvents Spin1_4 As RXMODEL.SGSpin
	Friend WithEvents Spin1_5 As RXMODEL.SGSpin
	Friend WithEvents Spin1_6 As RXMODEL.SGSpin
	Friend WithEvents Spin1_7 As RXMODEL.SGSpin
	Friend WithEvents Spin1_8 As RXMODEL.SGSpin
	Friend WithEvents Spin1_9 As RXMODEL.SGSpin
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(trend_select))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.List1 = New System.Windows.Forms.ListBox
        Me._Command1_9 = New System.Windows.Forms.Button
        Me._Command1_8 = New System.Windows.Forms.Button
        Me._Command1_7 = New System.Windows.Forms.Button
        Me._Command1_6 = New System.Windows.Forms.Button
        Me._Command1_5 = New System.Windows.Forms.Button
        Me._Command1_4 = New System.Windows.Forms.Button
        Me._Command1_3 = New System.Windows.Forms.Button
        Me._Command1_2 = New System.Windows.Forms.Button
        Me._Command1_1 = New System.Windows.Forms.Button
        Me._Command1_0 = New System.Windows.Forms.Button
        Me.TRENDS = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Spin1_0 = New RXMODEL.SGSpin
        Me.Spin1_1 = New RXMODEL.SGSpin
        Me.Spin1_2 = New RXMODEL.SGSpin
        Me.Spin1_3 = New RXMODEL.SGSpin
        Me.Spin1_4 = New RXMODEL.SGSpin
        Me.Spin1_5 = New RXMODEL.SGSpin
        Me.Spin1_6 = New RXMODEL.SGSpin
        Me.Spin1_7 = New RXMODEL.SGSpin
        Me.Spin1_8 = New RXMODEL.SGSpin
        Me.Spin1_9 = New RXMODEL.SGSpin
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 14
        Me.List1.Location = New System.Drawing.Point(2, 20)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(215, 156)
        Me.List1.TabIndex = 21
        Me.List1.Visible = False
        '
        '_Command1_9
        '
        Me._Command1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_9, CType(9, Short))
        Me._Command1_9.Location = New System.Drawing.Point(202, 396)
        Me._Command1_9.Name = "_Command1_9"
        Me._Command1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_9.Size = New System.Drawing.Size(10, 13)
        Me._Command1_9.TabIndex = 19
        Me._Command1_9.UseVisualStyleBackColor = False
        '
        '_Command1_8
        '
        Me._Command1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_8, CType(8, Short))
        Me._Command1_8.Location = New System.Drawing.Point(202, 372)
        Me._Command1_8.Name = "_Command1_8"
        Me._Command1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_8.Size = New System.Drawing.Size(10, 13)
        Me._Command1_8.TabIndex = 18
        Me._Command1_8.UseVisualStyleBackColor = False
        '
        '_Command1_7
        '
        Me._Command1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_7, CType(7, Short))
        Me._Command1_7.Location = New System.Drawing.Point(202, 348)
        Me._Command1_7.Name = "_Command1_7"
        Me._Command1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_7.Size = New System.Drawing.Size(10, 13)
        Me._Command1_7.TabIndex = 17
        Me._Command1_7.UseVisualStyleBackColor = False
        '
        '_Command1_6
        '
        Me._Command1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_6, CType(6, Short))
        Me._Command1_6.Location = New System.Drawing.Point(202, 324)
        Me._Command1_6.Name = "_Command1_6"
        Me._Command1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_6.Size = New System.Drawing.Size(10, 13)
        Me._Command1_6.TabIndex = 16
        Me._Command1_6.UseVisualStyleBackColor = False
        '
        '_Command1_5
        '
        Me._Command1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_5, CType(5, Short))
        Me._Command1_5.Location = New System.Drawing.Point(202, 300)
        Me._Command1_5.Name = "_Command1_5"
        Me._Command1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_5.Size = New System.Drawing.Size(10, 13)
        Me._Command1_5.TabIndex = 15
        Me._Command1_5.UseVisualStyleBackColor = False
        '
        '_Command1_4
        '
        Me._Command1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_4, CType(4, Short))
        Me._Command1_4.Location = New System.Drawing.Point(202, 276)
        Me._Command1_4.Name = "_Command1_4"
        Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_4.Size = New System.Drawing.Size(10, 13)
        Me._Command1_4.TabIndex = 14
        Me._Command1_4.UseVisualStyleBackColor = False
        '
        '_Command1_3
        '
        Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
        Me._Command1_3.Location = New System.Drawing.Point(202, 252)
        Me._Command1_3.Name = "_Command1_3"
        Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_3.Size = New System.Drawing.Size(10, 13)
        Me._Command1_3.TabIndex = 13
        Me._Command1_3.UseVisualStyleBackColor = False
        '
        '_Command1_2
        '
        Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
        Me._Command1_2.Location = New System.Drawing.Point(202, 228)
        Me._Command1_2.Name = "_Command1_2"
        Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_2.Size = New System.Drawing.Size(10, 13)
        Me._Command1_2.TabIndex = 12
        Me._Command1_2.UseVisualStyleBackColor = False
        '
        '_Command1_1
        '
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
        Me._Command1_1.Location = New System.Drawing.Point(202, 204)
        Me._Command1_1.Name = "_Command1_1"
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.Size = New System.Drawing.Size(10, 13)
        Me._Command1_1.TabIndex = 11
        Me._Command1_1.UseVisualStyleBackColor = False
        '
        '_Command1_0
        '
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
        Me._Command1_0.Location = New System.Drawing.Point(202, 180)
        Me._Command1_0.Name = "_Command1_0"
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.Size = New System.Drawing.Size(10, 13)
        Me._Command1_0.TabIndex = 10
        Me._Command1_0.UseVisualStyleBackColor = False
        '
        'TRENDS
        '
        Me.TRENDS.BackColor = System.Drawing.SystemColors.Window
        Me.TRENDS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TRENDS.Cursor = System.Windows.Forms.Cursors.Default
        Me.TRENDS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRENDS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TRENDS.Location = New System.Drawing.Point(2, 4)
        Me.TRENDS.Name = "TRENDS"
        Me.TRENDS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TRENDS.Size = New System.Drawing.Size(215, 15)
        Me.TRENDS.TabIndex = 20
        Me.TRENDS.Text = "  Trends"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Black
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(22, 394)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(177, 23)
        Me._Label1_9.TabIndex = 4
        Me._Label1_9.Text = "Label1"
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Black
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(22, 370)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(177, 23)
        Me._Label1_8.TabIndex = 5
        Me._Label1_8.Text = "Label1"
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Black
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(22, 346)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(177, 23)
        Me._Label1_7.TabIndex = 6
        Me._Label1_7.Text = "Label1"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Black
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(22, 322)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(177, 23)
        Me._Label1_6.TabIndex = 7
        Me._Label1_6.Text = "Label1"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Black
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(22, 298)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(177, 23)
        Me._Label1_5.TabIndex = 8
        Me._Label1_5.Text = "Label1"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Black
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(22, 274)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(177, 23)
        Me._Label1_4.TabIndex = 9
        Me._Label1_4.Text = "Label1"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Black
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(22, 250)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(177, 23)
        Me._Label1_3.TabIndex = 3
        Me._Label1_3.Text = "Label1"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Black
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(22, 226)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(177, 23)
        Me._Label1_2.TabIndex = 2
        Me._Label1_2.Text = "Label1"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Black
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(22, 202)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(177, 23)
        Me._Label1_1.TabIndex = 1
        Me._Label1_1.Text = "Label1"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Black
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(22, 178)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(177, 23)
        Me._Label1_0.TabIndex = 0
        Me._Label1_0.Text = "Label1"
        '
        'Spin1_0
        '
        Me.Spin1_0.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_0.BackgroundImage = CType(resources.GetObject("Spin1_0.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_0.Location = New System.Drawing.Point(8, 178)
        Me.Spin1_0.Name = "Spin1_0"
        Me.Spin1_0.RepeatsInMilliseconds = 0.0!
        Me.Spin1_0.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_0.TabIndex = 32
        '
        'Spin1_1
        '
        Me.Spin1_1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_1.BackgroundImage = CType(resources.GetObject("Spin1_1.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_1.Location = New System.Drawing.Point(8, 202)
        Me.Spin1_1.Name = "Spin1_1"
        Me.Spin1_1.RepeatsInMilliseconds = 0.0!
        Me.Spin1_1.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_1.TabIndex = 33
        '
        'Spin1_2
        '
        Me.Spin1_2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_2.BackgroundImage = CType(resources.GetObject("Spin1_2.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_2.Location = New System.Drawing.Point(8, 226)
        Me.Spin1_2.Name = "Spin1_2"
        Me.Spin1_2.RepeatsInMilliseconds = 0.0!
        Me.Spin1_2.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_2.TabIndex = 34
        '
        'Spin1_3
        '
        Me.Spin1_3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_3.BackgroundImage = CType(resources.GetObject("Spin1_3.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_3.Location = New System.Drawing.Point(8, 250)
        Me.Spin1_3.Name = "Spin1_3"
        Me.Spin1_3.RepeatsInMilliseconds = 0.0!
        Me.Spin1_3.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_3.TabIndex = 35
        '
        'Spin1_4
        '
        Me.Spin1_4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_4.BackgroundImage = CType(resources.GetObject("Spin1_4.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_4.Location = New System.Drawing.Point(8, 274)
        Me.Spin1_4.Name = "Spin1_4"
        Me.Spin1_4.RepeatsInMilliseconds = 0.0!
        Me.Spin1_4.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_4.TabIndex = 36
        '
        'Spin1_5
        '
        Me.Spin1_5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_5.BackgroundImage = CType(resources.GetObject("Spin1_5.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_5.Location = New System.Drawing.Point(8, 298)
        Me.Spin1_5.Name = "Spin1_5"
        Me.Spin1_5.RepeatsInMilliseconds = 0.0!
        Me.Spin1_5.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_5.TabIndex = 37
        '
        'Spin1_6
        '
        Me.Spin1_6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_6.BackgroundImage = CType(resources.GetObject("Spin1_6.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_6.Location = New System.Drawing.Point(8, 322)
        Me.Spin1_6.Name = "Spin1_6"
        Me.Spin1_6.RepeatsInMilliseconds = 0.0!
        Me.Spin1_6.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_6.TabIndex = 38
        '
        'Spin1_7
        '
        Me.Spin1_7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_7.BackgroundImage = CType(resources.GetObject("Spin1_7.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_7.Location = New System.Drawing.Point(8, 346)
        Me.Spin1_7.Name = "Spin1_7"
        Me.Spin1_7.RepeatsInMilliseconds = 0.0!
        Me.Spin1_7.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_7.TabIndex = 39
        '
        'Spin1_8
        '
        Me.Spin1_8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_8.BackgroundImage = CType(resources.GetObject("Spin1_8.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_8.Location = New System.Drawing.Point(8, 370)
        Me.Spin1_8.Name = "Spin1_8"
        Me.Spin1_8.RepeatsInMilliseconds = 0.0!
        Me.Spin1_8.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_8.TabIndex = 40
        '
        'Spin1_9
        '
        Me.Spin1_9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Spin1_9.BackgroundImage = CType(resources.GetObject("Spin1_9.BackgroundImage"), System.Drawing.Image)
        Me.Spin1_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Spin1_9.Location = New System.Drawing.Point(8, 394)
        Me.Spin1_9.Name = "Spin1_9"
        Me.Spin1_9.RepeatsInMilliseconds = 0.0!
        Me.Spin1_9.Size = New System.Drawing.Size(14, 23)
        Me.Spin1_9.TabIndex = 41
        '
        'trend_select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(219, 425)
        Me.Controls.Add(Me.Spin1_9)
        Me.Controls.Add(Me.Spin1_8)
        Me.Controls.Add(Me.Spin1_7)
        Me.Controls.Add(Me.Spin1_6)
        Me.Controls.Add(Me.Spin1_5)
        Me.Controls.Add(Me.Spin1_4)
        Me.Controls.Add(Me.Spin1_3)
        Me.Controls.Add(Me.Spin1_2)
        Me.Controls.Add(Me.Spin1_1)
        Me.Controls.Add(Me.Spin1_0)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me._Command1_9)
        Me.Controls.Add(Me._Command1_8)
        Me.Controls.Add(Me._Command1_7)
        Me.Controls.Add(Me._Command1_6)
        Me.Controls.Add(Me._Command1_5)
        Me.Controls.Add(Me._Command1_4)
        Me.Controls.Add(Me._Command1_3)
        Me.Controls.Add(Me._Command1_2)
        Me.Controls.Add(Me._Command1_1)
        Me.Controls.Add(Me._Command1_0)
        Me.Controls.Add(Me.TRENDS)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(41, 14)
        Me.MaximizeBox = False
        Me.Name = "trend_select"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Trends"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
