<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TRENDSv
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = MainForm
		Call MainForm.Show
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
	Public WithEvents _TREND_PEN_9 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_8 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_7 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_6 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_5 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _TREND_PEN_0 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Picture2 As System.Windows.Forms.Panel
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents TREND_PEN As LineShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TRENDSv))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Picture2 = New System.Windows.Forms.Panel()
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._TREND_PEN_9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me._TREND_PEN_0 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me.Picture1 = New System.Windows.Forms.PictureBox()
		Me.TREND_PEN = New RXMODEL.LineShapeArray(Me.components)
		Me.Picture2.SuspendLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TREND_PEN, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Picture2
		'
		Me.Picture2.BackColor = System.Drawing.Color.Gray
		Me.Picture2.BackgroundImage = My.Resources.Resources.PanelBack
		Me.Picture2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.Picture2.Controls.Add(Me.ShapeContainer1)
		Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Picture2.Location = New System.Drawing.Point(0, 0)
		Me.Picture2.Name = "Picture2"
		Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture2.Size = New System.Drawing.Size(352, 19)
		Me.Picture2.TabIndex = 1
		Me.Picture2.TabStop = True
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._TREND_PEN_9, Me._TREND_PEN_8, Me._TREND_PEN_7, Me._TREND_PEN_6, Me._TREND_PEN_5, Me._TREND_PEN_4, Me._TREND_PEN_3, Me._TREND_PEN_2, Me._TREND_PEN_1, Me._TREND_PEN_0})
		Me.ShapeContainer1.Size = New System.Drawing.Size(352, 19)
		Me.ShapeContainer1.TabIndex = 0
		Me.ShapeContainer1.TabStop = False
		'
		'_TREND_PEN_9
		'
		Me._TREND_PEN_9.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_9.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_9, CType(9, Short))
		Me._TREND_PEN_9.Name = "_TREND_PEN_9"
		Me._TREND_PEN_9.X1 = 1
		Me._TREND_PEN_9.X2 = 1
		Me._TREND_PEN_9.Y1 = 0
		Me._TREND_PEN_9.Y2 = 2
		'
		'_TREND_PEN_8
		'
		Me._TREND_PEN_8.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_8.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_8, CType(8, Short))
		Me._TREND_PEN_8.Name = "_TREND_PEN_8"
		Me._TREND_PEN_8.X1 = 1
		Me._TREND_PEN_8.X2 = 1
		Me._TREND_PEN_8.Y1 = 0
		Me._TREND_PEN_8.Y2 = 2
		'
		'_TREND_PEN_7
		'
		Me._TREND_PEN_7.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_7.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_7, CType(7, Short))
		Me._TREND_PEN_7.Name = "_TREND_PEN_7"
		Me._TREND_PEN_7.X1 = 1
		Me._TREND_PEN_7.X2 = 1
		Me._TREND_PEN_7.Y1 = 0
		Me._TREND_PEN_7.Y2 = 2
		'
		'_TREND_PEN_6
		'
		Me._TREND_PEN_6.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_6.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_6, CType(6, Short))
		Me._TREND_PEN_6.Name = "_TREND_PEN_6"
		Me._TREND_PEN_6.X1 = 1
		Me._TREND_PEN_6.X2 = 1
		Me._TREND_PEN_6.Y1 = 0
		Me._TREND_PEN_6.Y2 = 2
		'
		'_TREND_PEN_5
		'
		Me._TREND_PEN_5.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_5.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_5, CType(5, Short))
		Me._TREND_PEN_5.Name = "_TREND_PEN_5"
		Me._TREND_PEN_5.X1 = 1
		Me._TREND_PEN_5.X2 = 1
		Me._TREND_PEN_5.Y1 = 0
		Me._TREND_PEN_5.Y2 = 2
		'
		'_TREND_PEN_4
		'
		Me._TREND_PEN_4.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_4.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_4, CType(4, Short))
		Me._TREND_PEN_4.Name = "_TREND_PEN_4"
		Me._TREND_PEN_4.X1 = 1
		Me._TREND_PEN_4.X2 = 1
		Me._TREND_PEN_4.Y1 = 0
		Me._TREND_PEN_4.Y2 = 2
		'
		'_TREND_PEN_3
		'
		Me._TREND_PEN_3.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_3.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_3, CType(3, Short))
		Me._TREND_PEN_3.Name = "_TREND_PEN_3"
		Me._TREND_PEN_3.X1 = 1
		Me._TREND_PEN_3.X2 = 1
		Me._TREND_PEN_3.Y1 = 0
		Me._TREND_PEN_3.Y2 = 2
		'
		'_TREND_PEN_2
		'
		Me._TREND_PEN_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_2.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_2, CType(2, Short))
		Me._TREND_PEN_2.Name = "_TREND_PEN_2"
		Me._TREND_PEN_2.X1 = 1
		Me._TREND_PEN_2.X2 = 1
		Me._TREND_PEN_2.Y1 = 0
		Me._TREND_PEN_2.Y2 = 2
		'
		'_TREND_PEN_1
		'
		Me._TREND_PEN_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_1.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_1, CType(1, Short))
		Me._TREND_PEN_1.Name = "_TREND_PEN_1"
		Me._TREND_PEN_1.X1 = 1
		Me._TREND_PEN_1.X2 = 1
		Me._TREND_PEN_1.Y1 = 0
		Me._TREND_PEN_1.Y2 = 2
		'
		'_TREND_PEN_0
		'
		Me._TREND_PEN_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._TREND_PEN_0.BorderWidth = 3
		Me.TREND_PEN.SetIndex(Me._TREND_PEN_0, CType(0, Short))
		Me._TREND_PEN_0.Name = "_TREND_PEN_0"
		Me._TREND_PEN_0.X1 = 1
		Me._TREND_PEN_0.X2 = 1
		Me._TREND_PEN_0.Y1 = 0
		Me._TREND_PEN_0.Y2 = 2
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.Color.Black
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
		Me.Picture1.Location = New System.Drawing.Point(0, 14)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(352, 152)
		Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Picture1.TabIndex = 0
		Me.Picture1.TabStop = False
		'
		'TRENDSv
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(352, 165)
		Me.Controls.Add(Me.Picture2)
		Me.Controls.Add(Me.Picture1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(260, 83)
		Me.MaximizeBox = False
		Me.Name = "TRENDSv"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "TREND CHARTS"
		Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
		Me.Picture2.ResumeLayout(False)
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TREND_PEN, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
