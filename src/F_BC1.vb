''' <summary>
''' Holds one instance's manual-control panel: each handler turns a button action into a command
''' string, writing this form's InstanzIndex to M_Var_BT.II and then the command to M_Var_BT.AA. The
''' fields Blow, Manschette and CupUp keep the last state sent for each output, so toggles,
''' right-button holds and the manual-burst switch share them. A left click toggles an output, while
''' holding the right button sets it to 1 and releasing sends 0. The three output buttons are
''' enabled only while manual burst mode ("Output2") is on.
''' </summary>
Public Class F_BC1
    Public InstanzIndex As Byte = 0
    Dim Blow As Boolean = False
    Dim Manschette As Boolean = False
    Dim CupUp As Boolean = False
    Dim EEpromAdress As Byte = 0


    Private Sub BDO_Manual_Burst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDO_Manual_Burst.Click
        ' Static keeps its value between clicks: the first click sends "Output2" and enables the
        ' output buttons, and the next sends "Output1" and disables them again.
        Static Toggel As Byte = 1
        M_Var_BT.II = InstanzIndex
        If Toggel = 1 Then
            M_Var_BT.AA = "Output2"
            Toggel = 2
            ' The flags are seeded from the buttons' colours, so a red button counts as on and the
            ' next toggle continues from the state shown.
            Blow = (BDO_ABl.BackColor = Color.Red)
            Manschette = (BDO_BPr.BackColor = Color.Red)
            CupUp = (BDO_CUp.BackColor = Color.Red)
            BDO_ABl.Enabled = True
            BDO_BPr.Enabled = True
            BDO_CUp.Enabled = True
        Else
            M_Var_BT.AA = "Output1"
            Toggel = 1
            BDO_ABl.Enabled = False
            BDO_BPr.Enabled = False
            BDO_CUp.Enabled = False
        End If
    End Sub

    Private Sub BDO_ABl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDO_ABl.Click
        ' Example: with Blow False, a click flips it to True and sends "Blow1"; a second click
        ' sends "Blow0".
        Blow = Not Blow
        M_Var_BT.II = InstanzIndex
        M_Var_BT.AA = "Blow" & IIf(Blow, "1", "0")
    End Sub

    Private Sub BDO_ABl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BDO_ABl.MouseDown
        If e.Button() = Windows.Forms.MouseButtons.Right Then
            ' Sets the output on while the right button is held; the matching MouseUp handler
            ' sends 0 on release.
            Blow = True
            M_Var_BT.II = InstanzIndex
            M_Var_BT.AA = "Blow" & IIf(Blow, "1", "0")
        End If
    End Sub

    Private Sub BDO_ABl_MouseUp(ByVal sender As Object,
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles BDO_ABl.MouseUp
        If e.Button() = Windows.Forms.MouseButtons.Right Then
            Blow = False
            M_Var_BT.II = InstanzIndex
            M_Var_BT.AA = "Blow" & IIf(Blow, "1", "0")
        End If
    End Sub

    Private Sub BDO_BPr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDO_BPr.Click
        ' Switching the bulb on while CupUp is False asks for confirmation first. Answering No
        ' leaves Manschette False, but "Manschette0" is still sent.
        If CupUp = False Then
            If Manschette = False Then
                Dim OK As DialogResult = MessageBox.Show("Sure? You will expand the bulb without cup?", "You really want this?", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If OK = Windows.Forms.DialogResult.Yes Then
                    Manschette = True
                End If
            Else
                Manschette = False
            End If
        Else
            ' With the cup up, the click is a plain toggle with no prompt.
            Manschette = Not Manschette
        End If
        M_Var_BT.II = InstanzIndex
        M_Var_BT.AA = "Manschette" & IIf(Manschette, "1", "0")
    End Sub

    Private Sub BDO_BPr_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BDO_BPr.MouseDown
        If e.Button() = Windows.Forms.MouseButtons.Right Then
            Manschette = True
            M_Var_BT.II = InstanzIndex
            M_Var_BT.AA = "Manschette" & IIf(Manschette, "1", "0")
        End If
    End Sub

    Private Sub BDO_BPr_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BDO_BPr.MouseUp
        If e.Button() = Windows.Forms.MouseButtons.Right Then
            Manschette = False
            M_Var_BT.II = InstanzIndex
            M_Var_BT.AA = "Manschette" & IIf(Manschette, "1", "0")
        End If
    End Sub

    Private Sub BDO_CUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDO_CUp.Click
        CupUp = Not CupUp
        M_Var_BT.II = InstanzIndex
        M_Var_BT.AA = "CupUp" & IIf(CupUp, "1", "0")
    End Sub

    Private Sub BDO_CUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BDO_CUp.MouseDown
        If e.Button() = Windows.Forms.MouseButtons.Right Then
            CupUp = True
            M_Var_BT.II = InstanzIndex
            M_Var_BT.AA = "CupUp" & IIf(CupUp, "1", "0")
        End If
    End Sub

    Private Sub BDO_CUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BDO_CUp.MouseUp
        If e.Button() = Windows.Forms.MouseButtons.Right Then
            CupUp = False
            M_Var_BT.II = InstanzIndex
            M_Var_BT.AA = "CupUp" & IIf(CupUp, "1", "0")
        End If
    End Sub

    Private Sub LCheck1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LCheck1.Click
        ' The label shows the address being requested, before it is advanced.
        LCheck1.Text = CStr(EEpromAdress)
        M_Var_BT.II = InstanzIndex
        M_Var_BT.AA = "ReadEEprom"
        M_Var_BT.EA = EEpromAdress
        ' Addresses step through 0, 4, 8, 12, 16 and 20, then wrap to 0, so six clicks cover one
        ' cycle.
        EEpromAdress += 4
        If EEpromAdress >= 24 Then
            EEpromAdress = 0
        End If
    End Sub

    Private Sub B_SetAdress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SetAdress.Click
        ' The address number is one-based, so InstanzIndex 0 sets 1.
        M_Var_BT.SetAdressNr = CByte(InstanzIndex + 1)
    End Sub

    ''' <summary>
    ''' The parameter ShowHide shares the method's name and sets whether B_SetAdress is enabled,
    ''' while TextInfo replaces the instruction label's text.
    ''' </summary>
    Public Sub ShowHide(ByVal ShowHide As Boolean, ByVal TextInfo As String)
        B_SetAdress.Enabled = ShowHide
        L_WhatToDo.Text = TextInfo
    End Sub
End Class
