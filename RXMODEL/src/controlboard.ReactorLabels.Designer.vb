Partial Class controlboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblNeutronRate As System.Windows.Forms.Label
    Friend WithEvents lblNeutronFlux As System.Windows.Forms.Label
    Friend WithEvents lblThermalPower As System.Windows.Forms.Label
    Friend WithEvents lblRemainingFuel As System.Windows.Forms.Label
    Friend WithEvents lblLoop2Void As System.Windows.Forms.Label
    Friend WithEvents lblLoop2Flow As System.Windows.Forms.Label
    Friend WithEvents lblLoop1Void As System.Windows.Forms.Label
    Friend WithEvents lblLoop1Flow As System.Windows.Forms.Label
    Friend WithEvents lblECCPump2 As System.Windows.Forms.Label
    Friend WithEvents lblECCPump1 As System.Windows.Forms.Label
    Friend WithEvents lblECCFlow As System.Windows.Forms.Label
    Friend WithEvents lblDieselRPM As System.Windows.Forms.Label
    Friend WithEvents lblDieselFlow As System.Windows.Forms.Label
    Friend WithEvents lblECCSSet As System.Windows.Forms.Label
    Friend WithEvents lblOCCSFuel2 As System.Windows.Forms.Label
    Friend WithEvents lblOCCSTemp2 As System.Windows.Forms.Label
    Friend WithEvents lblOCCSFlow2 As System.Windows.Forms.Label
    Friend WithEvents lblOCCSFuel1 As System.Windows.Forms.Label
    Friend WithEvents lblOCCSTemp1 As System.Windows.Forms.Label
End Class
