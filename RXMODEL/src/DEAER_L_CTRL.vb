' An operator control panel form that passes button, spin-control and image clicks to routines in
' chrnob_32.dll (SETDAR, GETDAR) and to shared routines such as PROCMDI, SETPMP, IXCLST and
' check_4_malf. Paired button arrays use even indexes for on and odd indexes for off. Menu
' handlers either open other views through PROCMDI or rearrange MainForm's child windows. Load and
' FormClosed set and clear the global deaer_lc_loaded flag, which tells other code whether this
' form is open.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Bitmap
Imports System.Drawing.Image
Imports Microsoft.VisualBasic.Compatibility

Friend Class deaer_L_CTRL
    Inherits System.Windows.Forms.form

    ''' <summary>
    ''' Every argument is ByRef, so literal arguments used elsewhere in this form are passed as
    ''' temporary copies. SETDAR takes a value and a slot number, and GETDAR returns a value through
    ''' X.
    ''' </summary>
    Private Declare Sub SETDAR Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short)
    Private Declare Function GETDAR Lib "chrnob_32.dll" (ByRef X As Single, ByRef I As Short) As Short
    Private Declare Function SETMAL Lib "chrnob_32.dll" (ByRef n As Short, ByRef id As Short) As Short
    Private Declare Function GETMAL Lib "chrnob_32.dll" (ByRef n As Short, ByRef id As Short) As Short

    ''' <summary>
    ''' Each *_it_Click handler has no Handles clause and forwards straight to a PROCMDI routine or
    ''' to MainForm.LayoutMdi.
    ''' </summary>
    Private Sub Alarm_it_Click()
        PROCMDI.alarm_up()

    End Sub


    Private Sub arrange_it_Click()

        MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.ArrangeIcons)

    End Sub


    Private Sub bypass_it_Click()
        PROCMDI.bypass_up()

    End Sub


    Private Sub cascade_it_Click()

        MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

    End Sub


    Private Sub cndsr_it_Click()
        PROCMDI.cndsr_up()

    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)

        Dim malf_id As Short

        'Special shortened call for training
        'response always = 1 to indicate user has
        'acknowledged the problem.  This is only
        'for training. The user is supposed to check
        'alarm console during training

        SETDAR(CSng(Index), 1)
        ' Every index sends itself as the value to SETDAR slot 1. Only index 1 also scans
        ' malfunction ids 50 to 52, stopping at the first one that returns a positive id.
        If Index = 1 Then
            'Clear flag to play AVI and see if call_trouble has occurred
            PLAY_TXT_AFTER_AVI = False

            Dim i As Short
            For i = 50 To 52
                malf_id = check_4_malf(i, Me)
                If malf_id > 0 Then Exit For
            Next i
        End If


    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim Index As Short = Command2.GetIndex(eventSender)
        Dim malf_id As Short
        Dim wrk, flag As Short

        'On/Off switches

        flag = 1 - (Index Mod 2)
        ' Int of Index / 2 floors the result, so index 4 gives flag 1 and wrk 2 (start pump 13),
        ' while index 5 gives flag 0 and wrk 2 (stop pump 13).
        wrk = Int(Index / 2)


        If flag = 1 Then

            'Clear flag to play AVI and see if call_trouble has occurred
            PLAY_TXT_AFTER_AVI = False
            malf_id = check_4_malf((wrk + 1), Me)

            ' The start sound plays only when GETCND(12 + wrk) is not 1 and no malfunction was
            ' found. Its sound index is stored on the partner stop button's Tag; otherwise that
            ' Tag is cleared.
            If GETCND(9 + 3 + wrk) <> 1 And malf_id = 0 Then

                'Get sound for start button if same sound is not currently playing
                Command2(Index + 1).Tag = VB6.Format(next_snd_index, "0")
                SOUNDS.START_SOUND(1, model_timer)
            Else
                Command2(Index + 1).Tag = ""
            End If
        Else

            ' On a stop click, this clears the stop button's own Tag, which the start branch set
            ' earlier.
            Command2(Index).Tag = ""
        End If

        'Turn On/Off pump
        wrk = 11 + wrk

        ' Pumps are numbered from 11, so button pair 0 drives pump 11.
        SETPMP(wrk, flag)

    End Sub


    Private Sub Command3_Click(ByRef index As Short)
        ' An even index sends 1 and an odd index sends 0. The second argument is 2 plus the pair
        ' number, so index 3 gives SETCND(0, 3).
        PROCMDI.SETCND((1 - (index Mod 2)), 2 + Int(index / 2))
    End Sub

    Private Sub Command4_Click(ByRef index As Short)
        PROCMDI.SETCND((1 - (index Mod 2)), 0)
    End Sub

    Private Sub Command5_Click(ByRef index As Short)
        ' The flag is inverted compared with Command3 and Command4: an even index sends 0 and an
        ' odd index sends 1.
        PROCMDI.SETCND((index Mod 2), 1)
    End Sub

    Private Sub daer_it_Click()
        PROCMDI.deaer_up()

    End Sub


    Private Sub feed_it_Click()
        PROCMDI.feed_up()

    End Sub


    Private Sub deaer_L_CTRL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        deaer_lc_loaded = True   '-----Sets global flag that indicates form has been loaded

    End Sub


    Private Sub deaer_L_CTRL_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        GLOBALRX.deaer_lc_loaded = False

    End Sub

    Private Sub Image2_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image2.MouseDown
        Dim ndx, wrk, i As Short
        Dim col As Short
        Dim V As Single
        '------Draws a gray box around either IN, OUT, or REGEN (col)
        '------and groups the buttons together by row (wrk)
        ndx = Image2.GetIndex(eventSender)
        ' Image2 is laid out as rows of three (IN, OUT, REGEN). For example, ndx 4 gives col 1 and
        ' wrk 1, so images 3 to 5 are redrawn, image 4 gets Image1(1) and the rest get Image1(0).
        ' The call then becomes IXCLST(0, 2).
        col = ndx Mod 3
        wrk = Int(ndx / 3)
        For i = 0 To 2
            If col = i Then
                Image2(i + (wrk * 3)).Image = Image1(1).Image
            Else
                Image2(i + (wrk * 3)).Image = Image1(0).Image
            End If
        Next i
        i = wrk + 1
        '------Sets polishers 1 or 2
        If col = 0 Then
            'Value for IN
            V = 100
            IXCLST(V, i)
        ElseIf col = 1 Then
            'Value for OUT
            V = 0
            IXCLST(V, i)
        Else
            'Value for REGENERATE
            V = -15
            IXCLST(V, i)
        End If
    End Sub


    Private Sub Spin2_SpinDown() Handles Spin2.SpinDown
        ' DoEvents handles pending window messages before the value is changed.
        System.Windows.Forms.Application.DoEvents()

        ' Each press moves slot 8 by 0.005 in either direction.
        SETDAR(-0.005, 8)
    End Sub

    Private Sub Spin2_SpinUp() Handles Spin2.SpinUp
        System.Windows.Forms.Application.DoEvents()

        SETDAR(0.005, 8)
    End Sub

    Private Sub Spin1_SpinDown() Handles Spin1.SpinDown
        System.Windows.Forms.Application.DoEvents()

        ' Slot 15 moves in steps of 0.02.
        SETDAR(-0.02, 15)
    End Sub

    Private Sub Spin1_SpinUp() Handles Spin1.SpinUp
        System.Windows.Forms.Application.DoEvents()

        SETDAR(0.02, 15)
    End Sub
    Private Sub Spin3_SpinDown() Handles Spin3.SpinDown
        Dim x As Single

        System.Windows.Forms.Application.DoEvents()

        ' The new value of slot 3 is built from the current value of slot 1 plus or minus 0.5.
        ' Repeated presses therefore do not add up past one step.
        GETDAR(x, 1)
        x = x - 0.5
        SETDAR(x, 3)

    End Sub

    Private Sub Spin3_SpinUp() Handles Spin3.SpinUp
        Dim x As Single

        System.Windows.Forms.Application.DoEvents()

        GETDAR(x, 1)
        x = x + 0.5
        SETDAR(x, 3)

    End Sub

    Private Sub reactor_it_Click()
        PROCMDI.reactor_up()

    End Sub


    Private Sub restore_it_Click()
        PROCMDI.rest_f()

    End Sub


    Private Sub save_it_Click()
        PROCMDI.save_f()

    End Sub


    Private Sub tile_h_it_Click()
        MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.TileHorizontal)

    End Sub


    Private Sub tile_v_it_Click()
        MainForm.LayoutMdi(System.Windows.Forms.MdiLayout.TileVertical)

    End Sub


    Private Sub trend_it_Click()
        PROCMDI.trend_up()

    End Sub


    Private Sub turbine_it_Click()
        PROCMDI.turbine_up()

    End Sub


    ''' <summary>
    ''' These handlers are attached to the same Spin events as the parameterless handlers above, and
    ''' their bodies are empty.
    ''' </summary>
    Private Sub Spin2_SpinDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spin2.SpinDown

    End Sub

    Private Sub Spin2_SpinUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spin2.SpinUp

    End Sub

    Private Sub Spin1_SpinDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spin1.SpinDown

    End Sub

    Private Sub Spin1_SpinUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spin1.SpinUp

    End Sub

    Private Sub Spin3_SpinDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spin3.SpinDown

    End Sub

    Private Sub Spin3_SpinUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Spin3.SpinUp

    End Sub


End Class
