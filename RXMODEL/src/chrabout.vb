Option Strict Off
Option Explicit On
Module CHRABOUT
	''' <summary>
	''' Binds to the ANSI form of the Windows ShellAbout function, so both strings are marshalled as
	''' ANSI and the window and icon handles travel as 32-bit Integers.
	''' </summary>
	Declare Sub ShellAbout Lib "shell32.dll" Alias "ShellAboutA" (ByVal hwindowner As Integer, ByVal lpszAppName As String, ByVal lpszMoreInfo As String, ByVal hIcon As Integer)
	
	Public Sub showabout(ByRef frm_me As System.Windows.Forms.Form)
		Dim info As String

		' The vbCr ends the first line of the extra-information text shown in the dialog.
		info = "Application : " & "Chernobyl Reactor Simulator" & vbCr
		info = info & "Copyright " & Chr(169) & "1997 - all rights reserved"

        ' The title argument here is not "0", so it is passed through unchanged rather than
        ' replaced by the application's title.
        WinAboutPage(frm_me, info, "")
	End Sub
	Public Sub WinAboutPage(ByRef form_2_use As System.Windows.Forms.Form, ByRef info As String, ByRef title_2_use As String)
        Dim title As String

        ' Only the exact string "0" selects the application's own title; any other value is shown
        ' as given.
        If title_2_use = "0" Then
            title = My.Application.Info.Title
        Else
            title = title_2_use
        End If

        ' The form's handles are converted with ToInt32 to match the Integer parameters of the
        ' declaration.
        ShellAbout(form_2_use.Handle.ToInt32(), title, info, form_2_use.Icon.Handle.ToInt32())

	End Sub

End Module
