' Converts internal process values into display strings, and some entered values back into
' internal form, for one of two unit systems. UNITS_IN_VB selects column 0 or 1 of each
' coefficient table. SET_VB_UNITS must run before any conversion. Until it runs, the tables are
' zero, so outputs read 0.0 and inputs divide by zero. INIT_UNITS reads the current system from
' the native library, and SET_UNITS writes it back. Both keep the two menu checks in step.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Module UNITSMDI
	
	''' <summary>
	''' Must be 0 or 1, since every table is indexed by it and the menu code uses 1 - value.
	''' </summary>
	Public UNITS_IN_VB As Short
	
	Declare Function GETPCL Lib "chrnob_32.dll" (ByRef n As Short) As Short
	Declare Function GETPPX Lib "chrnob_32.dll" (ByRef n As Short) As Short
	Declare Function GETRGB Lib "chrnob_32.dll" (ByRef I As Integer) As Integer
	Declare Sub GTPNAM Lib "chrnob_32.dll" (ByRef n As Short, ByVal lp As String)
	Declare Sub GTPUNI Lib "chrnob_32.dll" (ByRef n As Short, ByRef lp As String)
	Declare Function GETUNI Lib "chrnob_32.dll" () As Short
	Declare Sub SETUNI Lib "chrnob_32.dll" (ByRef I As Short)
	
	''' <summary>
	''' Each table holds factors for unit system 0 and system 1. Slot 2 is never set.
	''' </summary>
	Dim CLEVL1(2) As Single
	Dim CLENT1(2) As Single
	Dim CTEMP1(2) As Single
	Dim CTEMP2(2) As Single
	Dim CPRES1(2) As Single
	Dim CPRES2(2) As Single
	Dim CPRES3(2) As Single
	Dim CPRES4(2) As Single
	Dim CPRES5(2) As Single
	Dim CFLOW1(2) As Single
	Dim CFLOW2(2) As Single
	Dim CFLOW3(2) As Single
	
	''' <summary>
	''' "###0.0" gives one decimal and at least one integer digit, so with system 1 an F of 10
	''' becomes 79.2.
	''' </summary>
	Function FLOWOUT1(ByRef F As Single) As String
		
		Dim OUT As Single
		OUT = CFLOW1(UNITS_IN_VB) * F
		FLOWOUT1 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Function FLOWOUT2(ByRef F As Single) As String
		
		Dim OUT As Single
		OUT = CFLOW2(UNITS_IN_VB) * F
		FLOWOUT2 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Function FLOWOUT3(ByRef F As Single) As String
		
		Dim OUT As Single
		OUT = CFLOW3(UNITS_IN_VB) * F
		FLOWOUT3 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Sub INIT_UNITS()
		
		Dim unit As Short
		
		' A value other than 0 or 1 would fail on the menu index below.
		unit = GETUNI()
		UNITS_IN_VB = unit
		model_timer.uni_m_or_a(unit).Checked = True
		model_timer.uni_m_or_a(1 - unit).Checked = False
		
	End Sub
	
	Function LENTOUT1(ByRef L As Single) As String
		
		Dim OUT As Single
		OUT = CLENT1(UNITS_IN_VB) * L
		LENTOUT1 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Function LENTOUT2(ByRef L As Single) As String
		
		Dim OUT As Single
		OUT = CLENT1(UNITS_IN_VB) * L
		LENTOUT2 = VB6.Format(OUT, "#0.000")
		
	End Function
	
	''' <summary>
	''' Inverse of LEVLOUT1, dividing by the same factor. With system 1, 3.937 returns 10.
	''' </summary>
	Function LEVLIN1(ByRef L As Single) As Single
		
		LEVLIN1 = L / CLEVL1(UNITS_IN_VB)
		
	End Function
	
	Function LEVLOUT1(ByRef L As Single) As String
		
		Dim OUT As Single
		OUT = CLEVL1(UNITS_IN_VB) * L
		LEVLOUT1 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Function PRESSIN1(ByRef P As Single) As Single
		
		PRESSIN1 = P / CPRES1(UNITS_IN_VB)
		
	End Function
	
	''' <summary>
	''' Inverse of PRESSOUT2, restoring the 101.3 offset. With system 1, 14.493 returns 201.3.
	''' </summary>
	Function PRESSIN2(ByRef P As Single) As Single
		
		PRESSIN2 = P / CPRES2(UNITS_IN_VB) + 101.3
		
	End Function
	
	Function PRESSOUT1(ByRef P As Single) As String
		
		Dim OUT As Single
		OUT = CPRES1(UNITS_IN_VB) * P
		PRESSOUT1 = VB6.Format(OUT, "#####0.0")
		
	End Function
	
	''' <summary>
	''' Removes the 101.3 offset before scaling. With system 1, P = 201.3 gives 14.493, shown as
	''' 14.5.
	''' </summary>
	Function PRESSOUT2(ByRef P As Single) As String
		
		Dim OUT As Single
		OUT = CPRES2(UNITS_IN_VB) * (P - 101.3)
		PRESSOUT2 = VB6.Format(OUT, "#####0.0")
		
	End Function
	
	''' <summary>
	''' Reverses the difference before scaling, so P below 101.3 gives a positive result.
	''' </summary>
	Function PRESSOUT3(ByRef P As Single) As String
		
		Dim OUT As Single
		OUT = CPRES3(UNITS_IN_VB) * (101.3 - P)
		PRESSOUT3 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Function PRESSOUT4(ByRef P As Single) As String
		
		Dim OUT As Single
		OUT = CPRES4(UNITS_IN_VB) * P
		PRESSOUT4 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Function PRESSOUT5(ByRef P As Single) As String
		
		Dim OUT As Single
		OUT = CPRES5(UNITS_IN_VB) * P
		PRESSOUT5 = VB6.Format(OUT, "###0.0")
		
	End Function
	
	Sub SET_UNITS(ByRef index As Short)
		
		SETUNI(index)
		UNITS_IN_VB = index
		model_timer.uni_m_or_a(index).Checked = True
		model_timer.uni_m_or_a(1 - index).Checked = False
		' Refreshes the trend labels so they show the new units.
		Call DISPLAY.LABL_TRENDS(0, 9)
		
	End Sub
	
	''' <summary>
	''' Column 0 is mostly identity factors. Column 1 holds the scale factors used by the output and
	''' input routines.
	''' </summary>
	Sub SET_VB_UNITS()
		
		'*** INITIAL SET UP FOR VB FORMATTING ***
		
		'*** STD UNITS ***
		CTEMP1(0) = 1 : CTEMP1(1) = 1.8
		CTEMP2(0) = 0 : CTEMP2(1) = 32
		CLEVL1(0) = 1 : CLEVL1(1) = 0.3937
		CLENT1(0) = 0.0254 : CLENT1(1) = 1
		CPRES1(0) = 1 : CPRES2(0) = 1 : CPRES3(0) = 1
		CPRES4(0) = 1 : CPRES5(0) = 0.001
		CPRES1(1) = 0.14493 : CPRES2(1) = 0.14493
		CPRES3(1) = 0.2954
		CPRES4(1) = 4.012
		CPRES5(1) = 0.14493
		
		'*** FLOWS ***
		CFLOW1(0) = 1 : CFLOW2(0) = 1 : CFLOW3(0) = 1
		CFLOW1(1) = 7.92 : CFLOW2(1) = 1.638 : CFLOW3(1) = 15.85
		
	End Sub
	
	''' <summary>
	''' Scale plus offset. With system 1, T = 100 gives 1.8 * 100 + 32 = 212.0.
	''' </summary>
	Function TEMPOUT(ByRef T As Single) As String
		
		Dim OUT As Single
		OUT = CTEMP1(UNITS_IN_VB) * T + CTEMP2(UNITS_IN_VB)
		TEMPOUT = VB6.Format(OUT, "###0.0")
		
	End Function
End Module
