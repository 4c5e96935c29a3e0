Partial Class controlboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(controlboard))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bottom_Info = New System.Windows.Forms.Label()
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.lblCondDASet = New System.Windows.Forms.Label()
        Me.lblPolisherDifferential = New System.Windows.Forms.Label()
        Me.lblCondConductivity = New System.Windows.Forms.Label()
        Me.lblPolisherValve = New System.Windows.Forms.Label()
        Me.lblCondValve = New System.Windows.Forms.Label()
        Me.lblCondFlow = New System.Windows.Forms.Label()
        Me.lblCondPres = New System.Windows.Forms.Label()
        Me.lblDALevel = New System.Windows.Forms.Label()
        Me.lblHEPABypass = New System.Windows.Forms.Label()
        Me.lblStackRadiation = New System.Windows.Forms.Label()
        Me.lblReactorLevelSet = New System.Windows.Forms.Label()
        Me.lblFeedwaterValve = New System.Windows.Forms.Label()
        Me.lblFeedwaterFlow = New System.Windows.Forms.Label()
        Me.lblFeedwaterPressure = New System.Windows.Forms.Label()
        Me.lblReactorLevel = New System.Windows.Forms.Label()
        Me.lblCondensatePump2 = New System.Windows.Forms.Label()
        Me.lblCondensatePump1 = New System.Windows.Forms.Label()
        Me.lblCondensateTank2 = New System.Windows.Forms.Label()
        Me.lblCondensateTank1 = New System.Windows.Forms.Label()
        Me.lblCondOutletTemp = New System.Windows.Forms.Label()
        Me.lblCondInletTemp = New System.Windows.Forms.Label()
        Me.lblCircWaterFlow = New System.Windows.Forms.Label()
        Me.lblHotwellLevelSet = New System.Windows.Forms.Label()
        Me.lblHotwellLevel = New System.Windows.Forms.Label()
        Me.lblSteamSeal = New System.Windows.Forms.Label()
        Me.lblHydraulicOil = New System.Windows.Forms.Label()
        Me.lblLubeOil = New System.Windows.Forms.Label()
        Me.lblSteamDumpSetpoint = New System.Windows.Forms.Label()
        Me.lblSteamDumpValve = New System.Windows.Forms.Label()
        Me.lblSteamDumpPressure = New System.Windows.Forms.Label()
        Me.lblCondensorVacuum = New System.Windows.Forms.Label()
        Me.lblDASetpoint = New System.Windows.Forms.Label()
        Me.lblDAFlowValve = New System.Windows.Forms.Label()
        Me.lblDAPressure = New System.Windows.Forms.Label()
        Me.lblTurbPresSet = New System.Windows.Forms.Label()
        Me.lblMWOutput = New System.Windows.Forms.Label()
        Me.lblMainPressure = New System.Windows.Forms.Label()
        Me.lblTurbineValveOpen = New System.Windows.Forms.Label()
        Me.lblTurbineRPM = New System.Windows.Forms.Label()
        Me.lblOCCSFuel2 = New System.Windows.Forms.Label()
        Me.lblOCCSTemp2 = New System.Windows.Forms.Label()
        Me.lblOCCSFlow2 = New System.Windows.Forms.Label()
        Me.lblOCCSFuel1 = New System.Windows.Forms.Label()
        Me.lblOCCSTemp1 = New System.Windows.Forms.Label()
        Me.lblOCCSFlow1 = New System.Windows.Forms.Label()
        Me.lblRDrainOpen = New System.Windows.Forms.Label()
        Me.lblECCSSet = New System.Windows.Forms.Label()
        Me.lblDieselRPM = New System.Windows.Forms.Label()
        Me.lblDieselFlow = New System.Windows.Forms.Label()
        Me.lblECCPump2 = New System.Windows.Forms.Label()
        Me.lblECCPump1 = New System.Windows.Forms.Label()
        Me.lblECCFlow = New System.Windows.Forms.Label()
        Me.lblLoop2Void = New System.Windows.Forms.Label()
        Me.lblLoop2Flow = New System.Windows.Forms.Label()
        Me.lblLoop1Void = New System.Windows.Forms.Label()
        Me.lblLoop1Flow = New System.Windows.Forms.Label()
        Me.lblRemainingFuel = New System.Windows.Forms.Label()
        Me.lblThermalPower = New System.Windows.Forms.Label()
        Me.lblNeutronFlux = New System.Windows.Forms.Label()
        Me.lblNeutronRate = New System.Windows.Forms.Label()
        Me._click1_9 = New System.Windows.Forms.PictureBox()
        Me._click1_10 = New System.Windows.Forms.PictureBox()
        Me._click1_17 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me._click1_4 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._click1_21 = New System.Windows.Forms.PictureBox()
        Me._click1_20 = New System.Windows.Forms.PictureBox()
        Me._click1_19 = New System.Windows.Forms.PictureBox()
        Me._click1_18 = New System.Windows.Forms.PictureBox()
        Me._click1_16 = New System.Windows.Forms.PictureBox()
        Me._click1_15 = New System.Windows.Forms.PictureBox()
        Me._click1_13 = New System.Windows.Forms.PictureBox()
        Me._click1_12 = New System.Windows.Forms.PictureBox()
        Me._click1_11 = New System.Windows.Forms.PictureBox()
        Me._click1_8 = New System.Windows.Forms.PictureBox()
        Me._click1_7 = New System.Windows.Forms.PictureBox()
        Me._click1_6 = New System.Windows.Forms.PictureBox()
        Me._click1_3 = New System.Windows.Forms.PictureBox()
        Me._click1_0 = New System.Windows.Forms.PictureBox()
        Me._click1_1 = New System.Windows.Forms.PictureBox()
        Me._click1_2 = New System.Windows.Forms.PictureBox()
        Me._click1_14 = New System.Windows.Forms.PictureBox()
        Me.Picture1.SuspendLayout()
        CType(Me._click1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._click1_14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'bottom_Info
        Me.bottom_Info.BackColor = System.Drawing.Color.Transparent
        Me.bottom_Info.Cursor = System.Windows.Forms.Cursors.Default
        Me.bottom_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bottom_Info.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bottom_Info.Location = New System.Drawing.Point(0, 740)
        Me.bottom_Info.Name = "bottom_Info"
        Me.bottom_Info.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bottom_Info.Size = New System.Drawing.Size(1024, 0)
        Me.bottom_Info.TabIndex = 3
        Me.bottom_Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Picture1
        Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture1.BackgroundImage = CType(resources.GetObject("Picture1.BackgroundImage"), System.Drawing.Image)
        Me.Picture1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture1.Controls.Add(Me.lblCondDASet)
        Me.Picture1.Controls.Add(Me.lblPolisherDifferential)
        Me.Picture1.Controls.Add(Me.lblCondConductivity)
        Me.Picture1.Controls.Add(Me.lblPolisherValve)
        Me.Picture1.Controls.Add(Me.lblCondValve)
        Me.Picture1.Controls.Add(Me.lblCondFlow)
        Me.Picture1.Controls.Add(Me.lblCondPres)
        Me.Picture1.Controls.Add(Me.lblDALevel)
        Me.Picture1.Controls.Add(Me.lblHEPABypass)
        Me.Picture1.Controls.Add(Me.lblStackRadiation)
        Me.Picture1.Controls.Add(Me.lblReactorLevelSet)
        Me.Picture1.Controls.Add(Me.lblFeedwaterValve)
        Me.Picture1.Controls.Add(Me.lblFeedwaterFlow)
        Me.Picture1.Controls.Add(Me.lblFeedwaterPressure)
        Me.Picture1.Controls.Add(Me.lblReactorLevel)
        Me.Picture1.Controls.Add(Me.lblCondensatePump2)
        Me.Picture1.Controls.Add(Me.lblCondensatePump1)
        Me.Picture1.Controls.Add(Me.lblCondensateTank2)
        Me.Picture1.Controls.Add(Me.lblCondensateTank1)
        Me.Picture1.Controls.Add(Me.lblCondOutletTemp)
        Me.Picture1.Controls.Add(Me.lblCondInletTemp)
        Me.Picture1.Controls.Add(Me.lblCircWaterFlow)
        Me.Picture1.Controls.Add(Me.lblHotwellLevelSet)
        Me.Picture1.Controls.Add(Me.lblHotwellLevel)
        Me.Picture1.Controls.Add(Me.lblSteamSeal)
        Me.Picture1.Controls.Add(Me.lblHydraulicOil)
        Me.Picture1.Controls.Add(Me.lblLubeOil)
        Me.Picture1.Controls.Add(Me.lblSteamDumpSetpoint)
        Me.Picture1.Controls.Add(Me.lblSteamDumpValve)
        Me.Picture1.Controls.Add(Me.lblSteamDumpPressure)
        Me.Picture1.Controls.Add(Me.lblCondensorVacuum)
        Me.Picture1.Controls.Add(Me.lblDASetpoint)
        Me.Picture1.Controls.Add(Me.lblDAFlowValve)
        Me.Picture1.Controls.Add(Me.lblDAPressure)
        Me.Picture1.Controls.Add(Me.lblTurbPresSet)
        Me.Picture1.Controls.Add(Me.lblMWOutput)
        Me.Picture1.Controls.Add(Me.lblMainPressure)
        Me.Picture1.Controls.Add(Me.lblTurbineValveOpen)
        Me.Picture1.Controls.Add(Me.lblTurbineRPM)
        Me.Picture1.Controls.Add(Me.lblOCCSFuel2)
        Me.Picture1.Controls.Add(Me.lblOCCSTemp2)
        Me.Picture1.Controls.Add(Me.lblOCCSFlow2)
        Me.Picture1.Controls.Add(Me.lblOCCSFuel1)
        Me.Picture1.Controls.Add(Me.lblOCCSTemp1)
        Me.Picture1.Controls.Add(Me.lblOCCSFlow1)
        Me.Picture1.Controls.Add(Me.lblRDrainOpen)
        Me.Picture1.Controls.Add(Me.lblECCSSet)
        Me.Picture1.Controls.Add(Me.lblDieselRPM)
        Me.Picture1.Controls.Add(Me.lblDieselFlow)
        Me.Picture1.Controls.Add(Me.lblECCPump2)
        Me.Picture1.Controls.Add(Me.lblECCPump1)
        Me.Picture1.Controls.Add(Me.lblECCFlow)
        Me.Picture1.Controls.Add(Me.lblLoop2Void)
        Me.Picture1.Controls.Add(Me.lblLoop2Flow)
        Me.Picture1.Controls.Add(Me.lblLoop1Void)
        Me.Picture1.Controls.Add(Me.lblLoop1Flow)
        Me.Picture1.Controls.Add(Me.lblRemainingFuel)
        Me.Picture1.Controls.Add(Me.lblThermalPower)
        Me.Picture1.Controls.Add(Me.lblNeutronFlux)
        Me.Picture1.Controls.Add(Me.lblNeutronRate)
        Me.Picture1.Controls.Add(Me._click1_9)
        Me.Picture1.Controls.Add(Me._click1_10)
        Me.Picture1.Controls.Add(Me._click1_17)
        Me.Picture1.Controls.Add(Me.Label1)
        Me.Picture1.Controls.Add(Me.Image1)
        Me.Picture1.Controls.Add(Me.Command1)
        Me.Picture1.Controls.Add(Me._click1_4)
        Me.Picture1.Controls.Add(Me.Label2)
        Me.Picture1.Controls.Add(Me._click1_21)
        Me.Picture1.Controls.Add(Me._click1_20)
        Me.Picture1.Controls.Add(Me._click1_19)
        Me.Picture1.Controls.Add(Me._click1_18)
        Me.Picture1.Controls.Add(Me._click1_16)
        Me.Picture1.Controls.Add(Me._click1_15)
        Me.Picture1.Controls.Add(Me._click1_13)
        Me.Picture1.Controls.Add(Me._click1_12)
        Me.Picture1.Controls.Add(Me._click1_11)
        Me.Picture1.Controls.Add(Me._click1_8)
        Me.Picture1.Controls.Add(Me._click1_7)
        Me.Picture1.Controls.Add(Me._click1_6)
        Me.Picture1.Controls.Add(Me._click1_3)
        Me.Picture1.Controls.Add(Me._click1_0)
        Me.Picture1.Controls.Add(Me._click1_1)
        Me.Picture1.Controls.Add(Me._click1_2)
        Me.Picture1.Controls.Add(Me._click1_14)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(0, 0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(1024, 768)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = True
        'lblCondDASet
        Me.lblCondDASet.AllowDrop = True
        Me.lblCondDASet.BackColor = System.Drawing.Color.Cyan
        Me.lblCondDASet.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondDASet.ForeColor = System.Drawing.Color.Red
        Me.lblCondDASet.Location = New System.Drawing.Point(785, 618)
        Me.lblCondDASet.Name = "lblCondDASet"
        Me.lblCondDASet.Size = New System.Drawing.Size(36, 17)
        Me.lblCondDASet.TabIndex = 85
        Me.lblCondDASet.Tag = resources.GetString("lblCondDASet.Tag")
        Me.lblCondDASet.Text = "100%"
        Me.lblCondDASet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPolisherDifferential
        Me.lblPolisherDifferential.AllowDrop = True
        Me.lblPolisherDifferential.BackColor = System.Drawing.Color.White
        Me.lblPolisherDifferential.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolisherDifferential.ForeColor = System.Drawing.Color.Red
        Me.lblPolisherDifferential.Location = New System.Drawing.Point(925, 715)
        Me.lblPolisherDifferential.Name = "lblPolisherDifferential"
        Me.lblPolisherDifferential.Size = New System.Drawing.Size(48, 17)
        Me.lblPolisherDifferential.TabIndex = 84
        Me.lblPolisherDifferential.Tag = resources.GetString("lblPolisherDifferential.Tag")
        Me.lblPolisherDifferential.Text = "100%"
        Me.lblPolisherDifferential.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondConductivity
        Me.lblCondConductivity.AllowDrop = True
        Me.lblCondConductivity.BackColor = System.Drawing.Color.White
        Me.lblCondConductivity.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondConductivity.ForeColor = System.Drawing.Color.Red
        Me.lblCondConductivity.Location = New System.Drawing.Point(922, 632)
        Me.lblCondConductivity.Name = "lblCondConductivity"
        Me.lblCondConductivity.Size = New System.Drawing.Size(44, 17)
        Me.lblCondConductivity.TabIndex = 83
        Me.lblCondConductivity.Tag = resources.GetString("lblCondConductivity.Tag")
        Me.lblCondConductivity.Text = "100%"
        Me.lblCondConductivity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPolisherValve
        Me.lblPolisherValve.AllowDrop = True
        Me.lblPolisherValve.BackColor = System.Drawing.Color.White
        Me.lblPolisherValve.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolisherValve.ForeColor = System.Drawing.Color.Red
        Me.lblPolisherValve.Location = New System.Drawing.Point(805, 713)
        Me.lblPolisherValve.Name = "lblPolisherValve"
        Me.lblPolisherValve.Size = New System.Drawing.Size(36, 17)
        Me.lblPolisherValve.TabIndex = 82
        Me.lblPolisherValve.Tag = resources.GetString("lblPolisherValve.Tag")
        Me.lblPolisherValve.Text = "100%"
        Me.lblPolisherValve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondValve
        Me.lblCondValve.AllowDrop = True
        Me.lblCondValve.BackColor = System.Drawing.Color.White
        Me.lblCondValve.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondValve.ForeColor = System.Drawing.Color.Red
        Me.lblCondValve.Location = New System.Drawing.Point(859, 665)
        Me.lblCondValve.Name = "lblCondValve"
        Me.lblCondValve.Size = New System.Drawing.Size(36, 17)
        Me.lblCondValve.TabIndex = 81
        Me.lblCondValve.Tag = resources.GetString("lblCondValve.Tag")
        Me.lblCondValve.Text = "100%"
        Me.lblCondValve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondFlow
        Me.lblCondFlow.AllowDrop = True
        Me.lblCondFlow.BackColor = System.Drawing.Color.White
        Me.lblCondFlow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondFlow.ForeColor = System.Drawing.Color.Red
        Me.lblCondFlow.Location = New System.Drawing.Point(871, 587)
        Me.lblCondFlow.Name = "lblCondFlow"
        Me.lblCondFlow.Size = New System.Drawing.Size(36, 17)
        Me.lblCondFlow.TabIndex = 80
        Me.lblCondFlow.Tag = resources.GetString("lblCondFlow.Tag")
        Me.lblCondFlow.Text = "100%"
        Me.lblCondFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondPres
        Me.lblCondPres.AllowDrop = True
        Me.lblCondPres.BackColor = System.Drawing.Color.White
        Me.lblCondPres.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondPres.ForeColor = System.Drawing.Color.Red
        Me.lblCondPres.Location = New System.Drawing.Point(803, 587)
        Me.lblCondPres.Name = "lblCondPres"
        Me.lblCondPres.Size = New System.Drawing.Size(36, 17)
        Me.lblCondPres.TabIndex = 79
        Me.lblCondPres.Tag = resources.GetString("lblCondPres.Tag")
        Me.lblCondPres.Text = "100%"
        Me.lblCondPres.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblDALevel
        Me.lblDALevel.AllowDrop = True
        Me.lblDALevel.BackColor = System.Drawing.Color.White
        Me.lblDALevel.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDALevel.ForeColor = System.Drawing.Color.Red
        Me.lblDALevel.Location = New System.Drawing.Point(734, 587)
        Me.lblDALevel.Name = "lblDALevel"
        Me.lblDALevel.Size = New System.Drawing.Size(36, 17)
        Me.lblDALevel.TabIndex = 78
        Me.lblDALevel.Tag = resources.GetString("lblDALevel.Tag")
        Me.lblDALevel.Text = "100%"
        Me.lblDALevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblHEPABypass
        Me.lblHEPABypass.AllowDrop = True
        Me.lblHEPABypass.BackColor = System.Drawing.Color.White
        Me.lblHEPABypass.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHEPABypass.ForeColor = System.Drawing.Color.Red
        Me.lblHEPABypass.Location = New System.Drawing.Point(916, 291)
        Me.lblHEPABypass.Name = "lblHEPABypass"
        Me.lblHEPABypass.Size = New System.Drawing.Size(40, 17)
        Me.lblHEPABypass.TabIndex = 77
        Me.lblHEPABypass.Tag = resources.GetString("lblHEPABypass.Tag")
        Me.lblHEPABypass.Text = "100%"
        Me.lblHEPABypass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblStackRadiation
        Me.lblStackRadiation.AllowDrop = True
        Me.lblStackRadiation.BackColor = System.Drawing.Color.White
        Me.lblStackRadiation.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStackRadiation.ForeColor = System.Drawing.Color.Red
        Me.lblStackRadiation.Location = New System.Drawing.Point(916, 244)
        Me.lblStackRadiation.Name = "lblStackRadiation"
        Me.lblStackRadiation.Size = New System.Drawing.Size(36, 17)
        Me.lblStackRadiation.TabIndex = 76
        Me.lblStackRadiation.Tag = resources.GetString("lblStackRadiation.Tag")
        Me.lblStackRadiation.Text = "100%"
        Me.lblStackRadiation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblReactorLevelSet
        Me.lblReactorLevelSet.AllowDrop = True
        Me.lblReactorLevelSet.BackColor = System.Drawing.Color.Cyan
        Me.lblReactorLevelSet.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReactorLevelSet.ForeColor = System.Drawing.Color.Red
        Me.lblReactorLevelSet.Location = New System.Drawing.Point(795, 194)
        Me.lblReactorLevelSet.Name = "lblReactorLevelSet"
        Me.lblReactorLevelSet.Size = New System.Drawing.Size(36, 17)
        Me.lblReactorLevelSet.TabIndex = 75
        Me.lblReactorLevelSet.Tag = resources.GetString("lblReactorLevelSet.Tag")
        Me.lblReactorLevelSet.Text = "100%"
        Me.lblReactorLevelSet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblFeedwaterValve
        Me.lblFeedwaterValve.AllowDrop = True
        Me.lblFeedwaterValve.BackColor = System.Drawing.Color.White
        Me.lblFeedwaterValve.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedwaterValve.ForeColor = System.Drawing.Color.Red
        Me.lblFeedwaterValve.Location = New System.Drawing.Point(839, 237)
        Me.lblFeedwaterValve.Name = "lblFeedwaterValve"
        Me.lblFeedwaterValve.Size = New System.Drawing.Size(36, 17)
        Me.lblFeedwaterValve.TabIndex = 74
        Me.lblFeedwaterValve.Tag = resources.GetString("lblFeedwaterValve.Tag")
        Me.lblFeedwaterValve.Text = "100%"
        Me.lblFeedwaterValve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblFeedwaterFlow
        Me.lblFeedwaterFlow.AllowDrop = True
        Me.lblFeedwaterFlow.BackColor = System.Drawing.Color.White
        Me.lblFeedwaterFlow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedwaterFlow.ForeColor = System.Drawing.Color.Red
        Me.lblFeedwaterFlow.Location = New System.Drawing.Point(848, 156)
        Me.lblFeedwaterFlow.Name = "lblFeedwaterFlow"
        Me.lblFeedwaterFlow.Size = New System.Drawing.Size(36, 17)
        Me.lblFeedwaterFlow.TabIndex = 73
        Me.lblFeedwaterFlow.Tag = resources.GetString("lblFeedwaterFlow.Tag")
        Me.lblFeedwaterFlow.Text = "100%"
        Me.lblFeedwaterFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblFeedwaterPressure
        Me.lblFeedwaterPressure.AllowDrop = True
        Me.lblFeedwaterPressure.BackColor = System.Drawing.Color.White
        Me.lblFeedwaterPressure.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedwaterPressure.ForeColor = System.Drawing.Color.Red
        Me.lblFeedwaterPressure.Location = New System.Drawing.Point(792, 156)
        Me.lblFeedwaterPressure.Name = "lblFeedwaterPressure"
        Me.lblFeedwaterPressure.Size = New System.Drawing.Size(48, 17)
        Me.lblFeedwaterPressure.TabIndex = 72
        Me.lblFeedwaterPressure.Tag = resources.GetString("lblFeedwaterPressure.Tag")
        Me.lblFeedwaterPressure.Text = "100%"
        Me.lblFeedwaterPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblReactorLevel
        Me.lblReactorLevel.AllowDrop = True
        Me.lblReactorLevel.BackColor = System.Drawing.Color.White
        Me.lblReactorLevel.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReactorLevel.ForeColor = System.Drawing.Color.Red
        Me.lblReactorLevel.Location = New System.Drawing.Point(738, 156)
        Me.lblReactorLevel.Name = "lblReactorLevel"
        Me.lblReactorLevel.Size = New System.Drawing.Size(36, 17)
        Me.lblReactorLevel.TabIndex = 71
        Me.lblReactorLevel.Tag = resources.GetString("lblReactorLevel.Tag")
        Me.lblReactorLevel.Text = "100%"
        Me.lblReactorLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondensatePump2
        Me.lblCondensatePump2.AllowDrop = True
        Me.lblCondensatePump2.BackColor = System.Drawing.Color.White
        Me.lblCondensatePump2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensatePump2.ForeColor = System.Drawing.Color.Red
        Me.lblCondensatePump2.Location = New System.Drawing.Point(652, 712)
        Me.lblCondensatePump2.Name = "lblCondensatePump2"
        Me.lblCondensatePump2.Size = New System.Drawing.Size(48, 17)
        Me.lblCondensatePump2.TabIndex = 70
        Me.lblCondensatePump2.Tag = resources.GetString("lblCondensatePump2.Tag")
        Me.lblCondensatePump2.Text = "100%"
        Me.lblCondensatePump2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondensatePump1
        Me.lblCondensatePump1.AllowDrop = True
        Me.lblCondensatePump1.BackColor = System.Drawing.Color.White
        Me.lblCondensatePump1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensatePump1.ForeColor = System.Drawing.Color.Red
        Me.lblCondensatePump1.Location = New System.Drawing.Point(652, 670)
        Me.lblCondensatePump1.Name = "lblCondensatePump1"
        Me.lblCondensatePump1.Size = New System.Drawing.Size(48, 17)
        Me.lblCondensatePump1.TabIndex = 69
        Me.lblCondensatePump1.Tag = resources.GetString("lblCondensatePump1.Tag")
        Me.lblCondensatePump1.Text = "100%"
        Me.lblCondensatePump1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondensateTank2
        Me.lblCondensateTank2.AllowDrop = True
        Me.lblCondensateTank2.BackColor = System.Drawing.Color.White
        Me.lblCondensateTank2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensateTank2.ForeColor = System.Drawing.Color.Red
        Me.lblCondensateTank2.Location = New System.Drawing.Point(652, 628)
        Me.lblCondensateTank2.Name = "lblCondensateTank2"
        Me.lblCondensateTank2.Size = New System.Drawing.Size(44, 17)
        Me.lblCondensateTank2.TabIndex = 68
        Me.lblCondensateTank2.Tag = resources.GetString("lblCondensateTank2.Tag")
        Me.lblCondensateTank2.Text = "100%"
        Me.lblCondensateTank2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondensateTank1
        Me.lblCondensateTank1.AllowDrop = True
        Me.lblCondensateTank1.BackColor = System.Drawing.Color.White
        Me.lblCondensateTank1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensateTank1.ForeColor = System.Drawing.Color.Red
        Me.lblCondensateTank1.Location = New System.Drawing.Point(652, 585)
        Me.lblCondensateTank1.Name = "lblCondensateTank1"
        Me.lblCondensateTank1.Size = New System.Drawing.Size(44, 17)
        Me.lblCondensateTank1.TabIndex = 67
        Me.lblCondensateTank1.Tag = resources.GetString("lblCondensateTank1.Tag")
        Me.lblCondensateTank1.Text = "100%"
        Me.lblCondensateTank1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondOutletTemp
        Me.lblCondOutletTemp.AllowDrop = True
        Me.lblCondOutletTemp.BackColor = System.Drawing.Color.White
        Me.lblCondOutletTemp.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondOutletTemp.ForeColor = System.Drawing.Color.Red
        Me.lblCondOutletTemp.Location = New System.Drawing.Point(655, 532)
        Me.lblCondOutletTemp.Name = "lblCondOutletTemp"
        Me.lblCondOutletTemp.Size = New System.Drawing.Size(36, 17)
        Me.lblCondOutletTemp.TabIndex = 66
        Me.lblCondOutletTemp.Tag = resources.GetString("lblCondOutletTemp.Tag")
        Me.lblCondOutletTemp.Text = "100%"
        Me.lblCondOutletTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondInletTemp
        Me.lblCondInletTemp.AllowDrop = True
        Me.lblCondInletTemp.BackColor = System.Drawing.Color.White
        Me.lblCondInletTemp.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondInletTemp.ForeColor = System.Drawing.Color.Red
        Me.lblCondInletTemp.Location = New System.Drawing.Point(590, 532)
        Me.lblCondInletTemp.Name = "lblCondInletTemp"
        Me.lblCondInletTemp.Size = New System.Drawing.Size(36, 17)
        Me.lblCondInletTemp.TabIndex = 65
        Me.lblCondInletTemp.Tag = resources.GetString("lblCondInletTemp.Tag")
        Me.lblCondInletTemp.Text = "100%"
        Me.lblCondInletTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCircWaterFlow
        Me.lblCircWaterFlow.AllowDrop = True
        Me.lblCircWaterFlow.BackColor = System.Drawing.Color.White
        Me.lblCircWaterFlow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCircWaterFlow.ForeColor = System.Drawing.Color.Red
        Me.lblCircWaterFlow.Location = New System.Drawing.Point(524, 532)
        Me.lblCircWaterFlow.Name = "lblCircWaterFlow"
        Me.lblCircWaterFlow.Size = New System.Drawing.Size(56, 17)
        Me.lblCircWaterFlow.TabIndex = 64
        Me.lblCircWaterFlow.Tag = resources.GetString("lblCircWaterFlow.Tag")
        Me.lblCircWaterFlow.Text = "100%"
        Me.lblCircWaterFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblHotwellLevelSet
        Me.lblHotwellLevelSet.AllowDrop = True
        Me.lblHotwellLevelSet.BackColor = System.Drawing.Color.Cyan
        Me.lblHotwellLevelSet.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHotwellLevelSet.ForeColor = System.Drawing.Color.Red
        Me.lblHotwellLevelSet.Location = New System.Drawing.Point(618, 344)
        Me.lblHotwellLevelSet.Name = "lblHotwellLevelSet"
        Me.lblHotwellLevelSet.Size = New System.Drawing.Size(36, 17)
        Me.lblHotwellLevelSet.TabIndex = 63
        Me.lblHotwellLevelSet.Tag = resources.GetString("lblHotwellLevelSet.Tag")
        Me.lblHotwellLevelSet.Text = "100%"
        Me.lblHotwellLevelSet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblHotwellLevel
        Me.lblHotwellLevel.AllowDrop = True
        Me.lblHotwellLevel.BackColor = System.Drawing.Color.White
        Me.lblHotwellLevel.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHotwellLevel.ForeColor = System.Drawing.Color.Red
        Me.lblHotwellLevel.Location = New System.Drawing.Point(576, 312)
        Me.lblHotwellLevel.Name = "lblHotwellLevel"
        Me.lblHotwellLevel.Size = New System.Drawing.Size(36, 17)
        Me.lblHotwellLevel.TabIndex = 62
        Me.lblHotwellLevel.Tag = resources.GetString("lblHotwellLevel.Tag")
        Me.lblHotwellLevel.Text = "100%"
        Me.lblHotwellLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblSteamSeal
        Me.lblSteamSeal.AllowDrop = True
        Me.lblSteamSeal.BackColor = System.Drawing.Color.White
        Me.lblSteamSeal.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteamSeal.ForeColor = System.Drawing.Color.Red
        Me.lblSteamSeal.Location = New System.Drawing.Point(588, 276)
        Me.lblSteamSeal.Name = "lblSteamSeal"
        Me.lblSteamSeal.Size = New System.Drawing.Size(48, 17)
        Me.lblSteamSeal.TabIndex = 61
        Me.lblSteamSeal.Tag = resources.GetString("lblSteamSeal.Tag")
        Me.lblSteamSeal.Text = "100%"
        Me.lblSteamSeal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblHydraulicOil
        Me.lblHydraulicOil.AllowDrop = True
        Me.lblHydraulicOil.BackColor = System.Drawing.Color.White
        Me.lblHydraulicOil.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHydraulicOil.ForeColor = System.Drawing.Color.Red
        Me.lblHydraulicOil.Location = New System.Drawing.Point(655, 208)
        Me.lblHydraulicOil.Name = "lblHydraulicOil"
        Me.lblHydraulicOil.Size = New System.Drawing.Size(36, 17)
        Me.lblHydraulicOil.TabIndex = 60
        Me.lblHydraulicOil.Tag = resources.GetString("lblHydraulicOil.Tag")
        Me.lblHydraulicOil.Text = "100%"
        Me.lblHydraulicOil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLubeOil
        Me.lblLubeOil.AllowDrop = True
        Me.lblLubeOil.BackColor = System.Drawing.Color.White
        Me.lblLubeOil.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLubeOil.ForeColor = System.Drawing.Color.Red
        Me.lblLubeOil.Location = New System.Drawing.Point(588, 208)
        Me.lblLubeOil.Name = "lblLubeOil"
        Me.lblLubeOil.Size = New System.Drawing.Size(36, 17)
        Me.lblLubeOil.TabIndex = 59
        Me.lblLubeOil.Tag = resources.GetString("lblLubeOil.Tag")
        Me.lblLubeOil.Text = "100%"
        Me.lblLubeOil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblSteamDumpSetpoint
        Me.lblSteamDumpSetpoint.AllowDrop = True
        Me.lblSteamDumpSetpoint.BackColor = System.Drawing.Color.Cyan
        Me.lblSteamDumpSetpoint.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteamDumpSetpoint.ForeColor = System.Drawing.Color.Red
        Me.lblSteamDumpSetpoint.Location = New System.Drawing.Point(629, 70)
        Me.lblSteamDumpSetpoint.Name = "lblSteamDumpSetpoint"
        Me.lblSteamDumpSetpoint.Size = New System.Drawing.Size(36, 17)
        Me.lblSteamDumpSetpoint.TabIndex = 58
        Me.lblSteamDumpSetpoint.Tag = resources.GetString("lblSteamDumpSetpoint.Tag")
        Me.lblSteamDumpSetpoint.Text = "100%"
        Me.lblSteamDumpSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblSteamDumpValve
        Me.lblSteamDumpValve.AllowDrop = True
        Me.lblSteamDumpValve.BackColor = System.Drawing.Color.White
        Me.lblSteamDumpValve.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteamDumpValve.ForeColor = System.Drawing.Color.Red
        Me.lblSteamDumpValve.Location = New System.Drawing.Point(658, 39)
        Me.lblSteamDumpValve.Name = "lblSteamDumpValve"
        Me.lblSteamDumpValve.Size = New System.Drawing.Size(36, 17)
        Me.lblSteamDumpValve.TabIndex = 57
        Me.lblSteamDumpValve.Tag = resources.GetString("lblSteamDumpValve.Tag")
        Me.lblSteamDumpValve.Text = "100%"
        Me.lblSteamDumpValve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblSteamDumpPressure
        Me.lblSteamDumpPressure.AllowDrop = True
        Me.lblSteamDumpPressure.BackColor = System.Drawing.Color.White
        Me.lblSteamDumpPressure.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteamDumpPressure.ForeColor = System.Drawing.Color.Red
        Me.lblSteamDumpPressure.Location = New System.Drawing.Point(583, 39)
        Me.lblSteamDumpPressure.Name = "lblSteamDumpPressure"
        Me.lblSteamDumpPressure.Size = New System.Drawing.Size(36, 17)
        Me.lblSteamDumpPressure.TabIndex = 56
        Me.lblSteamDumpPressure.Tag = resources.GetString("lblSteamDumpPressure.Tag")
        Me.lblSteamDumpPressure.Text = "100%"
        Me.lblSteamDumpPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblCondensorVacuum
        Me.lblCondensorVacuum.AllowDrop = True
        Me.lblCondensorVacuum.BackColor = System.Drawing.Color.White
        Me.lblCondensorVacuum.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensorVacuum.ForeColor = System.Drawing.Color.Red
        Me.lblCondensorVacuum.Location = New System.Drawing.Point(503, 480)
        Me.lblCondensorVacuum.Name = "lblCondensorVacuum"
        Me.lblCondensorVacuum.Size = New System.Drawing.Size(36, 17)
        Me.lblCondensorVacuum.TabIndex = 55
        Me.lblCondensorVacuum.Tag = resources.GetString("lblCondensorVacuum.Tag")
        Me.lblCondensorVacuum.Text = "100%"
        Me.lblCondensorVacuum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblDASetpoint
        Me.lblDASetpoint.AllowDrop = True
        Me.lblDASetpoint.BackColor = System.Drawing.Color.Cyan
        Me.lblDASetpoint.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDASetpoint.ForeColor = System.Drawing.Color.Red
        Me.lblDASetpoint.Location = New System.Drawing.Point(480, 370)
        Me.lblDASetpoint.Name = "lblDASetpoint"
        Me.lblDASetpoint.Size = New System.Drawing.Size(40, 17)
        Me.lblDASetpoint.TabIndex = 54
        Me.lblDASetpoint.Tag = resources.GetString("lblDASetpoint.Tag")
        Me.lblDASetpoint.Text = "100%"
        Me.lblDASetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblDAFlowValve
        Me.lblDAFlowValve.AllowDrop = True
        Me.lblDAFlowValve.BackColor = System.Drawing.Color.White
        Me.lblDAFlowValve.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDAFlowValve.ForeColor = System.Drawing.Color.Red
        Me.lblDAFlowValve.Location = New System.Drawing.Point(512, 336)
        Me.lblDAFlowValve.Name = "lblDAFlowValve"
        Me.lblDAFlowValve.Size = New System.Drawing.Size(36, 17)
        Me.lblDAFlowValve.TabIndex = 53
        Me.lblDAFlowValve.Tag = resources.GetString("lblDAFlowValve.Tag")
        Me.lblDAFlowValve.Text = "100%"
        Me.lblDAFlowValve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblDAPressure
        Me.lblDAPressure.AllowDrop = True
        Me.lblDAPressure.BackColor = System.Drawing.Color.White
        Me.lblDAPressure.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDAPressure.ForeColor = System.Drawing.Color.Red
        Me.lblDAPressure.Location = New System.Drawing.Point(430, 336)
        Me.lblDAPressure.Name = "lblDAPressure"
        Me.lblDAPressure.Size = New System.Drawing.Size(36, 17)
        Me.lblDAPressure.TabIndex = 52
        Me.lblDAPressure.Tag = resources.GetString("lblDAPressure.Tag")
        Me.lblDAPressure.Text = "100%"
        Me.lblDAPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblTurbPresSet
        Me.lblTurbPresSet.AllowDrop = True
        Me.lblTurbPresSet.BackColor = System.Drawing.Color.Cyan
        Me.lblTurbPresSet.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurbPresSet.ForeColor = System.Drawing.Color.Red
        Me.lblTurbPresSet.Location = New System.Drawing.Point(480, 226)
        Me.lblTurbPresSet.Name = "lblTurbPresSet"
        Me.lblTurbPresSet.Size = New System.Drawing.Size(48, 17)
        Me.lblTurbPresSet.TabIndex = 51
        Me.lblTurbPresSet.Tag = resources.GetString("lblTurbPresSet.Tag")
        Me.lblTurbPresSet.Text = "100%"
        Me.lblTurbPresSet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblMWOutput
        Me.lblMWOutput.AllowDrop = True
        Me.lblMWOutput.BackColor = System.Drawing.Color.White
        Me.lblMWOutput.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMWOutput.ForeColor = System.Drawing.Color.Red
        Me.lblMWOutput.Location = New System.Drawing.Point(508, 192)
        Me.lblMWOutput.Name = "lblMWOutput"
        Me.lblMWOutput.Size = New System.Drawing.Size(36, 17)
        Me.lblMWOutput.TabIndex = 50
        Me.lblMWOutput.Tag = resources.GetString("lblMWOutput.Tag")
        Me.lblMWOutput.Text = "100%"
        Me.lblMWOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblMainPressure
        Me.lblMainPressure.AllowDrop = True
        Me.lblMainPressure.BackColor = System.Drawing.Color.White
        Me.lblMainPressure.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainPressure.ForeColor = System.Drawing.Color.Red
        Me.lblMainPressure.Location = New System.Drawing.Point(435, 192)
        Me.lblMainPressure.Name = "lblMainPressure"
        Me.lblMainPressure.Size = New System.Drawing.Size(36, 17)
        Me.lblMainPressure.TabIndex = 49
        Me.lblMainPressure.Tag = resources.GetString("lblMainPressure.Tag")
        Me.lblMainPressure.Text = "100%"
        Me.lblMainPressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblTurbineValveOpen
        Me.lblTurbineValveOpen.AllowDrop = True
        Me.lblTurbineValveOpen.BackColor = System.Drawing.Color.White
        Me.lblTurbineValveOpen.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurbineValveOpen.ForeColor = System.Drawing.Color.Red
        Me.lblTurbineValveOpen.Location = New System.Drawing.Point(508, 134)
        Me.lblTurbineValveOpen.Name = "lblTurbineValveOpen"
        Me.lblTurbineValveOpen.Size = New System.Drawing.Size(36, 17)
        Me.lblTurbineValveOpen.TabIndex = 48
        Me.lblTurbineValveOpen.Tag = resources.GetString("lblTurbineValveOpen.Tag")
        Me.lblTurbineValveOpen.Text = "100%"
        Me.lblTurbineValveOpen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblTurbineRPM
        Me.lblTurbineRPM.AllowDrop = True
        Me.lblTurbineRPM.BackColor = System.Drawing.Color.White
        Me.lblTurbineRPM.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurbineRPM.ForeColor = System.Drawing.Color.Red
        Me.lblTurbineRPM.Location = New System.Drawing.Point(435, 134)
        Me.lblTurbineRPM.Name = "lblTurbineRPM"
        Me.lblTurbineRPM.Size = New System.Drawing.Size(36, 17)
        Me.lblTurbineRPM.TabIndex = 47
        Me.lblTurbineRPM.Tag = resources.GetString("lblTurbineRPM.Tag")
        Me.lblTurbineRPM.Text = "100%"
        Me.lblTurbineRPM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOCCSFuel2
        Me.lblOCCSFuel2.AllowDrop = True
        Me.lblOCCSFuel2.BackColor = System.Drawing.Color.White
        Me.lblOCCSFuel2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOCCSFuel2.ForeColor = System.Drawing.Color.Red
        Me.lblOCCSFuel2.Location = New System.Drawing.Point(441, 585)
        Me.lblOCCSFuel2.Name = "lblOCCSFuel2"
        Me.lblOCCSFuel2.Size = New System.Drawing.Size(36, 17)
        Me.lblOCCSFuel2.TabIndex = 46
        Me.lblOCCSFuel2.Tag = resources.GetString("lblOCCSFuel2.Tag")
        Me.lblOCCSFuel2.Text = "100%"
        Me.lblOCCSFuel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOCCSTemp2
        Me.lblOCCSTemp2.AllowDrop = True
        Me.lblOCCSTemp2.BackColor = System.Drawing.Color.White
        Me.lblOCCSTemp2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOCCSTemp2.ForeColor = System.Drawing.Color.Red
        Me.lblOCCSTemp2.Location = New System.Drawing.Point(362, 585)
        Me.lblOCCSTemp2.Name = "lblOCCSTemp2"
        Me.lblOCCSTemp2.Size = New System.Drawing.Size(36, 17)
        Me.lblOCCSTemp2.TabIndex = 45
        Me.lblOCCSTemp2.Tag = resources.GetString("lblOCCSTemp2.Tag")
        Me.lblOCCSTemp2.Text = "100%"
        Me.lblOCCSTemp2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOCCSFlow2
        Me.lblOCCSFlow2.AllowDrop = True
        Me.lblOCCSFlow2.BackColor = System.Drawing.Color.White
        Me.lblOCCSFlow2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOCCSFlow2.ForeColor = System.Drawing.Color.Red
        Me.lblOCCSFlow2.Location = New System.Drawing.Point(280, 585)
        Me.lblOCCSFlow2.Name = "lblOCCSFlow2"
        Me.lblOCCSFlow2.Size = New System.Drawing.Size(36, 17)
        Me.lblOCCSFlow2.TabIndex = 44
        Me.lblOCCSFlow2.Tag = resources.GetString("lblOCCSFlow2.Tag")
        Me.lblOCCSFlow2.Text = "100%"
        Me.lblOCCSFlow2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOCCSFuel1
        Me.lblOCCSFuel1.AllowDrop = True
        Me.lblOCCSFuel1.BackColor = System.Drawing.Color.White
        Me.lblOCCSFuel1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOCCSFuel1.ForeColor = System.Drawing.Color.Red
        Me.lblOCCSFuel1.Location = New System.Drawing.Point(441, 540)
        Me.lblOCCSFuel1.Name = "lblOCCSFuel1"
        Me.lblOCCSFuel1.Size = New System.Drawing.Size(36, 17)
        Me.lblOCCSFuel1.TabIndex = 43
        Me.lblOCCSFuel1.Tag = resources.GetString("lblOCCSFuel1.Tag")
        Me.lblOCCSFuel1.Text = "100%"
        Me.lblOCCSFuel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOCCSTemp1
        Me.lblOCCSTemp1.AllowDrop = True
        Me.lblOCCSTemp1.BackColor = System.Drawing.Color.White
        Me.lblOCCSTemp1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOCCSTemp1.ForeColor = System.Drawing.Color.Red
        Me.lblOCCSTemp1.Location = New System.Drawing.Point(362, 540)
        Me.lblOCCSTemp1.Name = "lblOCCSTemp1"
        Me.lblOCCSTemp1.Size = New System.Drawing.Size(36, 17)
        Me.lblOCCSTemp1.TabIndex = 42
        Me.lblOCCSTemp1.Tag = resources.GetString("lblOCCSTemp1.Tag")
        Me.lblOCCSTemp1.Text = "100%"
        Me.lblOCCSTemp1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblOCCSFlow1
        Me.lblOCCSFlow1.AllowDrop = True
        Me.lblOCCSFlow1.BackColor = System.Drawing.Color.White
        Me.lblOCCSFlow1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOCCSFlow1.ForeColor = System.Drawing.Color.Red
        Me.lblOCCSFlow1.Location = New System.Drawing.Point(280, 540)
        Me.lblOCCSFlow1.Name = "lblOCCSFlow1"
        Me.lblOCCSFlow1.Size = New System.Drawing.Size(36, 17)
        Me.lblOCCSFlow1.TabIndex = 41
        Me.lblOCCSFlow1.Tag = resources.GetString("lblOCCSFlow1.Tag")
        Me.lblOCCSFlow1.Text = "100%"
        Me.lblOCCSFlow1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblRDrainOpen
        Me.lblRDrainOpen.AllowDrop = True
        Me.lblRDrainOpen.BackColor = System.Drawing.Color.White
        Me.lblRDrainOpen.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRDrainOpen.ForeColor = System.Drawing.Color.Red
        Me.lblRDrainOpen.Location = New System.Drawing.Point(353, 480)
        Me.lblRDrainOpen.Name = "lblRDrainOpen"
        Me.lblRDrainOpen.Size = New System.Drawing.Size(36, 17)
        Me.lblRDrainOpen.TabIndex = 40
        Me.lblRDrainOpen.Tag = resources.GetString("lblRDrainOpen.Tag")
        Me.lblRDrainOpen.Text = "100%"
        Me.lblRDrainOpen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblECCSSet
        Me.lblECCSSet.AllowDrop = True
        Me.lblECCSSet.BackColor = System.Drawing.Color.Cyan
        Me.lblECCSSet.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECCSSet.ForeColor = System.Drawing.Color.Red
        Me.lblECCSSet.Location = New System.Drawing.Point(313, 370)
        Me.lblECCSSet.Name = "lblECCSSet"
        Me.lblECCSSet.Size = New System.Drawing.Size(36, 17)
        Me.lblECCSSet.TabIndex = 39
        Me.lblECCSSet.Tag = resources.GetString("lblECCSSet.Tag")
        Me.lblECCSSet.Text = "100%"
        Me.lblECCSSet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblDieselRPM
        Me.lblDieselRPM.AllowDrop = True
        Me.lblDieselRPM.BackColor = System.Drawing.Color.White
        Me.lblDieselRPM.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDieselRPM.ForeColor = System.Drawing.Color.Red
        Me.lblDieselRPM.Location = New System.Drawing.Point(365, 397)
        Me.lblDieselRPM.Name = "lblDieselRPM"
        Me.lblDieselRPM.Size = New System.Drawing.Size(36, 17)
        Me.lblDieselRPM.TabIndex = 38
        Me.lblDieselRPM.Tag = resources.GetString("lblDieselRPM.Tag")
        Me.lblDieselRPM.Text = "0"
        Me.lblDieselRPM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblDieselFlow
        Me.lblDieselFlow.AllowDrop = True
        Me.lblDieselFlow.BackColor = System.Drawing.Color.White
        Me.lblDieselFlow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDieselFlow.ForeColor = System.Drawing.Color.Red
        Me.lblDieselFlow.Location = New System.Drawing.Point(365, 343)
        Me.lblDieselFlow.Name = "lblDieselFlow"
        Me.lblDieselFlow.Size = New System.Drawing.Size(36, 17)
        Me.lblDieselFlow.TabIndex = 37
        Me.lblDieselFlow.Tag = resources.GetString("lblDieselFlow.Tag")
        Me.lblDieselFlow.Text = "100%"
        Me.lblDieselFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblECCPump2
        Me.lblECCPump2.AllowDrop = True
        Me.lblECCPump2.BackColor = System.Drawing.Color.White
        Me.lblECCPump2.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECCPump2.ForeColor = System.Drawing.Color.Red
        Me.lblECCPump2.Location = New System.Drawing.Point(357, 281)
        Me.lblECCPump2.Name = "lblECCPump2"
        Me.lblECCPump2.Size = New System.Drawing.Size(36, 17)
        Me.lblECCPump2.TabIndex = 36
        Me.lblECCPump2.Tag = resources.GetString("lblECCPump2.Tag")
        Me.lblECCPump2.Text = "100%"
        Me.lblECCPump2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblECCPump1
        Me.lblECCPump1.AllowDrop = True
        Me.lblECCPump1.BackColor = System.Drawing.Color.White
        Me.lblECCPump1.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECCPump1.ForeColor = System.Drawing.Color.Red
        Me.lblECCPump1.Location = New System.Drawing.Point(274, 281)
        Me.lblECCPump1.Name = "lblECCPump1"
        Me.lblECCPump1.Size = New System.Drawing.Size(36, 17)
        Me.lblECCPump1.TabIndex = 35
        Me.lblECCPump1.Tag = resources.GetString("lblECCPump1.Tag")
        Me.lblECCPump1.Text = "100%"
        Me.lblECCPump1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblECCFlow
        Me.lblECCFlow.AllowDrop = True
        Me.lblECCFlow.BackColor = System.Drawing.Color.White
        Me.lblECCFlow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECCFlow.ForeColor = System.Drawing.Color.Red
        Me.lblECCFlow.Location = New System.Drawing.Point(316, 119)
        Me.lblECCFlow.Name = "lblECCFlow"
        Me.lblECCFlow.Size = New System.Drawing.Size(36, 17)
        Me.lblECCFlow.TabIndex = 34
        Me.lblECCFlow.Tag = resources.GetString("lblECCFlow.Tag")
        Me.lblECCFlow.Text = "100%"
        Me.lblECCFlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLoop2Void
        Me.lblLoop2Void.AllowDrop = True
        Me.lblLoop2Void.BackColor = System.Drawing.Color.White
        Me.lblLoop2Void.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoop2Void.ForeColor = System.Drawing.Color.Red
        Me.lblLoop2Void.Location = New System.Drawing.Point(147, 583)
        Me.lblLoop2Void.Name = "lblLoop2Void"
        Me.lblLoop2Void.Size = New System.Drawing.Size(36, 17)
        Me.lblLoop2Void.TabIndex = 33
        Me.lblLoop2Void.Tag = resources.GetString("lblLoop2Void.Tag")
        Me.lblLoop2Void.Text = "100%"
        Me.lblLoop2Void.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLoop2Flow
        Me.lblLoop2Flow.AllowDrop = True
        Me.lblLoop2Flow.BackColor = System.Drawing.Color.White
        Me.lblLoop2Flow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoop2Flow.ForeColor = System.Drawing.Color.Red
        Me.lblLoop2Flow.Location = New System.Drawing.Point(67, 583)
        Me.lblLoop2Flow.Name = "lblLoop2Flow"
        Me.lblLoop2Flow.Size = New System.Drawing.Size(44, 17)
        Me.lblLoop2Flow.TabIndex = 32
        Me.lblLoop2Flow.Tag = resources.GetString("lblLoop2Flow.Tag")
        Me.lblLoop2Flow.Text = "100%"
        Me.lblLoop2Flow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLoop1Void
        Me.lblLoop1Void.AllowDrop = True
        Me.lblLoop1Void.BackColor = System.Drawing.Color.White
        Me.lblLoop1Void.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoop1Void.ForeColor = System.Drawing.Color.Red
        Me.lblLoop1Void.Location = New System.Drawing.Point(147, 390)
        Me.lblLoop1Void.Name = "lblLoop1Void"
        Me.lblLoop1Void.Size = New System.Drawing.Size(36, 17)
        Me.lblLoop1Void.TabIndex = 31
        Me.lblLoop1Void.Tag = resources.GetString("lblLoop1Void.Tag")
        Me.lblLoop1Void.Text = "100%"
        Me.lblLoop1Void.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLoop1Flow
        Me.lblLoop1Flow.AllowDrop = True
        Me.lblLoop1Flow.BackColor = System.Drawing.Color.White
        Me.lblLoop1Flow.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoop1Flow.ForeColor = System.Drawing.Color.Red
        Me.lblLoop1Flow.Location = New System.Drawing.Point(67, 390)
        Me.lblLoop1Flow.Name = "lblLoop1Flow"
        Me.lblLoop1Flow.Size = New System.Drawing.Size(44, 17)
        Me.lblLoop1Flow.TabIndex = 30
        Me.lblLoop1Flow.Tag = resources.GetString("lblLoop1Flow.Tag")
        Me.lblLoop1Flow.Text = "100%"
        Me.lblLoop1Flow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblRemainingFuel
        Me.lblRemainingFuel.AllowDrop = True
        Me.lblRemainingFuel.BackColor = System.Drawing.Color.White
        Me.lblRemainingFuel.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemainingFuel.ForeColor = System.Drawing.Color.Red
        Me.lblRemainingFuel.Location = New System.Drawing.Point(193, 328)
        Me.lblRemainingFuel.Name = "lblRemainingFuel"
        Me.lblRemainingFuel.Size = New System.Drawing.Size(36, 17)
        Me.lblRemainingFuel.TabIndex = 29
        Me.lblRemainingFuel.Tag = resources.GetString("lblRemainingFuel.Tag")
        Me.lblRemainingFuel.Text = "100%"
        Me.lblRemainingFuel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblThermalPower
        Me.lblThermalPower.AllowDrop = True
        Me.lblThermalPower.BackColor = System.Drawing.Color.White
        Me.lblThermalPower.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThermalPower.ForeColor = System.Drawing.Color.Red
        Me.lblThermalPower.Location = New System.Drawing.Point(26, 328)
        Me.lblThermalPower.Name = "lblThermalPower"
        Me.lblThermalPower.Size = New System.Drawing.Size(36, 17)
        Me.lblThermalPower.TabIndex = 28
        Me.lblThermalPower.Tag = resources.GetString("lblThermalPower.Tag")
        Me.lblThermalPower.Text = "100%"
        Me.lblThermalPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblNeutronFlux
        Me.lblNeutronFlux.AllowDrop = True
        Me.lblNeutronFlux.BackColor = System.Drawing.Color.White
        Me.lblNeutronFlux.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeutronFlux.ForeColor = System.Drawing.Color.Red
        Me.lblNeutronFlux.Location = New System.Drawing.Point(193, 274)
        Me.lblNeutronFlux.Name = "lblNeutronFlux"
        Me.lblNeutronFlux.Size = New System.Drawing.Size(36, 17)
        Me.lblNeutronFlux.TabIndex = 27
        Me.lblNeutronFlux.Tag = resources.GetString("lblNeutronFlux.Tag")
        Me.lblNeutronFlux.Text = "100%"
        Me.lblNeutronFlux.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblNeutronRate
        Me.lblNeutronRate.AllowDrop = True
        Me.lblNeutronRate.BackColor = System.Drawing.Color.White
        Me.lblNeutronRate.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeutronRate.ForeColor = System.Drawing.Color.Red
        Me.lblNeutronRate.Location = New System.Drawing.Point(26, 274)
        Me.lblNeutronRate.Name = "lblNeutronRate"
        Me.lblNeutronRate.Size = New System.Drawing.Size(36, 17)
        Me.lblNeutronRate.TabIndex = 4
        Me.lblNeutronRate.Tag = resources.GetString("lblNeutronRate.Tag")
        Me.lblNeutronRate.Text = "100%"
        Me.lblNeutronRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '_click1_9
        Me._click1_9.BackColor = System.Drawing.Color.Transparent
        Me._click1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_9.Location = New System.Drawing.Point(417, 304)
        Me._click1_9.Name = "_click1_9"
        Me._click1_9.Size = New System.Drawing.Size(145, 145)
        Me._click1_9.TabIndex = 7
        Me._click1_9.TabStop = False
        Me._click1_9.Tag = resources.GetString("_click1_9.Tag")
        '_click1_10
        Me._click1_10.BackColor = System.Drawing.Color.Transparent
        Me._click1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_10.Location = New System.Drawing.Point(417, 450)
        Me._click1_10.Name = "_click1_10"
        Me._click1_10.Size = New System.Drawing.Size(145, 53)
        Me._click1_10.TabIndex = 6
        Me._click1_10.TabStop = False
        Me._click1_10.Tag = resources.GetString("_click1_10.Tag")
        '_click1_17
        Me._click1_17.BackColor = System.Drawing.Color.Transparent
        Me._click1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_17.Location = New System.Drawing.Point(889, 176)
        Me._click1_17.Name = "_click1_17"
        Me._click1_17.Size = New System.Drawing.Size(89, 154)
        Me._click1_17.TabIndex = 5
        Me._click1_17.TabStop = False
        Me._click1_17.Tag = resources.GetString("_click1_17.Tag")
        'Label1
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(826, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(197, 19)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Drag Arrow over Panel for Help"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Visible = False
        'Image1
        Me.Image1.BackColor = System.Drawing.Color.Transparent
        Me.Image1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(985, 3)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(35, 39)
        Me.Image1.TabIndex = 9
        Me.Image1.TabStop = False
        'Command1
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(776, 426)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(7, 7)
        Me.Command1.TabIndex = 4
        Me.Command1.UseVisualStyleBackColor = False
        '_click1_4
        Me._click1_4.BackColor = System.Drawing.Color.Transparent
        Me._click1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_4.Location = New System.Drawing.Point(252, 3)
        Me._click1_4.Name = "_click1_4"
        Me._click1_4.Size = New System.Drawing.Size(167, 446)
        Me._click1_4.TabIndex = 8
        Me._click1_4.TabStop = False
        Me._click1_4.Tag = resources.GetString("_click1_4.Tag")
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(985, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(35, 39)
        Me.Label2.TabIndex = 2
        '_click1_21
        Me._click1_21.BackColor = System.Drawing.Color.Transparent
        Me._click1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_21.Location = New System.Drawing.Point(716, 439)
        Me._click1_21.Name = "_click1_21"
        Me._click1_21.Size = New System.Drawing.Size(264, 297)
        Me._click1_21.TabIndex = 10
        Me._click1_21.TabStop = False
        Me._click1_21.Tag = resources.GetString("_click1_21.Tag")
        '_click1_20
        Me._click1_20.BackColor = System.Drawing.Color.Transparent
        Me._click1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_20.Location = New System.Drawing.Point(847, 328)
        Me._click1_20.Name = "_click1_20"
        Me._click1_20.Size = New System.Drawing.Size(133, 111)
        Me._click1_20.TabIndex = 11
        Me._click1_20.TabStop = False
        Me._click1_20.Tag = resources.GetString("_click1_20.Tag")
        '_click1_19
        Me._click1_19.BackColor = System.Drawing.Color.Transparent
        Me._click1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_19.Location = New System.Drawing.Point(716, 328)
        Me._click1_19.Name = "_click1_19"
        Me._click1_19.Size = New System.Drawing.Size(131, 111)
        Me._click1_19.TabIndex = 12
        Me._click1_19.TabStop = False
        Me._click1_19.Tag = resources.GetString("_click1_19.Tag")
        '_click1_18
        Me._click1_18.BackColor = System.Drawing.Color.Transparent
        Me._click1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_18.Location = New System.Drawing.Point(716, 262)
        Me._click1_18.Name = "_click1_18"
        Me._click1_18.Size = New System.Drawing.Size(175, 67)
        Me._click1_18.TabIndex = 13
        Me._click1_18.TabStop = False
        Me._click1_18.Tag = resources.GetString("_click1_18.Tag")
        '_click1_16
        Me._click1_16.BackColor = System.Drawing.Color.Transparent
        Me._click1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_16.Location = New System.Drawing.Point(716, 3)
        Me._click1_16.Name = "_click1_16"
        Me._click1_16.Size = New System.Drawing.Size(262, 262)
        Me._click1_16.TabIndex = 14
        Me._click1_16.TabStop = False
        Me._click1_16.Tag = resources.GetString("_click1_16.Tag")
        '_click1_15
        Me._click1_15.BackColor = System.Drawing.Color.Transparent
        Me._click1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_15.Location = New System.Drawing.Point(510, 557)
        Me._click1_15.Name = "_click1_15"
        Me._click1_15.Size = New System.Drawing.Size(200, 179)
        Me._click1_15.TabIndex = 15
        Me._click1_15.TabStop = False
        Me._click1_15.Tag = resources.GetString("_click1_15.Tag")
        '_click1_13
        Me._click1_13.BackColor = System.Drawing.Color.Transparent
        Me._click1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_13.Location = New System.Drawing.Point(566, 304)
        Me._click1_13.Name = "_click1_13"
        Me._click1_13.Size = New System.Drawing.Size(144, 64)
        Me._click1_13.TabIndex = 16
        Me._click1_13.TabStop = False
        Me._click1_13.Tag = resources.GetString("_click1_13.Tag")
        '_click1_12
        Me._click1_12.BackColor = System.Drawing.Color.Transparent
        Me._click1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_12.Location = New System.Drawing.Point(566, 142)
        Me._click1_12.Name = "_click1_12"
        Me._click1_12.Size = New System.Drawing.Size(144, 156)
        Me._click1_12.TabIndex = 17
        Me._click1_12.TabStop = False
        Me._click1_12.Tag = resources.GetString("_click1_12.Tag")
        '_click1_11
        Me._click1_11.BackColor = System.Drawing.Color.Transparent
        Me._click1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_11.Location = New System.Drawing.Point(566, 3)
        Me._click1_11.Name = "_click1_11"
        Me._click1_11.Size = New System.Drawing.Size(144, 138)
        Me._click1_11.TabIndex = 18
        Me._click1_11.TabStop = False
        Me._click1_11.Tag = resources.GetString("_click1_11.Tag")
        '_click1_8
        Me._click1_8.BackColor = System.Drawing.Color.Transparent
        Me._click1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_8.Location = New System.Drawing.Point(417, 3)
        Me._click1_8.Name = "_click1_8"
        Me._click1_8.Size = New System.Drawing.Size(145, 295)
        Me._click1_8.TabIndex = 19
        Me._click1_8.TabStop = False
        Me._click1_8.Tag = resources.GetString("_click1_8.Tag")
        '_click1_7
        Me._click1_7.BackColor = System.Drawing.Color.Transparent
        Me._click1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_7.Location = New System.Drawing.Point(252, 501)
        Me._click1_7.Name = "_click1_7"
        Me._click1_7.Size = New System.Drawing.Size(252, 235)
        Me._click1_7.TabIndex = 20
        Me._click1_7.TabStop = False
        Me._click1_7.Tag = resources.GetString("_click1_7.Tag")
        '_click1_6
        Me._click1_6.BackColor = System.Drawing.Color.Transparent
        Me._click1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_6.Location = New System.Drawing.Point(252, 450)
        Me._click1_6.Name = "_click1_6"
        Me._click1_6.Size = New System.Drawing.Size(167, 53)
        Me._click1_6.TabIndex = 21
        Me._click1_6.TabStop = False
        Me._click1_6.Tag = resources.GetString("_click1_6.Tag")
        '_click1_3
        Me._click1_3.BackColor = System.Drawing.Color.Transparent
        Me._click1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_3.Location = New System.Drawing.Point(3, 547)
        Me._click1_3.Name = "_click1_3"
        Me._click1_3.Size = New System.Drawing.Size(243, 189)
        Me._click1_3.TabIndex = 22
        Me._click1_3.TabStop = False
        Me._click1_3.Tag = resources.GetString("_click1_3.Tag")
        '_click1_0
        Me._click1_0.BackColor = System.Drawing.Color.Transparent
        Me._click1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_0.Location = New System.Drawing.Point(3, 3)
        Me._click1_0.Name = "_click1_0"
        Me._click1_0.Size = New System.Drawing.Size(243, 232)
        Me._click1_0.TabIndex = 23
        Me._click1_0.TabStop = False
        Me._click1_0.Tag = resources.GetString("_click1_0.Tag")
        '_click1_1
        Me._click1_1.BackColor = System.Drawing.Color.Transparent
        Me._click1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_1.Location = New System.Drawing.Point(3, 230)
        Me._click1_1.Name = "_click1_1"
        Me._click1_1.Size = New System.Drawing.Size(243, 119)
        Me._click1_1.TabIndex = 24
        Me._click1_1.TabStop = False
        Me._click1_1.Tag = resources.GetString("_click1_1.Tag")
        '_click1_2
        Me._click1_2.BackColor = System.Drawing.Color.Transparent
        Me._click1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_2.Location = New System.Drawing.Point(3, 354)
        Me._click1_2.Name = "_click1_2"
        Me._click1_2.Size = New System.Drawing.Size(243, 187)
        Me._click1_2.TabIndex = 25
        Me._click1_2.TabStop = False
        Me._click1_2.Tag = resources.GetString("_click1_2.Tag")
        '_click1_14
        Me._click1_14.BackColor = System.Drawing.Color.Transparent
        Me._click1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._click1_14.Location = New System.Drawing.Point(510, 374)
        Me._click1_14.Name = "_click1_14"
        Me._click1_14.Size = New System.Drawing.Size(200, 182)
        Me._click1_14.TabIndex = 26
        Me._click1_14.TabStop = False
        Me._click1_14.Tag = resources.GetString("_click1_14.Tag")
        'controlboard
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1022, 766)
        Me.ControlBox = False
        Me.Controls.Add(Me.bottom_Info)
        Me.Controls.Add(Me.Picture1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(66, 78)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "controlboard"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Picture1.ResumeLayout(False)
        CType(Me._click1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._click1_14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
