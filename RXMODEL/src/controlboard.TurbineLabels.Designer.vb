Partial Class controlboard
	Inherits System.Windows.Forms.Form
	Friend WithEvents lblOCCSFlow1 As System.Windows.Forms.Label
    Friend WithEvents lblRDrainOpen As System.Windows.Forms.Label
    Friend WithEvents lblTurbPresSet As System.Windows.Forms.Label
    Friend WithEvents lblMWOutput As System.Windows.Forms.Label
    Friend WithEvents lblMainPressure As System.Windows.Forms.Label
    Friend WithEvents lblTurbineValveOpen As System.Windows.Forms.Label
    Friend WithEvents lblTurbineRPM As System.Windows.Forms.Label
    Friend WithEvents lblDASetpoint As System.Windows.Forms.Label
    Friend WithEvents lblDAFlowValve As System.Windows.Forms.Label
    Friend WithEvents lblDAPressure As System.Windows.Forms.Label
    Friend WithEvents lblCondensorVacuum As System.Windows.Forms.Label
    Friend WithEvents lblSteamDumpValve As System.Windows.Forms.Label
    Friend WithEvents lblSteamDumpPressure As System.Windows.Forms.Label
    Friend WithEvents lblSteamDumpSetpoint As System.Windows.Forms.Label
    Friend WithEvents lblSteamSeal As System.Windows.Forms.Label
    Friend WithEvents lblHydraulicOil As System.Windows.Forms.Label
    Friend WithEvents lblLubeOil As System.Windows.Forms.Label
    Friend WithEvents lblHotwellLevel As System.Windows.Forms.Label
    Friend WithEvents lblHotwellLevelSet As System.Windows.Forms.Label
    Friend WithEvents lblCondOutletTemp As System.Windows.Forms.Label
End Class
