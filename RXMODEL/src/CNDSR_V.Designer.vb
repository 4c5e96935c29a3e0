<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class cndsr_v
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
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
	Public WithEvents _Command4_0 As System.Windows.Forms.Button
	Public WithEvents _Command4_1 As System.Windows.Forms.Button
	Public WithEvents _Command5_0 As System.Windows.Forms.Button
	Public WithEvents _Command5_1 As System.Windows.Forms.Button
	Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents _Label10_2 As System.Windows.Forms.Label
	Public WithEvents _Label10_1 As System.Windows.Forms.Label
	Public WithEvents _Label10_0 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents _Label4_21 As System.Windows.Forms.Label
	Public WithEvents _Label4_20 As System.Windows.Forms.Label
	Public WithEvents _Label4_19 As System.Windows.Forms.Label
	Public WithEvents _Label4_18 As System.Windows.Forms.Label
	Public WithEvents Command4 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command5 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cndsr_v))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Command4_0 = New System.Windows.Forms.Button
        Me._Command4_1 = New System.Windows.Forms.Button
        Me._Command5_0 = New System.Windows.Forms.Button
        Me._Command5_1 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me._Label10_2 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me._Label4_21 = New System.Windows.Forms.Label
        Me._Label4_20 = New System.Windows.Forms.Label
        Me._Label4_19 = New System.Windows.Forms.Label
        Me._Label4_18 = New System.Windows.Forms.Label
        Me.Command4 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command5 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(199, 117)
        Me.ShapeContainer1.TabIndex = 16
        Me.ShapeContainer1.TabStop = False
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.SystemColors.Window
        Me.Shape2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape2.FillColor = System.Drawing.Color.Black
        Me.Shape2.Location = New System.Drawing.Point(10, 55)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(59, 60)
        '
        '_Command4_0
        '
        Me._Command4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.SetIndex(Me._Command4_0, CType(0, Short))
        Me._Command4_0.Location = New System.Drawing.Point(86, 28)
        Me._Command4_0.Name = "_Command4_0"
        Me._Command4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command4_0.Size = New System.Drawing.Size(10, 13)
        Me._Command4_0.TabIndex = 3
        Me._Command4_0.UseVisualStyleBackColor = False
        '
        '_Command4_1
        '
        Me._Command4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command4_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.SetIndex(Me._Command4_1, CType(1, Short))
        Me._Command4_1.Location = New System.Drawing.Point(174, 28)
        Me._Command4_1.Name = "_Command4_1"
        Me._Command4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command4_1.Size = New System.Drawing.Size(10, 13)
        Me._Command4_1.TabIndex = 2
        Me._Command4_1.UseVisualStyleBackColor = False
        '
        '_Command5_0
        '
        Me._Command5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command5_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.SetIndex(Me._Command5_0, CType(0, Short))
        Me._Command5_0.Location = New System.Drawing.Point(82, 80)
        Me._Command5_0.Name = "_Command5_0"
        Me._Command5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command5_0.Size = New System.Drawing.Size(10, 13)
        Me._Command5_0.TabIndex = 1
        Me._Command5_0.UseVisualStyleBackColor = False
        '
        '_Command5_1
        '
        Me._Command5_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command5_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.SetIndex(Me._Command5_1, CType(1, Short))
        Me._Command5_1.Location = New System.Drawing.Point(182, 80)
        Me._Command5_1.Name = "_Command5_1"
        Me._Command5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command5_1.Size = New System.Drawing.Size(10, 13)
        Me._Command5_1.TabIndex = 0
        Me._Command5_1.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Corbel", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(14, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(52, 35)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "STEAM EJECTOR FLOW"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label10_2
        '
        Me._Label10_2.BackColor = System.Drawing.Color.Black
        Me._Label10_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_2.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_2.ForeColor = System.Drawing.Color.Red
        Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
        Me._Label10_2.Location = New System.Drawing.Point(12, 92)
        Me._Label10_2.Name = "_Label10_2"
        Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_2.Size = New System.Drawing.Size(55, 19)
        Me._Label10_2.TabIndex = 14
        Me._Label10_2.Text = "----"
        Me._Label10_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.Color.Black
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.ForeColor = System.Drawing.Color.Red
        Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
        Me._Label10_1.Location = New System.Drawing.Point(16, 41)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(46, 16)
        Me._Label10_1.TabIndex = 13
        Me._Label10_1.Text = "----"
        Me._Label10_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label10_0
        '
        Me._Label10_0.BackColor = System.Drawing.Color.Black
        Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_0.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_0.ForeColor = System.Drawing.Color.Red
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        Me._Label10_0.Location = New System.Drawing.Point(18, 13)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_0.Size = New System.Drawing.Size(46, 16)
        Me._Label10_0.TabIndex = 12
        Me._Label10_0.Text = "----"
        Me._Label10_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Corbel", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(67, 12)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "TEMPERATURE"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Corbel", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(67, 12)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "PRESSURE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Corbel", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(82, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(109, 23)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "CONDENSER VACUUM BREAKER"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Corbel", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(86, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(98, 23)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "CONDENSER AIR EJECTOR"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_21
        '
        Me._Label4_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_21.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_21.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_21, CType(21, Short))
        Me._Label4_21.Location = New System.Drawing.Point(140, 80)
        Me._Label4_21.Name = "_Label4_21"
        Me._Label4_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_21.Size = New System.Drawing.Size(40, 16)
        Me._Label4_21.TabIndex = 7
        Me._Label4_21.Text = "OPEN"
        Me._Label4_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_20
        '
        Me._Label4_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_20.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_20.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_20, CType(20, Short))
        Me._Label4_20.Location = New System.Drawing.Point(94, 80)
        Me._Label4_20.Name = "_Label4_20"
        Me._Label4_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_20.Size = New System.Drawing.Size(40, 16)
        Me._Label4_20.TabIndex = 6
        Me._Label4_20.Text = "CLOSE"
        Me._Label4_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_19
        '
        Me._Label4_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_19.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_19.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_19, CType(19, Short))
        Me._Label4_19.Location = New System.Drawing.Point(140, 28)
        Me._Label4_19.Name = "_Label4_19"
        Me._Label4_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_19.Size = New System.Drawing.Size(29, 16)
        Me._Label4_19.TabIndex = 5
        Me._Label4_19.Text = "OFF"
        Me._Label4_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_18
        '
        Me._Label4_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label4_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_18.Font = New System.Drawing.Font("Corbel", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_18.ForeColor = System.Drawing.Color.Red
        Me.Label4.SetIndex(Me._Label4_18, CType(18, Short))
        Me._Label4_18.Location = New System.Drawing.Point(100, 28)
        Me._Label4_18.Name = "_Label4_18"
        Me._Label4_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_18.Size = New System.Drawing.Size(29, 16)
        Me._Label4_18.TabIndex = 4
        Me._Label4_18.Text = "ON"
        Me._Label4_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cndsr_v
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(199, 117)
        Me.Controls.Add(Me._Command4_0)
        Me.Controls.Add(Me._Command4_1)
        Me.Controls.Add(Me._Command5_0)
        Me.Controls.Add(Me._Command5_1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me._Label4_21)
        Me.Controls.Add(Me._Label4_20)
        Me.Controls.Add(Me._Label4_19)
        Me.Controls.Add(Me._Label4_18)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(83, 109)
        Me.MaximizeBox = False
        Me.Name = "cndsr_v"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Condenser Vacuum"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
