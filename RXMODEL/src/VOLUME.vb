''' <summary>
''' Keeps a volume-control flag; load_vol_control does nothing for any state.
''' </summary>
Module VOLUME
	Public VOLUME_CONTROL_LOADED As Short
	
	Sub load_vol_control(ByRef State As Short)
		
		If State = 1 Then
			Exit Sub
		End If
		
	End Sub
End Module
