<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class GETFILE
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = My.Forms.MainForm
		My.Forms.MainForm.Show()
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
    Public WithEvents cmdRest_Save As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents drvList As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Public WithEvents dirList As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Public WithEvents filList As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Public WithEvents txtSearchSpec As System.Windows.Forms.TextBox
    Public WithEvents lblCriteria As System.Windows.Forms.Label
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.cmdRest_Save = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.drvList = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
        Me.dirList = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
        Me.filList = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.txtSearchSpec = New System.Windows.Forms.TextBox
        Me.lblCriteria = New System.Windows.Forms.Label
        Me.Picture1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Controls.Add(Me.cmdRest_Save)
        Me.Picture1.Controls.Add(Me.Command1)
        Me.Picture1.Controls.Add(Me.drvList)
        Me.Picture1.Controls.Add(Me.dirList)
        Me.Picture1.Controls.Add(Me.filList)
        Me.Picture1.Controls.Add(Me.txtSearchSpec)
        Me.Picture1.Controls.Add(Me.lblCriteria)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(4, 8)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(433, 257)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = True
        '
        'cmdRest_Save
        '
        Me.cmdRest_Save.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRest_Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRest_Save.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRest_Save.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRest_Save.Location = New System.Drawing.Point(16, 232)
        Me.cmdRest_Save.Name = "cmdRest_Save"
        Me.cmdRest_Save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRest_Save.Size = New System.Drawing.Size(58, 22)
        Me.cmdRest_Save.TabIndex = 7
        Me.cmdRest_Save.Text = " &Restore"
        Me.cmdRest_Save.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(128, 232)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(58, 22)
        Me.Command1.TabIndex = 6
        Me.Command1.Text = " &Cancel"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'drvList
        '
        Me.drvList.BackColor = System.Drawing.SystemColors.Window
        Me.drvList.Cursor = System.Windows.Forms.Cursors.Default
        Me.drvList.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drvList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drvList.FormattingEnabled = True
        Me.drvList.Location = New System.Drawing.Point(224, 32)
        Me.drvList.Name = "drvList"
        Me.drvList.Size = New System.Drawing.Size(204, 21)
        Me.drvList.TabIndex = 5
        '
        'dirList
        '
        Me.dirList.BackColor = System.Drawing.SystemColors.Window
        Me.dirList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dirList.Cursor = System.Windows.Forms.Cursors.Default
        Me.dirList.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dirList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dirList.FormattingEnabled = True
        Me.dirList.IntegralHeight = False
        Me.dirList.Location = New System.Drawing.Point(224, 69)
        Me.dirList.Name = "dirList"
        Me.dirList.Size = New System.Drawing.Size(204, 186)
        Me.dirList.TabIndex = 4
        '
        'filList
        '
        Me.filList.BackColor = System.Drawing.SystemColors.Window
        Me.filList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.filList.Cursor = System.Windows.Forms.Cursors.Default
        Me.filList.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.filList.FormattingEnabled = True
        Me.filList.Location = New System.Drawing.Point(2, 33)
        Me.filList.Name = "filList"
        Me.filList.Pattern = "*.*"
        Me.filList.Size = New System.Drawing.Size(219, 184)
        Me.filList.TabIndex = 3
        '
        'txtSearchSpec
        '
        Me.txtSearchSpec.AcceptsReturn = True
        Me.txtSearchSpec.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearchSpec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearchSpec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearchSpec.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchSpec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearchSpec.Location = New System.Drawing.Point(96, 8)
        Me.txtSearchSpec.MaxLength = 0
        Me.txtSearchSpec.Name = "txtSearchSpec"
        Me.txtSearchSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearchSpec.Size = New System.Drawing.Size(331, 20)
        Me.txtSearchSpec.TabIndex = 2
        Me.txtSearchSpec.Text = "*.*"
        '
        'lblCriteria
        '
        Me.lblCriteria.BackColor = System.Drawing.SystemColors.Window
        Me.lblCriteria.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCriteria.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCriteria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCriteria.Location = New System.Drawing.Point(8, 8)
        Me.lblCriteria.Name = "lblCriteria"
        Me.lblCriteria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCriteria.Size = New System.Drawing.Size(89, 17)
        Me.lblCriteria.TabIndex = 1
        Me.lblCriteria.Text = "Selected file(s)"
        '
        'GETFILE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(442, 272)
        Me.Controls.Add(Me.Picture1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(495, 125)
        Me.MaximizeBox = False
        Me.Name = "GETFILE"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "INITIALIZATION FILES"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
