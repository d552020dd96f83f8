''' <summary>
''' A settings dialog that mirrors the shared oINI values. Showing it copies oINI into the controls
''' (Ini2Form), and hiding it writes them back (Form2Ini). While it is open, most edits go straight
''' to oINI and are applied at once through F_ and F_TE. Two flags set the order: IniControlsLoaded
''' keeps the handlers from acting until Ini2Form has filled the controls, and InitReady, set only
''' after Ini2Form, keeps loading from reopening the COM port or input device. A timer watches the
''' available COM ports, and a password unlocks the advanced group box.
''' </summary>
Public Class F_Set

   ''' <summary>
   ''' Clamp limits for the pressure and volume scale text boxes; out-of-range input is rewritten to
   ''' the nearest bound.
   ''' </summary>
   Public ScalePreMin As Short = 1
   Public ScalePreMax As Short = 30
   Public ScaleVolMin As Short = 1
   Public ScaleVolMax As Short = 120
   Public KeyUp_Gre As Byte = 207
   Public KeyGreRed As Byte = 166
   Public KeyRedLow As Byte = 127
   Public asd As String = ""
   ''' <summary>
   ''' Taken when the form object is constructed; CB_ENC_CheckedChanged measures its three-second
   ''' grace period from here.
   ''' </summary>
   Private ReadOnly TimeFormStart As DateTime = Date.Now
   Private IniControlsLoaded As Boolean = False
   Private InitReady As Boolean = False
   Private PWOK As Boolean = False

   Public Sub New()
      InitializeComponent()
   End Sub
   ''' <summary>
   ''' User mode shows only the upper part of the form (height 288), leaving the locked group boxes
   ''' out of view.
   ''' </summary>
   Public Sub ShowDialogUser()
      Size = New Point(410, 288)
      MyBase.ShowDialog()
   End Sub
   ''' <summary>
   ''' Full mode makes the form 518 high and enables both group boxes without asking for a password.
   ''' </summary>
   Public Sub ShowDialogFull()
      Size = New Point(410, 518)
      GB_3.Enabled = True
      GB_5.Enabled = True
      MyBase.ShowDialog()
   End Sub

   Private Sub F_Set_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
      If Me.Visible Then
         Ini2Form()
         Timer1.Enabled = True
         InitReady = True
      Else
         ' Writes the values back before the timer stops and the advanced groups are locked, so
         ' the next ShowDialog starts locked again.
         Form2Ini()
         InitReady = False
         Timer1.Enabled = False
         GB_3.Enabled = False
         GB_5.Enabled = False
         TB_pass.Visible = False
         TB_pass.Text = ""
         GB_3.Enabled = False
         GB_5.Enabled = False
      End If
   End Sub

   Private Sub Ini2Form()

      TB_Width.Text = oINI.MainWindowSize.X
      TB_Height.Text = oINI.MainWindowSize.Y
      CB_Maximized.Checked = (oINI.MainWindowState = FormWindowState.Maximized)

      NUD_NrOfHeads.Value = oINI.NumberOfHeads
      TB_SmoothDepth.Text = oINI.SmoothingDepth
      TB_ComNr.Text = oINI.ComPortNo
      TB_ScalePressure.Text = oINI.ScalePressure
      TB_ScaleVolume.Text = oINI.ScaleVolume

      ' A stored fraction outside 0.2–1, for example 1.5, is replaced by 0.35 in the control; oINI
      ' keeps the old value until Form2Ini writes the control back.
      If oINI.LimitOfLow < 0.2 Or oINI.LimitOfLow > 1 Then
         NUD_LimitOfLow.Value = 0.35
      Else
         NUD_LimitOfLow.Value = oINI.LimitOfLow
      End If
      L_AvComPorts.Text = ComPortsExistS
      CB_ENC.Checked = oINI.EncryptRes
      CB_BT2.Checked = oINI.ADConv

      NUD_PreCor.Value = Val(oINI.PreCor)
      NUD_VolCor.Value = Val(oINI.VolCor)
      TB_ChannelAct.Text = oINI.TraChAct
      TB_WriteInterval.Text = oINI.Integer_0.ToString
      TB_Integer2.Text = oINI.Integer_1.ToString

      IniControlsLoaded = True

   End Sub

   Private Sub Form2Ini()

      ' Width and height are stored only when both fields are numeric; otherwise the previous size
      ' stays.
      If IsNumeric(TB_Width.Text) AndAlso IsNumeric(TB_Height.Text) Then
         oINI.MainWindowSize.X = TB_Width.Text
         oINI.MainWindowSize.Y = TB_Height.Text
      End If
      If CB_Maximized.Checked Then
         oINI.MainWindowState = FormWindowState.Maximized
      Else
         oINI.MainWindowState = FormWindowState.Normal
      End If

      oINI.NumberOfHeads = NUD_NrOfHeads.Value
      oINI.SmoothingDepth = TB_SmoothDepth.Text
      oINI.ComPortNo = TB_ComNr.Text
      oINI.ScalePressure = TB_ScalePressure.Text
      oINI.ScaleVolume = TB_ScaleVolume.Text
      oINI.LimitOfLow = NUD_LimitOfLow.Value
      ComPortsExistS = L_AvComPorts.Text
      oINI.EncryptRes = CB_ENC.Checked
      oINI.ADConv = CB_BT2.Checked
      oINI.PreCor = NUD_PreCor.Value.ToString
      oINI.VolCor = NUD_VolCor.Value.ToString
      oINI.TraChAct = TB_ChannelAct.Text
      oINI.Integer_0 = Val(TB_WriteInterval.Text)
      oINI.Integer_1 = Val(TB_Integer2.Text)
      ' Runs last, so it sees the PreCor and VolCor values written just above.
      F_TE.SetCorrections()
   End Sub

   Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
      ' Ports are polled only when ADConv is off. The port list is snapshotted before ComportExist
      ' refreshes it, and the port is reopened only when the list text changes.
      If oINI.ADConv = False Then
         Dim sAv As String = ComPortsExistS
         ComportExist()
         L_AvComPorts.Text = ComPortsExistS
         If sAv <> ComPortsExistS Then
            ComOpen()
         End If
      End If
   End Sub

   Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK.Click
      Me.DialogResult = Windows.Forms.DialogResult.OK
      Me.Close()
   End Sub

   Private Sub B_Defaults_Click(sender As Object, e As EventArgs) Handles B_Defaults.Click
      'erstes Focussen oder noch keine INI eingelesen, zurück
      If IniControlsLoaded = False Then Exit Sub

      ' Each click moves one step through a cycle. Maximized goes to Normal at 1024x768; Normal at
      ' width 1024 goes to 1280x960; any other width becomes 1280 and the window is maximized.
      If F_.WindowState = FormWindowState.Maximized Then
         'vom großen Fenster zurück zum Startbildschirm 
         F_.WindowState = FormWindowState.Normal
         SetSizeToValue(1024, 768)
      Else
         'vom startbildschirm in größeres Fenster 
         If oINI.MainWindowSize.X = 1024 Then
            SetSizeToValue(1280, 960)
         Else
            oINI.MainWindowSize.X = 1280
            F_.WindowState = FormWindowState.Maximized
         End If
      End If

      ' Shows the resulting size and state in the dialog's own fields.
      TB_Width.Text = oINI.MainWindowSize.X.ToString
      TB_Height.Text = oINI.MainWindowSize.Y.ToString
      CB_Maximized.Checked = (F_.WindowState = FormWindowState.Maximized)
   End Sub

   Private Sub TB_WidthHeight_Leave(sender As Object, e As EventArgs) _
      Handles TB_Height.Leave, TB_Width.Leave
      Dim X, Y As Short
      ' Both fields must parse as Short; if either is blank, not a number or above 32767, nothing
      ' is applied.
      If Not Short.TryParse(TB_Width.Text, X) OrElse Not Short.TryParse(TB_Height.Text, Y) Then Exit Sub
      SetSizeToValue(X, Y)
   End Sub

   Sub SetSizeToValue(X As Short, Y As Short)
      If IniControlsLoaded = False Then Exit Sub
      oINI.MainWindowSize.X = X
      oINI.MainWindowSize.Y = Y
      ' Runs after the new size is stored in oINI and before F_ is resized and moved to the stored
      ' location.
      F_.LocationKorrigation()
      F_.Size = New Point(X, Y)
      F_.Location = New System.Drawing.Point(oINI.MainWindowLocation.X, oINI.MainWindowLocation.Y)
   End Sub

   Private Sub CB_Maximized_Click(sender As Object, e As EventArgs) Handles CB_Maximized.Click
      'erstes Focussen, Denn noch keine INI eingelesen, zurück
      If IniControlsLoaded = False Then Exit Sub
      ' The window state goes to oINI first and is then applied to F_ from there.
      oINI.MainWindowState = IIf(CB_Maximized.Checked, FormWindowState.Maximized, FormWindowState.Normal)
      F_.WindowState = oINI.MainWindowState
   End Sub

   Private Sub NUD_NrOfHeads_ValueChanged(sender As Object, e As EventArgs) Handles NUD_NrOfHeads.ValueChanged
      If IniControlsLoaded = False Then Exit Sub
      oINI.NumberOfHeads = NUD_NrOfHeads.Value
      F_TE.SetAktHeads()
   End Sub

   Private Sub TB_SmoothDepth_TextChanged(sender As Object, e As EventArgs) Handles TB_SmoothDepth.TextChanged
      If IniControlsLoaded = False Then Exit Sub
      oINI.SmoothingDepth = Val(TB_SmoothDepth.Text)
   End Sub

   Private Sub TB_ScalePressure_TextChanged(sender As Object, e As EventArgs) Handles TB_ScalePressure.TextChanged
      If IniControlsLoaded = False Then Exit Sub
      ' Example: typing 45 sets the text to 30, which raises this handler again and then passes
      ' both checks. Non-numeric text reads as 0 and becomes 1.
      If Val(TB_ScalePressure.Text) < ScalePreMin Then TB_ScalePressure.Text = ScalePreMin
      If Val(TB_ScalePressure.Text) > ScalePreMax Then TB_ScalePressure.Text = ScalePreMax
      oINI.ScalePressure = TB_ScalePressure.Text
      F_TE.C1Chart1_Skala()
      F_TE.ShowLimitGrafs()
   End Sub

   Private Sub TB_ScaleVolume_TextChanged(sender As Object, e As EventArgs) Handles TB_ScaleVolume.TextChanged
      If IniControlsLoaded = False Then Exit Sub
      ' Same clamping as pressure, with limits 1–120; the chart scale and limit graphs are redrawn
      ' after each accepted value.
      If Val(TB_ScaleVolume.Text) < ScaleVolMin Then TB_ScaleVolume.Text = ScaleVolMin
      If Val(TB_ScaleVolume.Text) > ScaleVolMax Then TB_ScaleVolume.Text = ScaleVolMax
      oINI.ScaleVolume = TB_ScaleVolume.Text
      F_TE.C1Chart1_Skala()
      F_TE.ShowLimitGrafs()
   End Sub

   Private Sub NUD_limitoflow_ValueChanged(sender As Object, e As EventArgs) Handles NUD_LimitOfLow.ValueChanged
      If IniControlsLoaded = False Then Exit Sub
      oINI.LimitOfLow = NUD_LimitOfLow.Value
      F_TE.ShowLimitGrafs()
   End Sub

   Private Sub CB_ENC_CheckedChanged(sender As Object, e As EventArgs) Handles CB_ENC.CheckedChanged
      'erstes Focussen, Denn noch keine INI eingelesen, zurück
      Dim Time As DateTime = Date.Now
      ' Changes in the first three seconds after construction are ignored, so loading the checkbox
      ' does not start TestSave.
      Dim Differenz As New TimeSpan(Time.Ticks - TimeFormStart.Ticks)
      If Differenz.TotalSeconds > 3 Then F_TE.TestSave("")
   End Sub

   Private Sub CB_BT2_CheckedChanged(sender As Object, e As EventArgs) Handles CB_BT2.CheckedChanged
      ' The COM controls are enabled or disabled even during loading, so they match the checkbox
      ' Ini2Form sets; oINI and the input device change only after InitReady.
      L_ComNr.Enabled = Not CB_BT2.Checked
      TB_ComNr.Enabled = Not CB_BT2.Checked
      L_AvComPorts.Enabled = Not CB_BT2.Checked
      'erstes Focussen, Denn noch keine INI eingelesen, zurück
      If InitReady = False Then Exit Sub
      oINI.ADConv = CB_BT2.Checked
      InputDeviceOpen()
   End Sub

   Private Sub TB_ComNr_TextChanged(sender As Object, e As EventArgs) Handles TB_ComNr.TextChanged
      'erstes Focussen, Denn noch keine INI eingelesen, zurück
      If InitReady = False Then Exit Sub
      ' The trimmed text is stored, the port list is refreshed and the port is reopened on every
      ' keystroke once the dialog is ready.
      oINI.ComPortNo = TB_ComNr.Text.Trim
      ComportExist()
      ComOpen()
   End Sub

   Private Sub AllowEdit()
      ' Runs on each keystroke. The field turns lime when the password is valid and coral when
      ' not, and the greeting label shows the user, an anonymous-mode note or the login error
      ' text.
      PWOK = F_Login.Valid(TB_pass.Text, "100", False)
      TB_pass.BackColor = IIf(PWOK, Color.Lime, Color.Coral)
      TB_pass.PasswordChar = IIf(TB_pass.Text = "password", "", "o")
      If F_Login.User <> String.Empty Then
         If F_Login.User = Anonymous Then
            L_user.Text = "Login Manager is switched off"
         Else
            L_user.Text = "Hallo " & F_Login.User
         End If
      Else
         If F_Login.SM_Fehler <> String.Empty Then
            L_user.Text = F_Login.SM_Fehler
         Else
            L_user.Text = ""
         End If
      End If
      ' A valid password enables GB_3 and enlarges the form to 425 to show it; GB_5 stays as it
      ' was.
      If PWOK Then
         GB_3.Enabled = True
         Size = New Point(410, 425)
      End If
   End Sub

   Private Sub TB_pass_TextChanged(sender As Object, e As EventArgs) Handles TB_pass.TextChanged
      AllowEdit()
   End Sub

   Private Sub F_Set_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick
      ' A right double-click on the form toggles the hidden password field and gives it the focus.
      If e.Button = MouseButtons.Right Then
         TB_pass.Visible = Not TB_pass.Visible
         TB_pass.Select()
      End If
   End Sub
End Class
