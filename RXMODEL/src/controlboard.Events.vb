' Handles mouse and drag events for the control board form. A left click on a panel picture, or on
' a readout label that forwards to it, opens that panel's window or closes it if it is already
' open; a right click sends the board behind other windows. Dragging Image1 gives a help mode: the
' drag passes over Image1 first, which sets help_flag and shows Label1, and a drop on a panel or
' label then opens a show_help popup with that control's Tag text near the drop point. The
' handlers share help_flag, the single SHStatic popup, mouseDownFlag for starting the drag, and a
' cached drag cursor. Moving over a panel also copies the part of its Tag before the first colon
' to bottom_Info.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class controlboard
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region
	
	''' <summary>
	''' Double-clicking any board control brings the board forward and ends help mode. The open help
	''' popup is closed and help_flag is cleared, so a later drop shows nothing until a new drag
	''' passes over Image1.
	''' </summary>
	Private Sub click1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _click1_17.DoubleClick, _click1_10.DoubleClick, _click1_9.DoubleClick, _click1_4.DoubleClick, _click1_21.DoubleClick, _click1_20.DoubleClick, _click1_19.DoubleClick, _click1_18.DoubleClick, _click1_16.DoubleClick, _click1_15.DoubleClick, _click1_13.DoubleClick, _click1_12.DoubleClick, _click1_11.DoubleClick, _click1_8.DoubleClick, _click1_7.DoubleClick, _click1_6.DoubleClick, _click1_3.DoubleClick, _click1_0.DoubleClick, _click1_1.DoubleClick, _click1_2.DoubleClick, _click1_14.DoubleClick, lblNeutronRate.DoubleClick, lblNeutronFlux.DoubleClick, lblThermalPower.DoubleClick, lblRemainingFuel.DoubleClick, lblLoop2Void.DoubleClick, lblLoop2Flow.DoubleClick, lblLoop1Void.DoubleClick, lblLoop1Flow.DoubleClick, lblECCPump2.DoubleClick, lblECCPump1.DoubleClick, lblECCFlow.DoubleClick, lblDieselRPM.DoubleClick, lblDieselFlow.DoubleClick, lblECCSSet.DoubleClick, lblOCCSFuel2.DoubleClick, lblOCCSTemp2.DoubleClick, lblOCCSFlow2.DoubleClick, lblOCCSFuel1.DoubleClick, lblOCCSTemp1.DoubleClick, lblOCCSFlow1.DoubleClick, lblRDrainOpen.DoubleClick, lblTurbPresSet.DoubleClick, lblMWOutput.DoubleClick, lblMainPressure.DoubleClick, lblTurbineValveOpen.DoubleClick, lblTurbineRPM.DoubleClick, lblDASetpoint.DoubleClick, lblDAFlowValve.DoubleClick, lblDAPressure.DoubleClick, lblCondensorVacuum.DoubleClick, lblSteamDumpValve.DoubleClick, lblSteamDumpPressure.DoubleClick, lblSteamDumpSetpoint.DoubleClick, lblSteamSeal.DoubleClick, lblHydraulicOil.DoubleClick, lblLubeOil.DoubleClick, lblHotwellLevel.DoubleClick, lblHotwellLevelSet.DoubleClick, lblCondOutletTemp.DoubleClick, lblCondInletTemp.DoubleClick, lblCircWaterFlow.DoubleClick, lblCondensatePump2.DoubleClick, lblCondensatePump1.DoubleClick, lblCondensateTank2.DoubleClick, lblCondensateTank1.DoubleClick, lblReactorLevelSet.DoubleClick, lblFeedwaterValve.DoubleClick, lblFeedwaterFlow.DoubleClick, lblFeedwaterPressure.DoubleClick, lblReactorLevel.DoubleClick, lblHEPABypass.DoubleClick, lblStackRadiation.DoubleClick, lblCondDASet.DoubleClick, lblPolisherDifferential.DoubleClick, lblCondConductivity.DoubleClick, lblPolisherValve.DoubleClick, lblCondValve.DoubleClick, lblCondFlow.DoubleClick, lblCondPres.DoubleClick, lblDALevel.DoubleClick
		Call move_to_top(Me)
		'UPGRADE_NOTE: Object SHStatic may not be destroyed until it is garbage collected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6E35BFF6-CD74-4B09-9689-3E1A43DF8969"'
		If SHStatic Is Nothing = False Then SHStatic.Close()
		help_flag = 0
	End Sub
	''' <summary>
	''' Puts the text before the first colon of Tag into bottom_Info, so "Feedwater: pumps and
	''' valves" shows "Feedwater". InStr gives 0 when there is no colon and 1 when Tag starts with
	''' one; both fail the test below and leave bottom_Info showing its earlier text.
	''' </summary>
	Sub show_bottom_info(ByVal Tag As String)
		Dim position As Short
		position = InStr(1, Tag, ":")
		If position > 1 Then
			bottom_Info.Text = Mid(Tag, 1, position - 1)
		End If
	End Sub
	
	''' <summary>
	''' Only arms the drag; the drag itself starts in MouseMove once the pointer moves with a button
	''' held.
	''' </summary>
	Private Sub Image1_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image1.MouseDown
		If Image1 Is Nothing = False Then
			mouseDownFlag = True
		End If
	End Sub
	Private Sub Image1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image1.MouseMove
		' Mono delivers MouseMove while DoDragDrop runs (until the drop or cancel), so the flag is
		' cleared before the drag starts and each press starts at most one drag. A click leaves the flag
		' set; a later move with no button held starts none (under Mono it would run to the next click).
		If mouseDownFlag And eventArgs.Button <> System.Windows.Forms.MouseButtons.None Then mouseDownFlag = False : Image1.DoDragDrop(Image1.Image, System.Windows.Forms.DragDropEffects.All)
		mouseDownFlag = False
	End Sub
	
	''' <summary>
	''' Accepts any dragged data on every panel, label and Image1 by offering all effects. If the
	''' effect stayed None, the drop would be refused and click1_DragDrop would not run.
	''' </summary>
	Private Sub Click_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles _click1_17.DragEnter, _click1_10.DragEnter, _click1_9.DragEnter, _click1_4.DragEnter, Image1.DragEnter, _click1_21.DragEnter, _click1_20.DragEnter, _click1_19.DragEnter, _click1_18.DragEnter, _click1_16.DragEnter, _click1_15.DragEnter, _click1_13.DragEnter, _click1_12.DragEnter, _click1_11.DragEnter, _click1_8.DragEnter, _click1_7.DragEnter, _click1_6.DragEnter, _click1_3.DragEnter, _click1_0.DragEnter, _click1_1.DragEnter, _click1_2.DragEnter, _click1_14.DragEnter, lblNeutronRate.DragEnter, lblNeutronFlux.DragEnter, lblThermalPower.DragEnter, lblRemainingFuel.DragEnter, lblLoop2Void.DragEnter, lblLoop2Flow.DragEnter, lblLoop1Void.DragEnter, lblLoop1Flow.DragEnter, lblECCPump2.DragEnter, lblECCPump1.DragEnter, lblECCFlow.DragEnter, lblDieselRPM.DragEnter, lblDieselFlow.DragEnter, lblECCSSet.DragEnter, lblOCCSFuel2.DragEnter, lblOCCSTemp2.DragEnter, lblOCCSFlow2.DragEnter, lblOCCSFuel1.DragEnter, lblOCCSTemp1.DragEnter, lblOCCSFlow1.DragEnter, lblRDrainOpen.DragEnter, lblTurbPresSet.DragEnter, lblMWOutput.DragEnter, lblMainPressure.DragEnter, lblTurbineValveOpen.DragEnter, lblTurbineRPM.DragEnter, lblDASetpoint.DragEnter, lblDAFlowValve.DragEnter, lblDAPressure.DragEnter, lblCondensorVacuum.DragEnter, lblSteamDumpValve.DragEnter, lblSteamDumpPressure.DragEnter, lblSteamDumpSetpoint.DragEnter, lblSteamSeal.DragEnter, lblHydraulicOil.DragEnter, lblLubeOil.DragEnter, lblHotwellLevel.DragEnter, lblHotwellLevelSet.DragEnter, lblCondOutletTemp.DragEnter, lblCondInletTemp.DragEnter, lblCircWaterFlow.DragEnter, lblCondensatePump2.DragEnter, lblCondensatePump1.DragEnter, lblCondensateTank2.DragEnter, lblCondensateTank1.DragEnter, lblReactorLevelSet.DragEnter, lblFeedwaterValve.DragEnter, lblFeedwaterFlow.DragEnter, lblFeedwaterPressure.DragEnter, lblReactorLevel.DragEnter, lblHEPABypass.DragEnter, lblStackRadiation.DragEnter, lblCondDASet.DragEnter, lblPolisherDifferential.DragEnter, lblCondConductivity.DragEnter, lblPolisherValve.DragEnter, lblCondValve.DragEnter, lblCondFlow.DragEnter, lblCondPres.DragEnter, lblDALevel.DragEnter
		eventArgs.Effect = System.Windows.Forms.DragDropEffects.All
	End Sub
	
	''' <summary>
	''' Drag cursor built from Image1's picture on the first GiveFeedback and reused for every later
	''' drag while the form lives.
	''' </summary>
	Private helpCursor As System.Windows.Forms.Cursor
	Private Sub Image1_GiveFeedback(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.GiveFeedbackEventArgs) Handles Image1.GiveFeedback
		' Turning off the default cursors is what lets Cursor.Current below replace the system
		' drag cursor during the drag.
		eventArgs.UseDefaultCursors = False
		
		' Image1.Image must be a Bitmap, otherwise CType throws here. The drag cursor is made from
		' this picture, once: feedback comes many times a drag.
		If helpCursor Is Nothing Then
			Dim bitMap As Bitmap = CType(Image1.Image, Bitmap)
			' GetHicon makes an icon handle from the bitmap, and the cursor is created from that
			' handle, so the drag pointer looks like Image1.
			Dim myIcon As Icon = Icon.FromHandle(bitMap.GetHicon)
			helpCursor = New System.Windows.Forms.Cursor(myIcon.Handle)
		End If
		System.Windows.Forms.Cursor.Current = helpCursor
	End Sub
	
	
	''' <summary>
	''' Shows the help popup for the drop target. A drop counts as a help request only when
	''' help_flag was set by the drag passing over Image1 and the target has a non-empty Tag;
	''' otherwise any open popup is just closed. Any earlier popup is closed first, so at most one
	''' is open. Tag is read late-bound from the Object sender, which Option Strict Off allows.
	''' </summary>
	Private Sub click1_DragDrop(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles _click1_17.DragDrop, _click1_10.DragDrop, _click1_9.DragDrop, _click1_4.DragDrop, _click1_21.DragDrop, _click1_20.DragDrop, _click1_19.DragDrop, _click1_18.DragDrop, _click1_16.DragDrop, _click1_15.DragDrop, _click1_13.DragDrop, _click1_12.DragDrop, _click1_11.DragDrop, _click1_8.DragDrop, _click1_7.DragDrop, _click1_6.DragDrop, _click1_3.DragDrop, _click1_0.DragDrop, _click1_1.DragDrop, _click1_2.DragDrop, _click1_14.DragDrop, lblNeutronRate.DragDrop, lblNeutronFlux.DragDrop, lblThermalPower.DragDrop, lblRemainingFuel.DragDrop, lblLoop2Void.DragDrop, lblLoop2Flow.DragDrop, lblLoop1Void.DragDrop, lblLoop1Flow.DragDrop, lblECCPump2.DragDrop, lblECCPump1.DragDrop, lblECCFlow.DragDrop, lblDieselRPM.DragDrop, lblDieselFlow.DragDrop, lblECCSSet.DragDrop, lblOCCSFuel2.DragDrop, lblOCCSTemp2.DragDrop, lblOCCSFlow2.DragDrop, lblOCCSFuel1.DragDrop, lblOCCSTemp1.DragDrop, lblOCCSFlow1.DragDrop, lblRDrainOpen.DragDrop, lblTurbPresSet.DragDrop, lblMWOutput.DragDrop, lblMainPressure.DragDrop, lblTurbineValveOpen.DragDrop, lblTurbineRPM.DragDrop, lblDASetpoint.DragDrop, lblDAFlowValve.DragDrop, lblDAPressure.DragDrop, lblCondensorVacuum.DragDrop, lblSteamDumpValve.DragDrop, lblSteamDumpPressure.DragDrop, lblSteamDumpSetpoint.DragDrop, lblSteamSeal.DragDrop, lblHydraulicOil.DragDrop, lblLubeOil.DragDrop, lblHotwellLevel.DragDrop, lblHotwellLevelSet.DragDrop, lblCondOutletTemp.DragDrop, lblCondInletTemp.DragDrop, lblCircWaterFlow.DragDrop, lblCondensatePump2.DragDrop, lblCondensatePump1.DragDrop, lblCondensateTank2.DragDrop, lblCondensateTank1.DragDrop, lblReactorLevelSet.DragDrop, lblFeedwaterValve.DragDrop, lblFeedwaterFlow.DragDrop, lblFeedwaterPressure.DragDrop, lblReactorLevel.DragDrop, lblHEPABypass.DragDrop, lblStackRadiation.DragDrop, lblCondDASet.DragDrop, lblPolisherDifferential.DragDrop, lblCondConductivity.DragDrop, lblPolisherValve.DragDrop, lblCondValve.DragDrop, lblCondFlow.DragDrop, lblCondPres.DragDrop, lblDALevel.DragDrop
		If help_flag And (eventSender.Tag <> "") Then
			'UPGRADE_NOTE: Object SHStatic may not be destroyed until it is garbage collected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6E35BFF6-CD74-4B09-9689-3E1A43DF8969"'
			If SHStatic Is Nothing = False Then SHStatic.Close()
			' A new popup is made for each drop and stays hidden while it is placed and sized.
			SHStatic = New show_help
			SHStatic.Visible = False
			' DragEventArgs X and Y are screen coordinates. Subtracting MainForm's bounds makes
			' them relative to MainForm, and the popup is raised 50 pixels above the drop point.
			SHStatic.Top = VB.Int(eventArgs.Y) - 50 - MainForm.Bounds.Y
			SHStatic.Left = VB.Int(eventArgs.X) - MainForm.Bounds.X
			' The text is measured as one line in the popup's font; that width drives both the
			' popup width and its line count below.
			Dim textSize As System.Drawing.Size = TextRenderer.MeasureText(eventSender.Tag, SHStatic.Label1.Font)
			SHStatic.Label1.Text = eventSender.Tag
			' Width is capped at 500 pixels. The text area holds two lines, or for a wider text one
			' line per full 500 pixels plus two spare lines: width 1200 and line height 16 give
			' (2 + 2) * 16 = 64. A line is the font's line spacing, which can be more than the
			' measured text height.
			Dim popupWidth As Integer = Math.Min(textSize.Width, 500)
			Dim textHeight As Integer = 2 * SHStatic.Label1.Font.Height
			If textSize.Width > 500 Then
				textHeight = ((textSize.Width \ 500) + 2) * SHStatic.Label1.Font.Height
			End If
			SHStatic.Size = New System.Drawing.Size(popupWidth, textHeight)
			
			' Keeps the popup's right edge within the board's right edge. With the board at Left
			' 100 and Width 800 the edge is 900, so a 500-wide popup at Left 700 moves to Left
			' 400.
			If SHStatic.Left + SHStatic.Width > Me.Width + Me.Left Then
				SHStatic.Left = Me.Width + Me.Left - SHStatic.Width
			End If
			' Same clamp for the bottom edge, using the board's Top plus Height.
			If SHStatic.Top + SHStatic.Height > Me.Top + Me.Height Then
				SHStatic.Top = (Me.Top + Me.Height) - SHStatic.Height
			End If
			' Style 0 shows the popup modeless, so the board stays usable while it is open. Showing
			' it places it by its default bounds, so the bounds set above are put back, with the
			' text area's height below the title bar. The board has the same frame as the popup,
			' and is tall enough to measure it.
			Dim placed As System.Drawing.Rectangle = SHStatic.Bounds
			VB6.ShowForm(SHStatic, VB6.FormShowConstants.Modeless, Nothing)
			SHStatic.BringToFront()
			SHStatic.WindowState = System.Windows.Forms.FormWindowState.Normal
			SHStatic.Bounds = placed
			SHStatic.Height = textHeight + Me.Height - Me.ClientSize.Height
			SHStatic.Label1.Top = 0
			SHStatic.Label1.Left = 0
			' The label is kept 15 pixels narrower than the popup (a 500-wide popup gives a
			' 485-wide label) and as tall as the popup including its frame.
			SHStatic.Label1.MaximumSize = New System.Drawing.Size(SHStatic.Size.Width - 15, SHStatic.Size.Height)
			' The label fills that size, so the text wraps in it.
			SHStatic.Label1.MinimumSize = SHStatic.Label1.MaximumSize
			' The status line also shows the Tag's heading, through the same colon split used on
			' mouse move.
			Call show_bottom_info(eventSender.Tag)
			' Shown only after the label has its text and final size.
			SHStatic.Visible = True
		Else
			'UPGRADE_NOTE: Object SHStatic may not be destroyed until it is garbage collected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6E35BFF6-CD74-4B09-9689-3E1A43DF8969"'
			If SHStatic Is Nothing = False Then SHStatic.Close()
		End If
		' Cleared after every drop on these controls, with or without a popup, so each help
		' request needs a fresh drag over Image1.
		help_flag = 0
	End Sub
	
	''' <summary>
	''' Label1 is shown only while the drag is over Image1; reaching a panel or label hides it
	''' again.
	''' </summary>
	Private Sub click1_DragOver(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles _click1_17.DragOver, _click1_10.DragOver, _click1_9.DragOver, _click1_4.DragOver, _click1_21.DragOver, _click1_20.DragOver, _click1_19.DragOver, _click1_18.DragOver, _click1_16.DragOver, _click1_15.DragOver, _click1_13.DragOver, _click1_12.DragOver, _click1_11.DragOver, _click1_8.DragOver, _click1_7.DragOver, _click1_6.DragOver, _click1_3.DragOver, _click1_0.DragOver, _click1_1.DragOver, _click1_2.DragOver, _click1_14.DragOver, lblNeutronRate.DragOver, lblNeutronFlux.DragOver, lblThermalPower.DragOver, lblRemainingFuel.DragOver, lblLoop2Void.DragOver, lblLoop2Flow.DragOver, lblLoop1Void.DragOver, lblLoop1Flow.DragOver, lblECCPump2.DragOver, lblECCPump1.DragOver, lblECCFlow.DragOver, lblDieselRPM.DragOver, lblDieselFlow.DragOver, lblECCSSet.DragOver, lblOCCSFuel2.DragOver, lblOCCSTemp2.DragOver, lblOCCSFlow2.DragOver, lblOCCSFuel1.DragOver, lblOCCSTemp1.DragOver, lblOCCSFlow1.DragOver, lblRDrainOpen.DragOver, lblTurbPresSet.DragOver, lblMWOutput.DragOver, lblMainPressure.DragOver, lblTurbineValveOpen.DragOver, lblTurbineRPM.DragOver, lblDASetpoint.DragOver, lblDAFlowValve.DragOver, lblDAPressure.DragOver, lblCondensorVacuum.DragOver, lblSteamDumpValve.DragOver, lblSteamDumpPressure.DragOver, lblSteamDumpSetpoint.DragOver, lblSteamSeal.DragOver, lblHydraulicOil.DragOver, lblLubeOil.DragOver, lblHotwellLevel.DragOver, lblHotwellLevelSet.DragOver, lblCondOutletTemp.DragOver, lblCondInletTemp.DragOver, lblCircWaterFlow.DragOver, lblCondensatePump2.DragOver, lblCondensatePump1.DragOver, lblCondensateTank2.DragOver, lblCondensateTank1.DragOver, lblReactorLevelSet.DragOver, lblFeedwaterValve.DragOver, lblFeedwaterFlow.DragOver, lblFeedwaterPressure.DragOver, lblReactorLevel.DragOver, lblHEPABypass.DragOver, lblStackRadiation.DragOver, lblCondDASet.DragOver, lblPolisherDifferential.DragOver, lblCondConductivity.DragOver, lblPolisherValve.DragOver, lblCondValve.DragOver, lblCondFlow.DragOver, lblCondPres.DragOver, lblDALevel.DragOver
		
		Label1.Visible = False
		
	End Sub
	
	''' <summary>
	''' Handles MouseClick on the panel pictures, and is also called directly by the label Click
	''' handlers below with the matching picture box as sender. A left click toggles that panel's
	''' window: if its loaded flag is false, a new form is created, shown modeless in normal state
	''' and given a fixed size; otherwise the open form is closed. A right click sends the board
	''' back.
	''' </summary>
	Private Sub click1_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _click1_17.MouseClick, _click1_10.MouseClick, _click1_9.MouseClick, _click1_4.MouseClick, _click1_21.MouseClick, _click1_20.MouseClick, _click1_19.MouseClick, _click1_18.MouseClick, _click1_16.MouseClick, _click1_15.MouseClick, _click1_13.MouseClick, _click1_12.MouseClick, _click1_11.MouseClick, _click1_8.MouseClick, _click1_7.MouseClick, _click1_6.MouseClick, _click1_3.MouseClick, _click1_0.MouseClick, _click1_1.MouseClick, _click1_2.MouseClick, _click1_14.MouseClick
		' MouseButtons.Left is &H100000 and Right is &H200000, so integer division maps left to 1
		' and right to 2. Middle (&H400000) gives 4, which matches neither branch and does
		' nothing.
		Dim Button As Short = eventArgs.Button \ &H100000
		
		Dim monitorIndex As Integer
		Dim senderName As String
		senderName = CType(eventSender, System.Windows.Forms.PictureBox).Name
		' The name must be "_click1_" (8 characters) followed by the index, so "_click1_17" gives
		' 17. Any other name makes Integer.Parse throw, and a sender that is not a PictureBox
		' fails the cast above.
		monitorIndex = Integer.Parse(Microsoft.VisualBasic.Right(senderName, senderName.Length - 8))
		
		'UPGRADE_NOTE: Object SHStatic may not be destroyed until it is garbage collected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6E35BFF6-CD74-4B09-9689-3E1A43DF8969"'
		If SHStatic Is Nothing = False Then SHStatic.Close()
		' Any click closes the popup and ends help mode, whatever the button.
		help_flag = 0
		If Button = 1 Then
			' The wait cursor covers form creation and is put back after the Select.
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			Select Case monitorIndex
				Case 0
					' Every toggling case follows this pattern. The *_loaded flags are only read
					' in this file, so a click opens the window while its flag is off and closes
					' it while it is on.
					If Not react_rod_loaded Then
						REACT_ROD = New REACT_ROD
						VB6.ShowForm(Me.REACT_ROD, VB6.FormShowConstants.Modeless, Nothing)
						Me.REACT_ROD.WindowState = System.Windows.Forms.FormWindowState.Normal
						' Each window gets its own fixed size after it is shown.
						REACT_ROD.Size = New System.Drawing.Size(434, 426)
					Else
						REACT_ROD.Close()
					End If
				Case 1
					If Not rx_control_loaded Then
						RX_CONTROL = New RX_CONTROL
						VB6.ShowForm(Me.RX_CONTROL, VB6.FormShowConstants.Modeless, Nothing)
						Me.RX_CONTROL.WindowState = System.Windows.Forms.FormWindowState.Normal
						RX_CONTROL.Size = New System.Drawing.Size(276, 314)
					Else
						RX_CONTROL.Close()
					End If
				Case 2
					If Not maincp1_loaded Then
						maincp1 = New maincp1
						VB6.ShowForm(Me.maincp1, VB6.FormShowConstants.Modeless, Nothing)
						Me.maincp1.WindowState = System.Windows.Forms.FormWindowState.Normal
						maincp1.Size = New System.Drawing.Size(220, 270)
					Else
						maincp1.Close()
					End If
				Case 3
					If Not maincp2_loaded Then
						maincp2 = New maincp2
						VB6.ShowForm(Me.maincp2, VB6.FormShowConstants.Modeless, Nothing)
						Me.maincp2.WindowState = System.Windows.Forms.FormWindowState.Normal
						maincp2.Size = New System.Drawing.Size(220, 269)
					Else
						maincp2.Close()
					End If
				Case 4
					If Not ecc_control_loaded Then
						ECC_CONTROL = New ECC_CONTROL
						VB6.ShowForm(Me.ECC_CONTROL, VB6.FormShowConstants.Modeless, Nothing)
						Me.ECC_CONTROL.WindowState = System.Windows.Forms.FormWindowState.Normal
						ECC_CONTROL.Size = New System.Drawing.Size(265, 380)
					Else
						ECC_CONTROL.Close()
					End If
				' There is no case for index 5, and no _click1_5 is wired to this handler.
				Case 6
					If Not drain_ctrl_loaded Then
						Drain_ctrl = New Drain_ctrl
						VB6.ShowForm(Me.Drain_ctrl, VB6.FormShowConstants.Modeless, Nothing)
						Me.Drain_ctrl.WindowState = System.Windows.Forms.FormWindowState.Normal
						Drain_ctrl.Size = New System.Drawing.Size(225, 109)
					Else
						Drain_ctrl.Close()
					End If
					
				Case 7
					If Not sd_cooling_loaded Then
						SD_COOLING = New SD_COOLING
						VB6.ShowForm(Me.SD_COOLING, VB6.FormShowConstants.Modeless, Nothing)
						Me.SD_COOLING.WindowState = System.Windows.Forms.FormWindowState.Normal
						SD_COOLING.Size = New System.Drawing.Size(386, 246)
					Else
						SD_COOLING.Close()
					End If
				Case 8
					If Not turb_sc_loaded Then
						Me.turbine_s_ctrl = New turbine_s_ctrl
						VB6.ShowForm(Me.turbine_s_ctrl, VB6.FormShowConstants.Modeless, Nothing)
						Me.turbine_s_ctrl.WindowState = System.Windows.Forms.FormWindowState.Normal
						turbine_s_ctrl.Size = New System.Drawing.Size(454, 347)
					Else
						turbine_s_ctrl.Close()
					End If
				Case 9
					If Not deaer_pc_loaded Then
						deaer_P_CTRL = New deaer_P_CTRL
						VB6.ShowForm(Me.deaer_P_CTRL, VB6.FormShowConstants.Modeless, Nothing)
						Me.deaer_P_CTRL.WindowState = System.Windows.Forms.FormWindowState.Normal
						deaer_P_CTRL.Size = New System.Drawing.Size(266, 145)
					Else
						deaer_P_CTRL.Close()
					End If
				Case 10
					If Not CNDSR_v_loaded Then
						cndsr_v = New cndsr_v
						VB6.ShowForm(Me.cndsr_v, VB6.FormShowConstants.Modeless, Nothing)
						Me.cndsr_v.WindowState = System.Windows.Forms.FormWindowState.Normal
						cndsr_v.Size = New System.Drawing.Size(215, 139)
					Else
						cndsr_v.Close()
					End If
				Case 11
					If Not bypass_0_loaded Then
						bypass_0 = New bypass_0
						VB6.ShowForm(Me.bypass_0, VB6.FormShowConstants.Modeless, Nothing)
						Me.bypass_0.WindowState = System.Windows.Forms.FormWindowState.Normal
						bypass_0.Size = New System.Drawing.Size(197, 123)
					Else
						bypass_0.Close()
					End If
				Case 12
					If Not turb_aux_loaded Then
						turb_aux = New turb_aux
						VB6.ShowForm(Me.turb_aux, VB6.FormShowConstants.Modeless, Nothing)
						Me.turb_aux.WindowState = System.Windows.Forms.FormWindowState.Normal
						turb_aux.Size = New System.Drawing.Size(193, 246)
					Else
						turb_aux.Close()
					End If
				Case 13
					If Not HOTW_LEVEL_CTRL_LOADED Then
						HOTW_LEVEL_CTRL = New HOTW_LEVEL_CTRL
						VB6.ShowForm(Me.HOTW_LEVEL_CTRL, VB6.FormShowConstants.Modeless, Nothing)
						Me.HOTW_LEVEL_CTRL.WindowState = System.Windows.Forms.FormWindowState.Normal
						HOTW_LEVEL_CTRL.Size = New System.Drawing.Size(368, 115)
					Else
						HOTW_LEVEL_CTRL.Close()
					End If
				Case 14
					If Not cndsr_0_loaded Then
						' This panel is opened through cndsr_up rather than created here, but it
						' is closed directly through CNDSR_0.
						Call cndsr_up()
					Else
						CNDSR_0.Close()
					End If
				Case 15
					If Not COND_MAKEUP_LOADED Then
						COND_MAKEUP = New COND_MAKEUP
						VB6.ShowForm(Me.COND_MAKEUP, VB6.FormShowConstants.Modeless, Nothing)
						Me.COND_MAKEUP.WindowState = System.Windows.Forms.FormWindowState.Normal
						COND_MAKEUP.Size = New System.Drawing.Size(233, 195)
					Else
						COND_MAKEUP.Close()
					End If
					
				Case 16
					If Not feed_pmp_loaded Then
						feed_pmp = New feed_pmp
						VB6.ShowForm(Me.feed_pmp, VB6.FormShowConstants.Modeless, Nothing)
						Me.feed_pmp.WindowState = System.Windows.Forms.FormWindowState.Normal
						feed_pmp.Size = New System.Drawing.Size(247, 506)
					Else
						feed_pmp.Close()
					End If
				Case 17
					If Not HEPA_FLTR_LOADED Then
						HEPA_FLTR = New HEPA_FLTR
						VB6.ShowForm(Me.HEPA_FLTR, VB6.FormShowConstants.Modeless, Nothing)
						Me.HEPA_FLTR.WindowState = System.Windows.Forms.FormWindowState.Normal
						HEPA_FLTR.Size = New System.Drawing.Size(244, 177)
					Else
						HEPA_FLTR.Close()
					End If
				Case 18
					' Indexes 18 to 20 have no open/close toggle here; each click calls its helper
					' routine.
					Call trend_up()
				Case 19
					Call alarm_up()
				Case 20
					Call scemat_up()
				Case 21
					If Not deaer_lc_loaded Then
						deaer_L_CTRL = New deaer_L_CTRL
						VB6.ShowForm(Me.deaer_L_CTRL, VB6.FormShowConstants.Modeless, Nothing)
						Me.deaer_L_CTRL.WindowState = System.Windows.Forms.FormWindowState.Normal
						deaer_L_CTRL.Size = New System.Drawing.Size(431, 265)
					Else
						deaer_L_CTRL.Close()
					End If
			End Select
			Me.Cursor = System.Windows.Forms.Cursors.Default
		Else
			' A right click on a panel sends the board to the bottom.
			If Button = 2 Then Call move_to_bottom(Me)
		End If
	End Sub
	
	''' <summary>
	''' Hovering over a panel hides Label1 and shows the panel's heading on the status line.
	''' </summary>
	Private Sub click1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _click1_17.MouseMove, _click1_10.MouseMove, _click1_9.MouseMove, _click1_4.MouseMove, _click1_21.MouseMove, _click1_20.MouseMove, _click1_19.MouseMove, _click1_18.MouseMove, _click1_16.MouseMove, _click1_15.MouseMove, _click1_13.MouseMove, _click1_12.MouseMove, _click1_11.MouseMove, _click1_8.MouseMove, _click1_7.MouseMove, _click1_6.MouseMove, _click1_3.MouseMove, _click1_0.MouseMove, _click1_1.MouseMove, _click1_2.MouseMove, _click1_14.MouseMove
		Label1.Visible = False
		Call show_bottom_info(eventSender.Tag)
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The button acknowledges alarms through ack_alarms; nothing else in this file changes.
		Call ack_alarms()
	End Sub
	
	''' <summary>
	''' Sizes and places the board when it loads, and enables drop on every panel picture, on Image1
	''' and on Picture1.
	''' </summary>
	Private Sub controlboard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Width = Picture1.Width
		' The client area is the picture plus the bottom line plus 100 twips. That is about 7 pixels
		' at 96 DPI, where one pixel is 15 twips. The frame is added, so a caption bar (Mono draws
		' one on this MDI child) does not hide the bottom line.
		Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Picture1.Height) + VB6.PixelsToTwipsY(bottom_Info.Height) + 100) + Me.Height - Me.ClientSize.Height
		' Centres the board across MainForm by converting both widths to twips and back. With
		' MainForm at 1280 and the board at 1024 pixels at 96 DPI, (19200 - 15360) / 2 = 1920
		' twips, which is 128 pixels.
		Me.Left = VB6.TwipsToPixelsX(((VB6.PixelsToTwipsX(MainForm.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2))
		Me.Top = 0
		' AllowDrop must be true for a control to receive DragEnter, DragOver and DragDrop.
		_click1_0.AllowDrop = True
		_click1_1.AllowDrop = True
		_click1_2.AllowDrop = True
		_click1_3.AllowDrop = True
		_click1_4.AllowDrop = True
		_click1_6.AllowDrop = True
		_click1_7.AllowDrop = True
		_click1_8.AllowDrop = True
		_click1_9.AllowDrop = True
		_click1_10.AllowDrop = True
		_click1_11.AllowDrop = True
		_click1_12.AllowDrop = True
		_click1_13.AllowDrop = True
		_click1_14.AllowDrop = True
		_click1_15.AllowDrop = True
		_click1_16.AllowDrop = True
		_click1_17.AllowDrop = True
		_click1_18.AllowDrop = True
		_click1_19.AllowDrop = True
		_click1_20.AllowDrop = True
		_click1_21.AllowDrop = True
		Image1.AllowDrop = True
		Picture1.AllowDrop = True
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		' The status line gets a fixed 1024 by 28 size after the board height has already been
		' computed from its earlier height.
		bottom_Info.Size = New System.Drawing.Size(1024, 28)
	End Sub
	
	''' <summary>
	''' A drop back on Image1 opens no popup; it only hides Label1.
	''' </summary>
	Private Sub Image1_DragDrop(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles Image1.DragDrop
		
		Label1.Visible = False
	End Sub
	
	''' <summary>
	''' A drag from Image1 starts over Image1, so this handler arms help mode, and Label1 stays
	''' shown while the pointer remains here.
	''' </summary>
	Private Sub Image1_DragOver(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles Image1.DragOver
		help_flag = True
		Label1.Visible = True
	End Sub
	
	''' <summary>
	''' Pressing Label2 shows Label1, the same label a drag over Image1 shows.
	''' </summary>
	Private Sub Label2_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
		Label1.Visible = True
	End Sub
	
	''' <summary>
	''' A double-click on the background raises the board but, unlike a double-click on a control,
	''' leaves help_flag and the popup alone.
	''' </summary>
	Private Sub Picture1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.DoubleClick
		Call move_to_top(Me)
	End Sub
	
	Private Sub Picture1_DragOver(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DragEventArgs) Handles Picture1.DragOver
		' Leaving Image1 for the background hides Label1. help_flag stays set, so a later drop on
		' a panel still shows help.
		Label1.Visible = False
	End Sub
	
	Private Sub Picture1_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture1.MouseDown
		' Uses the same button decoding as click1_MouseDown: right sends the board to the bottom,
		' left brings it to the top.
		Dim Button As Short = eventArgs.Button \ &H100000
		
		If Button = 2 Then
			Call move_to_bottom(Me)
		ElseIf Button = 1 Then 
			Call move_to_top(Me)
		End If
	End Sub
	
	Private Sub Picture1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture1.MouseMove
		' Any move over the background hides Label1.
		Label1.Visible = False
	End Sub
	
	''' <summary>
	''' Each label group forwards its click to click1_MouseDown with the picture box of the same
	''' panel as sender, so clicking a readout acts like clicking its panel; these four map to
	''' _click1_1. Taking MouseEventArgs for the Click event relies on Option Strict Off, and e's
	''' Button then picks the action.
	''' </summary>
	Private Sub lblNeutronRate_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblNeutronRate.Click, lblNeutronFlux.Click, lblThermalPower.Click, lblRemainingFuel.Click
		click1_MouseDown(_click1_1, e)
	End Sub
	
	''' <summary>
	''' Here e is EventArgs and is converted to MouseEventArgs at the call, which throws if the
	''' click carried no mouse data; the same holds for the forwarding handlers below.
	''' </summary>
	Private Sub lblLoop1Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLoop1Flow.Click, lblLoop1Void.Click
		click1_MouseDown(_click1_2, e)
	End Sub
	
	Private Sub lblLoop2Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLoop2Flow.Click, lblLoop2Void.Click
		click1_MouseDown(_click1_3, e)
	End Sub
	
	Private Sub lblECCFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblECCFlow.Click, lblECCPump1.Click, lblECCPump2.Click, lblDieselFlow.Click, lblDieselRPM.Click, lblECCSSet.Click
		click1_MouseDown(_click1_4, e)
	End Sub
	
	Private Sub lblRDrainOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRDrainOpen.Click
		' A single label maps to panel 6.
		click1_MouseDown(_click1_6, e)
	End Sub
	
	Private Sub lblOCCSFlow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOCCSFlow1.Click, lblOCCSTemp1.Click, lblOCCSFuel1.Click, lblOCCSFlow2.Click, lblOCCSTemp2.Click, lblOCCSFuel2.Click
		' Both sets of OCCS readouts map to panel 7.
		click1_MouseDown(_click1_7, e)
	End Sub
	
	Private Sub lblTurbineRPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTurbPresSet.Click, lblMWOutput.Click, lblMainPressure.Click, lblTurbineValveOpen.Click, lblTurbineRPM.Click
		click1_MouseDown(_click1_8, e)
	End Sub
	
	Private Sub lblDAPressure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDASetpoint.Click, lblDAFlowValve.Click, lblDAPressure.Click
		click1_MouseDown(_click1_9, e)
	End Sub
	
	Private Sub lblCondensorVacuum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCondensorVacuum.Click
		click1_MouseDown(_click1_10, e)
	End Sub
	
	Private Sub lblSteamDumpPressure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSteamDumpSetpoint.Click, lblSteamDumpValve.Click, lblSteamDumpPressure.Click
		click1_MouseDown(_click1_11, e)
	End Sub
	
	Private Sub lblLubeOil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSteamSeal.Click, lblHydraulicOil.Click, lblLubeOil.Click
		click1_MouseDown(_click1_12, e)
	End Sub
	
	Private Sub lblHotwellLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHotwellLevel.Click, lblHotwellLevelSet.Click
		click1_MouseDown(_click1_13, e)
	End Sub
	
	Private Sub lblCircWaterFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCondOutletTemp.Click, lblCondInletTemp.Click, lblCircWaterFlow.Click
		click1_MouseDown(_click1_14, e)
	End Sub
	
	Private Sub lblCondensateTank1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCondensatePump2.Click, lblCondensatePump1.Click, lblCondensateTank2.Click, lblCondensateTank1.Click
		click1_MouseDown(_click1_15, e)
	End Sub
	
	Private Sub lblReactorLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReactorLevelSet.Click, lblFeedwaterValve.Click, lblFeedwaterFlow.Click, lblFeedwaterPressure.Click, lblReactorLevel.Click
		click1_MouseDown(_click1_16, e)
	End Sub
	
	Private Sub lblStackRadiation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHEPABypass.Click, lblStackRadiation.Click
		click1_MouseDown(_click1_17, e)
	End Sub
	
	''' <summary>
	''' These eight labels all forward to panel 21.
	''' </summary>
	Private Sub lblDALevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCondDASet.Click, lblPolisherDifferential.Click, lblCondConductivity.Click, lblPolisherValve.Click, lblCondValve.Click, lblCondFlow.Click, lblCondPres.Click, lblDALevel.Click
		click1_MouseDown(_click1_21, e)
	End Sub
	
	''' <summary>
	''' Handles the same four labels' Click with the plain EventArgs signature and has no body, so
	''' the forwarding for these labels is done by the MouseEventArgs overload above.
	''' </summary>
	Private Sub lblNeutronRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNeutronRate.Click, lblNeutronFlux.Click, lblThermalPower.Click, lblRemainingFuel.Click
	End Sub
	
End Class
