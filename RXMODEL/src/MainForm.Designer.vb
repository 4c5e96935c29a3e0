<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class MainForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents save_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents restore_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents file_menu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents trend_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents select_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents alarm_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents major_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents diag_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents display_menu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents over_v_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents core_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents turbine_f_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Drum_f_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents DA_f_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents FH_f_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents schematic_menu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cascade_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tile_h_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tile_v_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents arrange_it As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents win_menu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _help_it_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents help_menu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents help_it As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.file_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.save_it = New System.Windows.Forms.ToolStripMenuItem
        Me.restore_it = New System.Windows.Forms.ToolStripMenuItem
        Me.save_it_new = New System.Windows.Forms.ToolStripMenuItem
        Me.restore_it_new = New System.Windows.Forms.ToolStripMenuItem
        Me.display_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.trend_it = New System.Windows.Forms.ToolStripMenuItem
        Me.select_it = New System.Windows.Forms.ToolStripMenuItem
        Me.alarm_it = New System.Windows.Forms.ToolStripMenuItem
        Me.major_it = New System.Windows.Forms.ToolStripMenuItem
        Me.diag_it = New System.Windows.Forms.ToolStripMenuItem
        Me.SoonerStyleTrendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.schematic_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.over_v_it = New System.Windows.Forms.ToolStripMenuItem
        Me.core_it = New System.Windows.Forms.ToolStripMenuItem
        Me.turbine_f_it = New System.Windows.Forms.ToolStripMenuItem
        Me.Drum_f_it = New System.Windows.Forms.ToolStripMenuItem
        Me.DA_f_it = New System.Windows.Forms.ToolStripMenuItem
        Me.FH_f_it = New System.Windows.Forms.ToolStripMenuItem
        Me.win_menu = New System.Windows.Forms.ToolStripMenuItem
        Me.cascade_it = New System.Windows.Forms.ToolStripMenuItem
        Me.tile_h_it = New System.Windows.Forms.ToolStripMenuItem
        Me.tile_v_it = New System.Windows.Forms.ToolStripMenuItem
        Me.arrange_it = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllPopupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.help_menu = New System.Windows.Forms.ToolStripMenuItem
        Me._help_it_0 = New System.Windows.Forms.ToolStripMenuItem
        Me.help_it = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me.MainMenu1.SuspendLayout()
        CType(Me.help_it, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.file_menu, Me.display_menu, Me.schematic_menu, Me.win_menu, Me.help_menu})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(644, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'file_menu
        '
        Me.file_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.save_it, Me.restore_it, Me.save_it_new, Me.restore_it_new})
        Me.file_menu.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.file_menu.Name = "file_menu"
        Me.file_menu.Size = New System.Drawing.Size(37, 20)
        Me.file_menu.Text = "&File"
        '
        'save_it
        '
        Me.save_it.Name = "save_it"
        Me.save_it.Size = New System.Drawing.Size(193, 22)
        Me.save_it.Text = "&Save"
        '
        'restore_it
        '
        Me.restore_it.Name = "restore_it"
        Me.restore_it.Size = New System.Drawing.Size(193, 22)
        Me.restore_it.Text = "&Restore"
        '
        'save_it_new
        '
        Me.save_it_new.Name = "save_it_new"
        Me.save_it_new.Size = New System.Drawing.Size(193, 22)
        Me.save_it_new.Text = "Save (New method)"
        '
        'restore_it_new
        '
        Me.restore_it_new.Name = "restore_it_new"
        Me.restore_it_new.Size = New System.Drawing.Size(193, 22)
        Me.restore_it_new.Text = "Restore (New method)"
        '
        'display_menu
        '
        Me.display_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.trend_it, Me.select_it, Me.alarm_it, Me.major_it, Me.diag_it, Me.SoonerStyleTrendsToolStripMenuItem})
        Me.display_menu.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.display_menu.Name = "display_menu"
        Me.display_menu.Size = New System.Drawing.Size(62, 20)
        Me.display_menu.Text = "&Displays"
        '
        'trend_it
        '
        Me.trend_it.Name = "trend_it"
        Me.trend_it.Size = New System.Drawing.Size(200, 22)
        Me.trend_it.Text = "&Trends"
        '
        'select_it
        '
        Me.select_it.Name = "select_it"
        Me.select_it.Size = New System.Drawing.Size(200, 22)
        Me.select_it.Text = "&Select Trends"
        '
        'alarm_it
        '
        Me.alarm_it.Name = "alarm_it"
        Me.alarm_it.Size = New System.Drawing.Size(200, 22)
        Me.alarm_it.Text = "&Alarms"
        '
        'major_it
        '
        Me.major_it.Name = "major_it"
        Me.major_it.Size = New System.Drawing.Size(200, 22)
        Me.major_it.Text = "Major System Summary"
        '
        'diag_it
        '
        Me.diag_it.Name = "diag_it"
        Me.diag_it.Size = New System.Drawing.Size(200, 22)
        Me.diag_it.Text = "&Diagnostics"
        '
        'SoonerStyleTrendsToolStripMenuItem
        '
        Me.SoonerStyleTrendsToolStripMenuItem.Name = "SoonerStyleTrendsToolStripMenuItem"
        Me.SoonerStyleTrendsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SoonerStyleTrendsToolStripMenuItem.Text = "Trends"
        '
        'schematic_menu
        '
        Me.schematic_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.over_v_it, Me.core_it, Me.turbine_f_it, Me.Drum_f_it, Me.DA_f_it, Me.FH_f_it})
        Me.schematic_menu.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.schematic_menu.Name = "schematic_menu"
        Me.schematic_menu.Size = New System.Drawing.Size(79, 20)
        Me.schematic_menu.Text = "&Schematics"
        '
        'over_v_it
        '
        Me.over_v_it.Name = "over_v_it"
        Me.over_v_it.Size = New System.Drawing.Size(186, 22)
        Me.over_v_it.Text = "&Overview"
        '
        'core_it
        '
        Me.core_it.Name = "core_it"
        Me.core_it.Size = New System.Drawing.Size(186, 22)
        Me.core_it.Text = "&Reactor Core Status"
        '
        'turbine_f_it
        '
        Me.turbine_f_it.Name = "turbine_f_it"
        Me.turbine_f_it.Size = New System.Drawing.Size(186, 22)
        Me.turbine_f_it.Text = "Steam &Turbine Status"
        '
        'Drum_f_it
        '
        Me.Drum_f_it.Name = "Drum_f_it"
        Me.Drum_f_it.Size = New System.Drawing.Size(186, 22)
        Me.Drum_f_it.Text = "&Steam Drum Flows"
        '
        'DA_f_it
        '
        Me.DA_f_it.Name = "DA_f_it"
        Me.DA_f_it.Size = New System.Drawing.Size(186, 22)
        Me.DA_f_it.Text = "&Deaerator Flows"
        '
        'FH_f_it
        '
        Me.FH_f_it.Name = "FH_f_it"
        Me.FH_f_it.Size = New System.Drawing.Size(186, 22)
        Me.FH_f_it.Text = "&Feedwater System"
        '
        'win_menu
        '
        Me.win_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cascade_it, Me.tile_h_it, Me.tile_v_it, Me.arrange_it, Me.CloseAllPopupsToolStripMenuItem})
        Me.win_menu.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.win_menu.Name = "win_menu"
        Me.win_menu.Size = New System.Drawing.Size(63, 20)
        Me.win_menu.Text = "&Window"
        '
        'cascade_it
        '
        Me.cascade_it.Name = "cascade_it"
        Me.cascade_it.Size = New System.Drawing.Size(163, 22)
        Me.cascade_it.Text = "Cascade"
        '
        'tile_h_it
        '
        Me.tile_h_it.Name = "tile_h_it"
        Me.tile_h_it.Size = New System.Drawing.Size(163, 22)
        Me.tile_h_it.Text = "tile horizontally"
        '
        'tile_v_it
        '
        Me.tile_v_it.Name = "tile_v_it"
        Me.tile_v_it.Size = New System.Drawing.Size(163, 22)
        Me.tile_v_it.Text = "tile vertically"
        '
        'arrange_it
        '
        Me.arrange_it.Name = "arrange_it"
        Me.arrange_it.Size = New System.Drawing.Size(163, 22)
        Me.arrange_it.Text = "arrange icons"
        '
        'CloseAllPopupsToolStripMenuItem
        '
        Me.CloseAllPopupsToolStripMenuItem.Name = "CloseAllPopupsToolStripMenuItem"
        Me.CloseAllPopupsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CloseAllPopupsToolStripMenuItem.Text = "Close All Popups"
        '
        'help_menu
        '
        Me.help_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._help_it_0})
        Me.help_menu.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.help_menu.Name = "help_menu"
        Me.help_menu.Size = New System.Drawing.Size(44, 20)
        Me.help_menu.Text = "&Help"
        '
        '_help_it_0
        '
        Me.help_it.SetIndex(Me._help_it_0, CType(0, Short))
        Me._help_it_0.Name = "_help_it_0"
        Me._help_it_0.Size = New System.Drawing.Size(107, 22)
        Me._help_it_0.Text = "&About"
        '
        'MainForm
        '
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(644, 470)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(31, 109)
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Chernobyl RBMK Reactor Unit - 3"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.help_it, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SoonerStyleTrendsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllPopupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents save_it_new As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents restore_it_new As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
