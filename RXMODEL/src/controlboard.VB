Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class controlboard
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        MdiParent = MainForm
        MainForm.Show()
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _click1_17 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_10 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_9 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_4 As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _click1_21 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_20 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDALevel As System.Windows.Forms.Label
#End Region
    Private mouseDownFlag As Boolean = False
    Private SHStatic As show_help
    Friend REACT_ROD As REACT_ROD
    Friend RX_CONTROL As RX_CONTROL
    Friend maincp1 As maincp1
    Friend maincp2 As maincp2
    Friend turb_aux As turb_aux
    Friend feed_pmp As feed_pmp
    Friend Drain_ctrl As Drain_ctrl
    Friend HOTW_LEVEL_CTRL As HOTW_LEVEL_CTRL
    Friend deaer_L_CTRL As deaer_L_CTRL
    Friend HEPA_FLTR As HEPA_FLTR
    Friend deaer_P_CTRL As deaer_P_CTRL
    Friend SD_COOLING As SD_COOLING
    Friend ECC_CONTROL As ECC_CONTROL
    Friend CNDSR_0 As CNDSR_0
    Friend COND_MAKEUP As COND_MAKEUP
    Friend turbine_s_ctrl As turbine_s_ctrl
    Friend cndsr_v As cndsr_v
    Friend bypass_0 As bypass_0
    Friend major_sum As major_sum
    Friend reactr_0 As reactr_0
    Friend turbine_0 As turbine_0
    Friend feedsys_0 As feedsys_0
    Friend feedHTR_0 As feedHTR_0
    Friend DEAER_0 As DEAER_0
    Friend budget_change As budget_change
    Friend ALARMS As ALARMS
    Friend trend_select As trend_select
    Friend STrends As SDISPLAY
    Friend diagnostics As diagnostics
    Friend GETFILE As GETFILE
    Friend SCEMAT_0 As SCEMAT_0
    Friend about As about
End Class
