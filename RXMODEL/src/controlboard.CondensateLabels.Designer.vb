Partial Class controlboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblCondInletTemp As System.Windows.Forms.Label
    Friend WithEvents lblCircWaterFlow As System.Windows.Forms.Label
    Friend WithEvents lblCondensatePump2 As System.Windows.Forms.Label
    Friend WithEvents lblCondensatePump1 As System.Windows.Forms.Label
    Friend WithEvents lblCondensateTank2 As System.Windows.Forms.Label
    Friend WithEvents lblCondensateTank1 As System.Windows.Forms.Label
    Friend WithEvents lblReactorLevelSet As System.Windows.Forms.Label
    Friend WithEvents lblFeedwaterValve As System.Windows.Forms.Label
    Friend WithEvents lblFeedwaterFlow As System.Windows.Forms.Label
    Friend WithEvents lblFeedwaterPressure As System.Windows.Forms.Label
    Friend WithEvents lblReactorLevel As System.Windows.Forms.Label
    Friend WithEvents lblHEPABypass As System.Windows.Forms.Label
    Friend WithEvents lblStackRadiation As System.Windows.Forms.Label
    Friend WithEvents lblCondDASet As System.Windows.Forms.Label
    Friend WithEvents lblPolisherDifferential As System.Windows.Forms.Label
    Friend WithEvents lblCondConductivity As System.Windows.Forms.Label
    Friend WithEvents lblPolisherValve As System.Windows.Forms.Label
    Friend WithEvents lblCondValve As System.Windows.Forms.Label
    Friend WithEvents lblCondFlow As System.Windows.Forms.Label
    Friend WithEvents lblCondPres As System.Windows.Forms.Label
End Class
