Option Strict Off
Option Explicit On
Module PROCINI
	Public Declare Function LoadLibrary Lib "Kernel32"  Alias "LoadLibraryA"(ByVal lpLibFileName As String) As Integer
    Public Declare Function GetModuleFileName Lib "Kernel32"  Alias "GetModuleFileNameA"(ByVal hModule As Integer, ByVal lpFileName As String, ByVal nSize As Integer) As Integer
	Public Declare Function GetModuleUsage Lib "Kernel32"  Alias "GetModuleUsage"(ByVal hModule As Short) As Integer
	Public Declare Sub FreeLibrary Lib "Kernel32" (ByVal hLibModule As Short)
	Public Declare Sub FreeModule Lib "Kernel32" (ByVal hModule As Short)
    Public Windows_dir As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(256)
    Public Declare Function GetWindowsDirectory Lib "Kernel32"  Alias "GetWindowsDirectoryA"(ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
	Public HELP_DIR As String
    Public Declare Function GetPrivateProfileInt Lib "Kernel32"  Alias "GetPrivateProfileIntA"(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
	Public HELP_PATH As String
    Public Declare Function GetPrivateProfileString Lib "Kernel32"  Alias "GetPrivateProfileStringA"(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Function WritePrivateProfileString Lib "Kernel32"  Alias "WritePrivateProfileStringA"(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
	Public HELP_STRING As String
    Public Declare Function GETPAR Lib "chrnob_32.dll" (ByRef I As Short) As Short
    Public file_name_ini As String
	Public Last_help_it As Short
    Public LESSON_NAMES(15) As String
    Public UNITS_INI As Short
	Public Lessonstart(15) As Integer
	''' <summary>
	''' Returns 1 to go ahead, 0 when the user cancels or a file to load is missing, and 2 when Dir
	''' raises an error. Dir overwrites fname, and it is put back only when 1 is returned. An
	''' operation other than 1 or 2 yields 1 unless Dir fails.
	''' </summary>
	Function CONFIRM_FILE(ByRef fname As String, ByRef operation As Short) As Integer
		'Determines if specified file exists (operation=2) or does not exist (operation=1).
        Dim crlf As String
		CONFIRM_FILE = 1
		
		Dim dir_ok As Object
		Dim savefnam As String
		Dim Reply As Short
		Dim message As Object
		
		crlf = vbCrLf
		
        savefnam = fname
		On Error GoTo file_error
		dir_ok = 1
		' Dir returns only the bare file name, or "" when nothing matches, hence the copy in
		' savefnam.
		fname = Dir(fname)
		On Error GoTo 0
		
		' The error handler sets dir_ok to 0 and resumes here, so any Dir failure ends with 2 after
		' the Disk Error box.
		If dir_ok <> 1 Then
			CONFIRM_FILE = 2
			Exit Function
		End If
		
		If fname <> "" And operation = 1 Then
			'a current file exists.  give user choice of overwriting this
			'file or specifying a new name.
			message = savefnam & crlf
			message = message & "This file already exists !" & crlf & crlf
            message = message & "Replace existing file ?" & crlf
            Reply = MsgBox(message, MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Save File Message")
            ' Len serves as a test for a non-empty name. OK gives 1, and Cancel gives 2, which
            ' becomes 0 below.
            If Reply = vbOK And Len(savefnam) Then
                'may not be compatible with * specifier....
                If InStr(savefnam, "*") <= 0 And InStr(savefnam, "?") <= 0 Then
                    Kill(savefnam)
                End If
            End If
        Else
            If fname = "" And operation = 2 Then
                message = savefnam & crlf
                message = message & "This file does not exist !" & crlf
                Reply = MsgBox(message, MsgBoxStyle.Information, "Load File Message")
                ' Forces the 0 result whatever button closed the box.
                Reply = 2
            Else
                If fname = "" And operation = 1 Then
                    Reply = 1
                Else
                    Reply = 1
                End If
            End If
        End If

        If Reply > 1 Then
            'this file does not exist when user wants to load it or,
            'cancel operation was selected by user.
            CONFIRM_FILE = 0
            Exit Function
        Else
            CONFIRM_FILE = 1
            fname = savefnam
        End If
        Exit Function


file_error: 
        'an error occured in attempt to open a nonexistant file for output
		CONFIRM_FILE = 0
        dir_ok = 0
        MsgBox("Disk Error", MsgBoxStyle.Information, "Error # " & Str(Err.Number))
        'any error is treated as a cancel of operation with this file
        Resume Next
	End Function
	
	Sub GET_HELP_DIR()


    End Sub
	
	Function get_ini_filename(ByRef fname As String) As String
		Dim WINDOWS_LOCATION As String
		Dim TEMPDIR As String
		Dim LOC_CNTR As Integer

        ' The return is the path length without the terminating null, used to cut off the rest of
        ' the 256-character buffer.
        LOC_CNTR = GetWindowsDirectory(Windows_dir.Value, 256)
		
        WINDOWS_LOCATION = Mid(Windows_dir.Value, 1, LOC_CNTR)
        TEMPDIR = "chrnobyl\ini\" & fname
        On Error GoTo bad_directory
        ' Looks first under chrnobyl\ini relative to the current directory, then in the Windows
        ' directory, and returns "" when neither holds the file. The name Dir reports must equal
        ' fname, letter case aside.
        If UCase(Dir(TEMPDIR)) = UCase(fname) Then
            get_ini_filename = TEMPDIR
        Else
            GoTo bad_directory
        End If
        On Error GoTo 0
        Exit Function
		
		' try real hard first to find the path
bad_directory: 
        TEMPDIR = WINDOWS_LOCATION & "\" & fname
        On Error GoTo can_not_find_it
		If UCase(Dir(TEMPDIR)) = UCase(fname) Then
            get_ini_filename = TEMPDIR
		Else
			GoTo can_not_find_it
		End If
		On Error GoTo 0
		Exit Function
		
		' well, maybe I will let the user find it
can_not_find_it: 
		' just let the user find it again
		' since not found in path above
        get_ini_filename = ""
	End Function

    Sub GetDriveStrings()
        Dim UNITS_NAME As String
        Dim SLASH_POS As Short
        Dim DIR_PATH As String
        Dim DEFAULT_STRING As String
        Dim LPBUFFER As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(80)
        Dim file_name As String
        Dim lengthstr As Integer
        Dim SECTION As String
        Dim ENTRY As String
        Dim [DEFAULT] As Short

        file_name_ini = get_ini_filename("CHRNOBYL.ini")
        file_name = file_name_ini
        DEFAULT_STRING = ""

        ' DRIVES, RUN FILES, SAVED FILES and ICD FILES are not read from the file; the paths below
        ' are fixed.
        SECTION = "DRIVES"
        DATA_DRIVE = "Chernobyl\Chernobyl CD"

        SECTION = "DIRECTORIES"
        ENTRY = "RUN FILES"
        RUNTIME_DRIVE = ""
        RUNTIME_PATH = "CHRNOBYL"

        ENTRY = "SAVED FILES"
        SAVED_PATH = "CHRNOBYL\FILES\SAVED"

        ENTRY = "ICD FILES"
        IC_DATA_PATH = "CHRNOBYL\FILES\IC_DATA"

        ENTRY = "AVI FILES"
        ' The returned count excludes the padding of the 80-character buffer, which is why the
        ' lengths below use it rather than Len.
        lengthstr = GetPrivateProfileString(SECTION, ENTRY, DEFAULT_STRING, LPBUFFER.Value, Len(LPBUFFER.Value), file_name)

        ' A backslash among the first three characters is taken as a drive prefix to strip.
        SLASH_POS = InStr(1, LPBUFFER.Value, "\", 1)
        If SLASH_POS > 0 And SLASH_POS < 4 Then
            AVI_DIR = Mid(LPBUFFER.Value, SLASH_POS + 1, Math.Max(0, lengthstr - SLASH_POS))
        Else
            AVI_DIR = Mid(LPBUFFER.Value, 1, Math.Max(0, lengthstr))
        End If
        AVI_PATH = DATA_DRIVE & "\" & AVI_DIR

        ENTRY = "SOUND FILES"
        lengthstr = GetPrivateProfileString(SECTION, ENTRY, DEFAULT_STRING, LPBUFFER.Value, Len(LPBUFFER.Value), file_name)
        ' Drops a three-character drive prefix. For example, "D:\SOUND" has length 8 and gives
        ' "SOUND"; three characters or fewer leave SOUND_PATH empty.
        If lengthstr > 3 Then
            SOUND_PATH = Mid(LPBUFFER.Value, 4, Math.Max(0, lengthstr - 3))
        Else
            SOUND_PATH = ""
        End If

        SECTION = "SETTINGS"
        ENTRY = "AVI VOLUME"
        [DEFAULT] = 200
        ' 200 is used when the key is missing; a value beyond the Short range raises an overflow
        ' error on assignment.
        AVI_VOL = GetPrivateProfileInt(SECTION, ENTRY, [DEFAULT], file_name)

        DEFAULT_STRING = "AMERICAN"
        ENTRY = "DISPLAY UNITS"
        lengthstr = GetPrivateProfileString(SECTION, ENTRY, DEFAULT_STRING, LPBUFFER.Value, Len(LPBUFFER.Value), file_name)
        UNITS_NAME = UCase(Mid(LPBUFFER.Value, 1, Math.Max(0, lengthstr)))
        
        ' METRIC is tested first, so a value naming both is metric, and a value naming neither is
        ' metric too. Only AMERICAN without METRIC, or the missing-key default, gives 1.
        If InStr(1, UNITS_NAME, "METRIC") Then
            UNITS_INI = 0
        Else
            If (InStr(1, UNITS_NAME, "AMERICAN")) Then
                UNITS_INI = 1
            Else
                UNITS_INI = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' A flag of 0 disables and any nonzero value enables items 1 to Last_help_it; index 0 is never
    ''' touched.
    ''' </summary>
    Sub help_it_active(ByRef flag As Short)
        Dim I As Short
		' determine if help it menu option should be enabled

        If Last_help_it > 0 Then
            For I = 1 To Last_help_it
                MainForm.help_it(I).Enabled = flag
            Next I
        End If
    End Sub

    Function load_fortran_dll() As Integer
        Dim y, HNDL As Integer
        ' dll_filename must hold the library name before this call. Afterwards it holds the module
        ' path, cut to the length GetModuleFileName reports.
        HNDL = LoadLibrary(dll_filename.Value)
        y = GetModuleFileName(HNDL, dll_filename.Value, 128)
        dll_filename.Value = Mid(dll_filename.Value, 1, y)
        load_fortran_dll = HNDL
    End Function
	
    Sub UNLOAD_ALL_FORMS()
        Dim CNTR As Short
        ' Closes from the last form back, since each close removes a form from the collection. If
        ' a close leaves the count unchanged, for instance when it is cancelled, the loop stops
        ' instead of repeating.
        CNTR = My.Application.OpenForms.Count
        While CNTR > 0
            My.Application.OpenForms(CNTR - 1).Close()
            If CNTR = My.Application.OpenForms.Count Then Exit While
            CNTR = CNTR - 1
        End While
    End Sub
	
	
	Sub unload_dll(ByRef hndl As Short)
		' unloads any dll run from fortran (via dll call or any
		' call library call-ins for Visual Basic....
	End Sub
End Module
