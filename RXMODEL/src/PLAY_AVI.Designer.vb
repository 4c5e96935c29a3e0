<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PLAY_AVI
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			Static fTerminateCalled As Boolean
			If Not fTerminateCalled Then
				Form_Terminate_Renamed()
				fTerminateCalled = True
			End If
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents MMControl1 As AxMCI.AxMMControl
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PLAY_AVI))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.MMControl1 = New AxMCI.AxMMControl
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        CType(Me.MMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BackColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "INPOG Manager"
        Me.ClientSize = New System.Drawing.Size(397, 100)
        Me.Location = New System.Drawing.Point(178, 142)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("PLAY_AVI.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "PLAY_AVI"
        Me.MMControl1.OcxState = CType(resources.GetObject("MMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MMControl1.Size = New System.Drawing.Size(80, 25)
        Me.MMControl1.Location = New System.Drawing.Point(40, 56)
        Me.MMControl1.TabIndex = 3
        Me.MMControl1.Name = "MMControl1"
        Me.Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Text = "Pause"
        Me.Command3.Size = New System.Drawing.Size(61, 21)
        Me.Command3.Location = New System.Drawing.Point(86, 16)
        Me.Command3.TabIndex = 2
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.CausesValidation = True
        Me.Command3.Enabled = True
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.TabStop = True
        Me.Command3.Name = "Command3"
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Text = "Replay"
        Me.Command2.Size = New System.Drawing.Size(61, 21)
        Me.Command2.Location = New System.Drawing.Point(10, 16)
        Me.Command2.TabIndex = 1
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.CausesValidation = True
        Me.Command2.Enabled = True
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.TabStop = True
        Me.Command2.Name = "Command2"
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Text = "Exit>>"
        Me.Command1.Size = New System.Drawing.Size(61, 21)
        Me.Command1.Location = New System.Drawing.Point(322, 16)
        Me.Command1.TabIndex = 0
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.CausesValidation = True
        Me.Command1.Enabled = True
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.TabStop = True
        Me.Command1.Name = "Command1"
        Me.Shape2.FillColor = System.Drawing.Color.Blue
        Me.Shape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Shape2.Size = New System.Drawing.Size(385, 33)
        Me.Shape2.Location = New System.Drawing.Point(6, 10)
        Me.Shape2.BackColor = System.Drawing.SystemColors.Window
        Me.Shape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Transparent
        Me.Shape2.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Shape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.Shape2.BorderWidth = 1
        Me.Shape2.Visible = True
        Me.Shape2.Name = "Shape2"
        Me.Controls.Add(MMControl1)
        Me.Controls.Add(Command3)
        Me.Controls.Add(Command2)
        Me.Controls.Add(Command1)
        Me.ShapeContainer1.Shapes.Add(Shape2)
        Me.Controls.Add(ShapeContainer1)
        CType(Me.MMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
