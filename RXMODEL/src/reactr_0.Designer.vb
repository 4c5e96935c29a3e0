<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class reactr_0
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = MainForm
		MainForm.Show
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
	Public WithEvents _Label9_7 As System.Windows.Forms.Label
	Public WithEvents _Label9_6 As System.Windows.Forms.Label
	Public WithEvents _Label9_0 As System.Windows.Forms.Label
	Public WithEvents _Label9_5 As System.Windows.Forms.Label
	Public WithEvents _Label9_4 As System.Windows.Forms.Label
	Public WithEvents _Label9_3 As System.Windows.Forms.Label
	Public WithEvents _Label9_2 As System.Windows.Forms.Label
	Public WithEvents _Label9_1 As System.Windows.Forms.Label
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reactr_0))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Picture1 = New System.Windows.Forms.Panel
        Me._Label9_7 = New System.Windows.Forms.Label
        Me._Label9_6 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me._Label9_5 = New System.Windows.Forms.Label
        Me._Label9_4 = New System.Windows.Forms.Label
        Me._Label9_3 = New System.Windows.Forms.Label
        Me._Label9_2 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Picture1.SuspendLayout()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.BackgroundImage = CType(resources.GetObject("Picture1.BackgroundImage"), System.Drawing.Image)
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture1.Controls.Add(Me._Label9_7)
        Me.Picture1.Controls.Add(Me._Label9_6)
        Me.Picture1.Controls.Add(Me._Label9_0)
        Me.Picture1.Controls.Add(Me._Label9_5)
        Me.Picture1.Controls.Add(Me._Label9_4)
        Me.Picture1.Controls.Add(Me._Label9_3)
        Me.Picture1.Controls.Add(Me._Label9_2)
        Me.Picture1.Controls.Add(Me._Label9_1)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(0, 0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(266, 255)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = True
        '
        '_Label9_7
        '
        Me._Label9_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label9_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_7.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_7, CType(7, Short))
        Me._Label9_7.Location = New System.Drawing.Point(112, 198)
        Me._Label9_7.Name = "_Label9_7"
        Me._Label9_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_7.Size = New System.Drawing.Size(39, 16)
        Me._Label9_7.TabIndex = 8
        Me._Label9_7.Text = "----"
        Me._Label9_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_6
        '
        Me._Label9_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_6.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
        Me._Label9_6.Location = New System.Drawing.Point(112, 44)
        Me._Label9_6.Name = "_Label9_6"
        Me._Label9_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_6.Size = New System.Drawing.Size(39, 16)
        Me._Label9_6.TabIndex = 2
        Me._Label9_6.Text = "----"
        Me._Label9_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_0
        '
        Me._Label9_0.BackColor = System.Drawing.Color.Black
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Location = New System.Drawing.Point(44, 224)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(39, 16)
        Me._Label9_0.TabIndex = 3
        Me._Label9_0.Text = "----"
        '
        '_Label9_5
        '
        Me._Label9_5.BackColor = System.Drawing.Color.Black
        Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_5.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
        Me._Label9_5.Location = New System.Drawing.Point(220, 24)
        Me._Label9_5.Name = "_Label9_5"
        Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_5.Size = New System.Drawing.Size(39, 16)
        Me._Label9_5.TabIndex = 4
        Me._Label9_5.Text = "----"
        Me._Label9_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.Color.Black
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Location = New System.Drawing.Point(4, 24)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(39, 16)
        Me._Label9_4.TabIndex = 5
        Me._Label9_4.Text = "----"
        '
        '_Label9_3
        '
        Me._Label9_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_3.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Location = New System.Drawing.Point(182, 128)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_3.Size = New System.Drawing.Size(39, 16)
        Me._Label9_3.TabIndex = 6
        Me._Label9_3.Text = "----"
        Me._Label9_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label9_2
        '
        Me._Label9_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(42, 128)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(39, 16)
        Me._Label9_2.TabIndex = 7
        Me._Label9_2.Text = "----"
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.Color.Black
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.ForeColor = System.Drawing.Color.White
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Location = New System.Drawing.Point(182, 224)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(39, 16)
        Me._Label9_1.TabIndex = 1
        Me._Label9_1.Text = "----"
        Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'reactr_0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(265, 255)
        Me.Controls.Add(Me.Picture1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(159, 158)
        Me.MaximizeBox = False
        Me.Name = "reactr_0"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Core Status"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Picture1.ResumeLayout(False)
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
