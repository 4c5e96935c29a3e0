<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class model_timer
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents _uni_m_or_a_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _uni_m_or_a_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents unit_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _MSSEL_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _MSSEL_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Time_s_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents m_fr_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents m_us_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents m_ra_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents m_of_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Malf_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Video_on As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Video_off As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents video_hlp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents options_menu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents MCIWnd1 As System.Windows.Forms.PictureBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Public WithEvents _note_lbl_8 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_7 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_6 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_5 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_4 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_3 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_2 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_1 As System.Windows.Forms.Label
    Public WithEvents _note_lbl_0 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents MSSEL As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    Public WithEvents note_lbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents uni_m_or_a As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(model_timer))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.options_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.unit_it = New System.Windows.Forms.ToolStripMenuItem
        Me._uni_m_or_a_0 = New System.Windows.Forms.ToolStripMenuItem
        Me._uni_m_or_a_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Time_s_it = New System.Windows.Forms.ToolStripMenuItem
        Me._MSSEL_0 = New System.Windows.Forms.ToolStripMenuItem
        Me._MSSEL_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.tbTempStep = New System.Windows.Forms.ToolStripTextBox
        Me.tbTempConfirm = New System.Windows.Forms.ToolStripMenuItem
        Me.Malf_it = New System.Windows.Forms.ToolStripMenuItem
        Me.m_fr_it = New System.Windows.Forms.ToolStripMenuItem
        Me.m_us_it = New System.Windows.Forms.ToolStripMenuItem
        Me.m_ra_it = New System.Windows.Forms.ToolStripMenuItem
        Me.m_of_it = New System.Windows.Forms.ToolStripMenuItem
        Me.video_hlp = New System.Windows.Forms.ToolStripMenuItem
        Me.Video_on = New System.Windows.Forms.ToolStripMenuItem
        Me.Video_off = New System.Windows.Forms.ToolStripMenuItem
        Me.Command1 = New System.Windows.Forms.Button
        Me.MCIWnd1 = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._note_lbl_8 = New System.Windows.Forms.Label
        Me._note_lbl_7 = New System.Windows.Forms.Label
        Me._note_lbl_6 = New System.Windows.Forms.Label
        Me._note_lbl_5 = New System.Windows.Forms.Label
        Me._note_lbl_4 = New System.Windows.Forms.Label
        Me._note_lbl_3 = New System.Windows.Forms.Label
        Me._note_lbl_2 = New System.Windows.Forms.Label
        Me._note_lbl_1 = New System.Windows.Forms.Label
        Me._note_lbl_0 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MSSEL = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me.note_lbl = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.uni_m_or_a = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me.TEMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowInstallDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainMenu1.SuspendLayout()
        CType(Me.MCIWnd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSSEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.note_lbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uni_m_or_a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.options_menu})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(227, 24)
        Me.MainMenu1.TabIndex = 28
        '
        'options_menu
        '
        Me.options_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.unit_it, Me.Time_s_it, Me.Malf_it, Me.video_hlp, Me.TEMPToolStripMenuItem})
        Me.options_menu.Name = "options_menu"
        Me.options_menu.Size = New System.Drawing.Size(61, 20)
        Me.options_menu.Text = "Options"
        '
        'unit_it
        '
        Me.unit_it.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._uni_m_or_a_0, Me._uni_m_or_a_1})
        Me.unit_it.Name = "unit_it"
        Me.unit_it.Size = New System.Drawing.Size(152, 22)
        Me.unit_it.Text = "Units"
        '
        '_uni_m_or_a_0
        '
        Me._uni_m_or_a_0.Checked = True
        Me._uni_m_or_a_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uni_m_or_a.SetIndex(Me._uni_m_or_a_0, CType(0, Short))
        Me._uni_m_or_a_0.Name = "_uni_m_or_a_0"
        Me._uni_m_or_a_0.Size = New System.Drawing.Size(152, 22)
        Me._uni_m_or_a_0.Text = "METRIC"
        '
        '_uni_m_or_a_1
        '
        Me.uni_m_or_a.SetIndex(Me._uni_m_or_a_1, CType(1, Short))
        Me._uni_m_or_a_1.Name = "_uni_m_or_a_1"
        Me._uni_m_or_a_1.Size = New System.Drawing.Size(152, 22)
        Me._uni_m_or_a_1.Text = "AMERICAN"
        '
        'Time_s_it
        '
        Me.Time_s_it.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._MSSEL_0, Me._MSSEL_1, Me.tbTempStep, Me.tbTempConfirm})
        Me.Time_s_it.Name = "Time_s_it"
        Me.Time_s_it.Size = New System.Drawing.Size(152, 22)
        Me.Time_s_it.Text = "Time Step"
        '
        '_MSSEL_0
        '
        Me._MSSEL_0.Checked = True
        Me._MSSEL_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MSSEL.SetIndex(Me._MSSEL_0, CType(0, Short))
        Me._MSSEL_0.Name = "_MSSEL_0"
        Me._MSSEL_0.Size = New System.Drawing.Size(164, 22)
        Me._MSSEL_0.Text = "100 ms"
        '
        '_MSSEL_1
        '
        Me.MSSEL.SetIndex(Me._MSSEL_1, CType(1, Short))
        Me._MSSEL_1.Name = "_MSSEL_1"
        Me._MSSEL_1.Size = New System.Drawing.Size(164, 22)
        Me._MSSEL_1.Text = "200 ms"
        '
        'tbTempStep
        '
        Me.tbTempStep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTempStep.Name = "tbTempStep"
        Me.tbTempStep.Size = New System.Drawing.Size(100, 23)
        '
        'tbTempConfirm
        '
        Me.tbTempConfirm.Name = "tbTempConfirm"
        Me.tbTempConfirm.Size = New System.Drawing.Size(164, 22)
        Me.tbTempConfirm.Text = "Use Custom Step"
        '
        'Malf_it
        '
        Me.Malf_it.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_fr_it, Me.m_us_it, Me.m_ra_it, Me.m_of_it})
        Me.Malf_it.Name = "Malf_it"
        Me.Malf_it.Size = New System.Drawing.Size(152, 22)
        Me.Malf_it.Text = "Malfunctions"
        '
        'm_fr_it
        '
        Me.m_fr_it.Name = "m_fr_it"
        Me.m_fr_it.Size = New System.Drawing.Size(152, 22)
        Me.m_fr_it.Text = "Frequent"
        '
        'm_us_it
        '
        Me.m_us_it.Name = "m_us_it"
        Me.m_us_it.Size = New System.Drawing.Size(152, 22)
        Me.m_us_it.Text = "Usual"
        '
        'm_ra_it
        '
        Me.m_ra_it.Name = "m_ra_it"
        Me.m_ra_it.Size = New System.Drawing.Size(152, 22)
        Me.m_ra_it.Text = "Rare"
        '
        'm_of_it
        '
        Me.m_of_it.Checked = True
        Me.m_of_it.CheckState = System.Windows.Forms.CheckState.Checked
        Me.m_of_it.Name = "m_of_it"
        Me.m_of_it.Size = New System.Drawing.Size(152, 22)
        Me.m_of_it.Text = "Off"
        '
        'video_hlp
        '
        Me.video_hlp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Video_on, Me.Video_off})
        Me.video_hlp.Name = "video_hlp"
        Me.video_hlp.Size = New System.Drawing.Size(152, 22)
        Me.video_hlp.Text = "Video Help"
        '
        'Video_on
        '
        Me.Video_on.Checked = True
        Me.Video_on.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Video_on.Name = "Video_on"
        Me.Video_on.Size = New System.Drawing.Size(152, 22)
        Me.Video_on.Text = "On"
        '
        'Video_off
        '
        Me.Video_off.Name = "Video_off"
        Me.Video_off.Size = New System.Drawing.Size(152, 22)
        Me.Video_off.Text = "Off"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(184, 32)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(25, 17)
        Me.Command1.TabIndex = 9
        Me.Command1.Text = "-"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'MCIWnd1
        '
        Me.MCIWnd1.BackColor = System.Drawing.SystemColors.Window
        Me.MCIWnd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MCIWnd1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MCIWnd1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MCIWnd1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MCIWnd1.Location = New System.Drawing.Point(146, 26)
        Me.MCIWnd1.Name = "MCIWnd1"
        Me.MCIWnd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MCIWnd1.Size = New System.Drawing.Size(23, 23)
        Me.MCIWnd1.TabIndex = 8
        Me.MCIWnd1.TabStop = False
        Me.MCIWnd1.Visible = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(2, 26)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(32, 32)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 1
        Me.Picture1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        '_note_lbl_8
        '
        Me._note_lbl_8.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_8, CType(8, Short))
        Me._note_lbl_8.Location = New System.Drawing.Point(88, 376)
        Me._note_lbl_8.Name = "_note_lbl_8"
        Me._note_lbl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_8.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_8.TabIndex = 27
        Me._note_lbl_8.Text = "--"
        Me._note_lbl_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_7
        '
        Me._note_lbl_7.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_7, CType(7, Short))
        Me._note_lbl_7.Location = New System.Drawing.Point(88, 352)
        Me._note_lbl_7.Name = "_note_lbl_7"
        Me._note_lbl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_7.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_7.TabIndex = 25
        Me._note_lbl_7.Text = "--"
        Me._note_lbl_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_6
        '
        Me._note_lbl_6.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_6, CType(6, Short))
        Me._note_lbl_6.Location = New System.Drawing.Point(88, 328)
        Me._note_lbl_6.Name = "_note_lbl_6"
        Me._note_lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_6.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_6.TabIndex = 23
        Me._note_lbl_6.Text = "--"
        Me._note_lbl_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_5
        '
        Me._note_lbl_5.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_5, CType(5, Short))
        Me._note_lbl_5.Location = New System.Drawing.Point(88, 304)
        Me._note_lbl_5.Name = "_note_lbl_5"
        Me._note_lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_5.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_5.TabIndex = 21
        Me._note_lbl_5.Text = "--"
        Me._note_lbl_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_4
        '
        Me._note_lbl_4.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_4, CType(4, Short))
        Me._note_lbl_4.Location = New System.Drawing.Point(88, 280)
        Me._note_lbl_4.Name = "_note_lbl_4"
        Me._note_lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_4.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_4.TabIndex = 20
        Me._note_lbl_4.Text = "--"
        Me._note_lbl_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_3
        '
        Me._note_lbl_3.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_3, CType(3, Short))
        Me._note_lbl_3.Location = New System.Drawing.Point(88, 256)
        Me._note_lbl_3.Name = "_note_lbl_3"
        Me._note_lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_3.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_3.TabIndex = 19
        Me._note_lbl_3.Text = "--"
        Me._note_lbl_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_2
        '
        Me._note_lbl_2.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_2, CType(2, Short))
        Me._note_lbl_2.Location = New System.Drawing.Point(88, 232)
        Me._note_lbl_2.Name = "_note_lbl_2"
        Me._note_lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_2.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_2.TabIndex = 18
        Me._note_lbl_2.Text = "--"
        Me._note_lbl_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_1
        '
        Me._note_lbl_1.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_1, CType(1, Short))
        Me._note_lbl_1.Location = New System.Drawing.Point(88, 208)
        Me._note_lbl_1.Name = "_note_lbl_1"
        Me._note_lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_1.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_1.TabIndex = 17
        Me._note_lbl_1.Text = "--"
        Me._note_lbl_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_note_lbl_0
        '
        Me._note_lbl_0.BackColor = System.Drawing.Color.Transparent
        Me._note_lbl_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._note_lbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._note_lbl_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._note_lbl_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.note_lbl.SetIndex(Me._note_lbl_0, CType(0, Short))
        Me._note_lbl_0.Location = New System.Drawing.Point(88, 184)
        Me._note_lbl_0.Name = "_note_lbl_0"
        Me._note_lbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._note_lbl_0.Size = New System.Drawing.Size(65, 17)
        Me._note_lbl_0.TabIndex = 16
        Me._note_lbl_0.Text = "--"
        Me._note_lbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(2, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(163, 17)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(2, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(163, 17)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(2, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(163, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(2, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(163, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(2, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(163, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(36, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(36, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(107, 16)
        Me.Label1.TabIndex = 0
        '
        'TEMPToolStripMenuItem
        '
        Me.TEMPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowInstallDirectoryToolStripMenuItem})
        Me.TEMPToolStripMenuItem.Name = "TEMPToolStripMenuItem"
        Me.TEMPToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TEMPToolStripMenuItem.Text = "TEMP"
        '
        'ShowInstallDirectoryToolStripMenuItem
        '
        Me.ShowInstallDirectoryToolStripMenuItem.Name = "ShowInstallDirectoryToolStripMenuItem"
        Me.ShowInstallDirectoryToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ShowInstallDirectoryToolStripMenuItem.Text = "Show Install Directory"
        '
        'model_timer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ControlBox = False
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.MCIWnd1)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me._note_lbl_8)
        Me.Controls.Add(Me._note_lbl_7)
        Me.Controls.Add(Me._note_lbl_6)
        Me.Controls.Add(Me._note_lbl_5)
        Me.Controls.Add(Me._note_lbl_4)
        Me.Controls.Add(Me._note_lbl_3)
        Me.Controls.Add(Me._note_lbl_2)
        Me.Controls.Add(Me._note_lbl_1)
        Me.Controls.Add(Me._note_lbl_0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(214, 140)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "model_timer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "hh:mm:ss"
        Me.ClientSize = New System.Drawing.Size(227, 62)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.MCIWnd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSSEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.note_lbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uni_m_or_a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbTempStep As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tbTempConfirm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEMPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowInstallDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
