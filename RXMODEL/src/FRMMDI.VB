Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Module PROCMDI

    Private FLX As Single
    Private avgchp As Single
    Private AVGRAT As Single

    Public Sub turbine_up()
        If MainForm.CBStatic.turbine_0 Is Nothing Then
            MainForm.CBStatic.turbine_0 = New turbine_0
        Else
            If MainForm.CBStatic.turbine_0.IsDisposed Then
                MainForm.CBStatic.turbine_0 = New turbine_0
            End If
        End If
        VB6.ShowForm(MainForm.CBStatic.turbine_0)
        MainForm.CBStatic.turbine_0.WindowState = FormWindowState.Normal
        MainForm.CBStatic.turbine_0.Size = New Size(378, 231)
    End Sub

    Public Sub disp_background_labels()
        Dim XI As Short, reading As Single, valve_open As Single
        MainForm.CBStatic.lblNeutronRate.Text = VB6.Format(AVGRAT / maxiterates, "##0%")
        MainForm.CBStatic.lblNeutronFlux.Text = VB6.Format(FLX, "##0%")
        MainForm.CBStatic.lblThermalPower.Text = VB6.Format(avgchp, "##0%") 'CHP

        MainForm.CBStatic.lblRemainingFuel.Text = VB6.Format(GETBUN(-1, -1), "##0%")
        MainForm.CBStatic.lblLoop1Flow.Text = Left(FLOWOUT1(CIRFLO(0)), Len(FLOWOUT1(CIRFLO(0))) - 2)
        MainForm.CBStatic.lblLoop1Void.Text = VB6.Format(1 - GETCOR(0, 0, 5), "##0%")
        MainForm.CBStatic.lblLoop2Flow.Text = Left(FLOWOUT1(CIRFLO(1)), Len(FLOWOUT1(CIRFLO(1))) - 2)
        MainForm.CBStatic.lblLoop2Void.Text = VB6.Format(1 - GETCOR(0, 0, 6), "##0%")

        Call GETECC(4, 0, 0, valu(0))
        MainForm.CBStatic.lblECCFlow.Text = FLOWOUT1(valu(0)).Split(".")(0)
        MainForm.CBStatic.lblECCPump1.Text = FLOWOUT1(valu(1)).Split(".")(0)
        MainForm.CBStatic.lblECCPump2.Text = FLOWOUT1(valu(2)).Split(".")(0)
        MainForm.CBStatic.lblDieselFlow.Text = FLOWOUT1(valu(3)).Split(".")(0)

        Static dc(3) As Single
        Call GETECC(4, 0, 0, valu(0))
        Call GETECC(6, 0, 0, dc(0))
        MainForm.CBStatic.lblDieselRPM.Text = VB6.Format(dc(3) * 900, "####0")


        Dim X As Short = 0
        Try
            Call GETECC(6, 0, 0, X)
        Catch ex As Exception
            X = 0
        End Try

        MainForm.CBStatic.lblECCSSet.Text = VB6.Format(X, "####0")
        MainForm.CBStatic.lblRDrainOpen.Text = VB6.Format(GETFED(14), "##0%")

        Call GETSDP(2, SDFLOW(0), 1)
        MainForm.CBStatic.lblOCCSFlow1.Text = FLOWOUT1(SDFLOW(1)).Split(".")(0)
        Call GETSDP(1, SDTEMP(0), 1)
        MainForm.CBStatic.lblOCCSTemp1.Text = ((Double.Parse(TEMPOUT(SDTEMP(0))) + Double.Parse(TEMPOUT(SDTEMP(1)))) / 2).ToString().Split(".")(0)
        reading = GETCOR(0, 0, 3)
        MainForm.CBStatic.lblOCCSFuel1.Text = TEMPOUT(reading).Split(".")(0)

        Call GETSDP(2, SDFLOW(0), 2)
        MainForm.CBStatic.lblOCCSFlow2.Text = FLOWOUT1(SDFLOW(1)).Split(".")(0)
        Call GETSDP(1, SDTEMP(0), 2)
        MainForm.CBStatic.lblOCCSTemp2.Text = ((Double.Parse(TEMPOUT(SDTEMP(0))) + Double.Parse(TEMPOUT(SDTEMP(1)))) / 2).ToString().Split(".")(0)
        reading = GETCOR(0, 0, 4)
        MainForm.CBStatic.lblOCCSFuel2.Text = TEMPOUT(reading).Split(".")(0)

        GETTRB(reading, 9)
        MainForm.CBStatic.lblTurbineRPM.Text = VB6.Format(reading, "###0")
        GETTRB(valve_open, 2)
        MainForm.CBStatic.lblTurbineValveOpen.Text = VB6.Format(valve_open, "##0%")
        MainForm.CBStatic.lblMainPressure.Text = PRESSOUT2(GETDRM(0)).Split(".")(0)
        GETTRB(reading, 15)
        MainForm.CBStatic.lblMWOutput.Text = VB6.Format(reading, "##0")
        GETTRB(reading, 3)
        MainForm.CBStatic.lblTurbPresSet.Text = PRESSOUT2(reading)
        GETDAR(reading, 5)
        MainForm.CBStatic.lblDAPressure.Text = PRESSOUT2(reading).Split(".")(0)
        GETDAR(reading, 11)
        MainForm.CBStatic.lblDAFlowValve.Text = VB6.Format(reading, "##0%")
        GETDAR(reading, 2)
        MainForm.CBStatic.lblDASetpoint.Text = PRESSOUT2(reading)
        MainForm.CBStatic.lblCondensorVacuum.Text = PRESSOUT3(GETCND(0))
        MainForm.CBStatic.lblSteamDumpPressure.Text = PRESSOUT2(GETDRM(0)).Split(".")(0)
        MainForm.CBStatic.lblSteamDumpValve.Text = VB6.Format(GETBYS(2), "##0%")
        MainForm.CBStatic.lblSteamDumpSetpoint.Text = PRESSOUT2(GETBYS(3)).Split(".")(0)
        GETTRB(reading, 38)
        MainForm.CBStatic.lblLubeOil.Text = PRESSOUT2(reading).Split(".")(0)
        GETTRB(reading, 37)
        MainForm.CBStatic.lblHydraulicOil.Text = PRESSOUT2(reading).Split(".")(0)

        GETTRB(reading, 39)
        MainForm.CBStatic.lblSteamSeal.Text = PRESSOUT2(reading)
        MainForm.CBStatic.lblHotwellLevel.Text = LEVLOUT1(GETCND(34))
        GETDAR(reading, 30)
        MainForm.CBStatic.lblHotwellLevelSet.Text = LEVLOUT1(reading)
        MainForm.CBStatic.lblCircWaterFlow.Text = FLOWOUT3(GETCND(23))
        MainForm.CBStatic.lblCondInletTemp.Text = TEMPOUT(GETCND(4))
        MainForm.CBStatic.lblCondOutletTemp.Text = TEMPOUT(GETCND(5))
        GETDAR(reading, 24)
        MainForm.CBStatic.lblCondensateTank1.Text = VB6.Format(reading, "##0.0%")
        GETDAR(reading, 25)
        MainForm.CBStatic.lblCondensateTank2.Text = VB6.Format(reading, "##0.0%")
        GETDAR(reading, 20)
        MainForm.CBStatic.lblCondensatePump1.Text = FLOWOUT3(reading)
        GETDAR(reading, 21)
        MainForm.CBStatic.lblCondensatePump2.Text = FLOWOUT3(reading)
        MainForm.CBStatic.lblReactorLevel.Text = LEVLOUT1(GETDRM(2))
        MainForm.CBStatic.lblFeedwaterPressure.Text = FLOWOUT1(GETDRM(3))
        MainForm.CBStatic.lblFeedwaterFlow.Text = FLOWOUT1(GETFED(1)).Split(".")(0)
        XI = VB.Int(GETFED(8))
        If XI = 1 Then
            MainForm.CBStatic.lblFeedwaterValve.Text = VB6.Format(GETFED(0), "00%")
        Else
            MainForm.CBStatic.lblFeedwaterValve.Text = VB6.Format(GETFED(10), "00%")
        End If
        MainForm.CBStatic.lblReactorLevelSet.Text = LEVLOUT1(GETFED(7))
        MainForm.CBStatic.lblStackRadiation.Text = VB6.Format(HEPAGT(5), "##0.0%")
        MainForm.CBStatic.lblHEPABypass.Text = FLOWOUT1(HEPAGT(7))
        GETDAR(reading, 3)
        MainForm.CBStatic.lblDALevel.Text = LEVLOUT1(reading)
        reading = IXCLGT(7)
        MainForm.CBStatic.lblCondPres.Text = VB6.Format(reading, "##0.0%")

        MainForm.CBStatic.lblCondFlow.Text = FLOWOUT1(GETCND(28)).Split(".")(0)
        GETDAR(reading, 13)
        MainForm.CBStatic.lblCondValve.Text = VB6.Format(reading, "##0%")
        GETDAR(reading, 32)
        MainForm.CBStatic.lblPolisherValve.Text = VB6.Format(reading, "##0%")
        reading = IXCLGT(15)
        MainForm.CBStatic.lblCondConductivity.Text = VB6.Format(reading, "##0.00%")

        Static polidif(1) As Short
        polidif(0) = IXCLGT(3)
        Static polidif2(1) As Short
        polidif2(0) = IXCLGT(13)

        Dim dif As Single = 0
        If polidif2(0) >= 0 Then
            If polidif(0) < 0 Then dif += Convert.ToSingle(FLOWOUT1(0)) Else dif += Convert.ToSingle(FLOWOUT1(polidif(0)))
        End If
        polidif(1) = IXCLGT(4)
        polidif2(1) = IXCLGT(14)

        If polidif2(1) >= 0 Then
            If polidif(1) < 0 Then dif += Convert.ToSingle(FLOWOUT1(0)) Else dif += Convert.ToSingle(FLOWOUT1(polidif(1)))
        End If
        MainForm.CBStatic.lblPolisherDifferential.Text = dif

        GETDAR(reading, 1)
        MainForm.CBStatic.lblCondDASet.Text = LEVLOUT1(reading)


    End Sub
End Module

Module SOUNDS
    Public sound_duration(8) As Single

    Private Const update_snd_time As Short = 50 'ms
    Public snd_len As Single 'ms

    Public Sub SOUND_Duration_Count(ByRef index As Short, ByRef Ncode As Short)
        If ALARM_VOL > 0 Then ALARM_VOL = 1
        sound_duration(index) = Ncode
    End Sub
    Public Sub ControlSoundPlayback(ByRef index As Short, ByRef command_Renamed As String, ByRef file_name As String)

        On Error GoTo L0
        On Error GoTo 0
        Exit Sub
L0:

        Exit Sub
    End Sub
    Public Sub START_SOUND(ByRef index As Short, ByRef form_used As System.Windows.Forms.Form)
        Dim snd_file_name, old_path, new_path As String
        Select Case index
            Case 1 To 9 'snd index will be used here to allow for more than 1 of each type sound to be played
                snd_file_name = "EQ_START" & VB6.Format(next_snd_index, "0") & ".MP3"
                old_path = RUNTIME_DRIVE & "\" & RUNTIME_PATH & "\FILES\WAV\"
                new_path = old_path & snd_file_name
            Case Else
        End Select
        If Dir(new_path) <> "" Then
            Call ControlSoundPlayback(next_snd_index, "play", new_path)
            next_snd_index = next_snd_index + 1
            If next_snd_index > 8 Then next_snd_index = 1
        End If
    End Sub
End Module
