' Lets the user pick which of 30 named entries each of ten numbered trend positions shows, and
' adjust each position's vertical offset. Clicking TRENDS toggles List1, which is filled once from
' UNITSMDI.GTPNAM. A Command1 button then resets its position's offset with SETYOF and assigns the
' selected entry with SETPPX, and LABL_TRENDS relabels it. The Spin1 controls step an offset by
' one. Load and close set and clear the shared TREND_SELECT_LOADED flag.
Imports Microsoft.VisualBasic.Compatibility.VB6

Friend Class trend_select
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nonzero once List1 holds the 30 names, so toggling again adds no duplicates; cleared on
    ''' close so the next load refills the list.
    ''' </summary>
    Dim LISTDONE As Short

    Private Declare Sub SETPLT Lib "chrnob_32.dll" (ByRef I As Short)
    Private Declare Function GETPLT Lib "chrnob_32.dll" () As Short
    Private Declare Sub GRINIT Lib "chrnob_32.dll" ()
    Private Declare Function GETPCL Lib "chrnob_32.dll" (ByRef n As Short) As Short
    Private Declare Function GETPPX Lib "chrnob_32.dll" (ByRef n As Short) As Short
    Private Declare Function GETRGB Lib "chrnob_32.dll" (ByRef I As Integer) As Integer
    Private Declare Sub GTPNAM Lib "chrnob_32.dll" (ByRef n As Short, ByRef lp As String)
    Private Declare Sub GTPUNI Lib "chrnob_32.dll" (ByRef n As Short, ByRef lp As String)
    Private Declare Sub SETYOF Lib "chrnob_32.dll" (ByRef n As Short, ByRef V As Short)
    Private Declare Sub SETPPX Lib "chrnob_32.dll" (ByRef n As Short, ByRef P As Short)

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)
        Dim I As Short
        Dim J As Short

        ' Control index is 0-based but the DLL numbers positions from 1, so button 2 addresses
        ' position 3; the offset is zeroed even when no list entry is selected.
        I = Index + 1
        J = 0
        Call SETYOF(I, J)
        If List1.SelectedIndex >= 0 Then
            ' List position 0 becomes entry 1, matching the 1 to 30 order in which the list was
            ' filled.
            J = List1.SelectedIndex + 1
            Call SETPPX(I, J)
        End If
        ' Same index as both bounds refreshes only this button's label.
        Call LABL_TRENDS(Index, Index)
    End Sub

    Private Sub trend_select_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        ' Docks the form at the top right of MainForm, 90 units in from its right edge.
        Me.Left = MainForm.Width - Me.Width - 90
        TREND_SELECT_LOADED = -1
        ' Labels all ten positions, 0 through 9, on first display.
        Call LABL_TRENDS(0, 9)
    End Sub

    Private Sub trend_select_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LISTDONE = 0
        TREND_SELECT_LOADED = 0
    End Sub

    Private Sub Picture1_Click()
        If List1.Visible = True Then
            List1.Visible = Not List1.Visible
            List1.SelectedIndex = -1
        End If
    End Sub

    Private Sub Spin1_SpinDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spin1_4.SpinDown, Spin1_9.SpinDown, Spin1_8.SpinDown, Spin1_7.SpinDown, Spin1_6.SpinDown, Spin1_5.SpinDown, Spin1_3.SpinDown, Spin1_2.SpinDown, Spin1_1.SpinDown, Spin1_0.SpinDown
        Dim U As Short
        Dim index As Integer

        ' Takes the digits after the six-character "Spin1_" prefix, so "Spin1_7" gives 7 and
        ' position 8.
        index = Integer.Parse(Microsoft.VisualBasic.Right(sender.name, sender.name.length - 6))
        System.Windows.Forms.Application.DoEvents()
        U = index + 1
        ' Moves the offset down one step; SpinUp passes +1 instead.
        Call SETYOF(U, -1)
    End Sub

    Private Sub Spin1_SpinUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spin1_9.SpinUp, Spin1_8.SpinUp, Spin1_7.SpinUp, Spin1_6.SpinUp, Spin1_5.SpinUp, Spin1_4.SpinUp, Spin1_3.SpinUp, Spin1_2.SpinUp, Spin1_1.SpinUp, Spin1_0.SpinUp
        Dim U As Short
        Dim index As Integer

        index = Integer.Parse(Microsoft.VisualBasic.Right(sender.name, sender.name.length - 6))
        System.Windows.Forms.Application.DoEvents()
        U = index + 1
        Call SETYOF(U, 1)
    End Sub

    Private Sub TRENDS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRENDS.Click
        Dim I As Short
        Dim NN As New FixedLengthString(35)

        List1.Visible = Not List1.Visible
        If List1.Visible = False Then
            ' Clearing the selection on hide means a later Command1 click only resets the offset.
            List1.SelectedIndex = -1
        Else
            If Not LISTDONE Then
                For I = 1 To 30
                    'CHRNOB_32.DLL replaced by UNITSMDI.DLL
                    Call UNITSMDI.GTPNAM(I, NN.Value)
                    List1.Items.Add(NN.Value)
                Next I
                LISTDONE = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle-and-fill logic as TRENDS_Click, sharing LISTDONE.
    ''' </summary>
    Private Sub TRSEL_Click()
        Dim I As Short
        Dim NN As New FixedLengthString(35)

        List1.Visible = Not List1.Visible
        If List1.Visible = False Then
            List1.SelectedIndex = -1
        Else
            If Not LISTDONE Then
                For I = 1 To 30
                    'CHRNOB_32.DLL replaced by UNITSMDI.DLL
                    Call UNITSMDI.GTPNAM(I, NN.Value)
                    List1.Items.Add(NN.Value)
                Next I
                LISTDONE = True
            End If
        End If
    End Sub
End Class
