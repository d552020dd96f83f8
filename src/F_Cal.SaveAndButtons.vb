' Writes the calibration results held in this form's labels and inputs as a semicolon-separated
' text with bracketed section headers to CalWriter, and handles the calibration form's buttons and
' value inputs. A control's background colour serves as its state: LightGreen is written as flag
' "C" and LightBlue as "P". CalAktiv is the shared step whenever a calibration runs or a setting
' changes: it enables saving, locks the old-calibration toggle, sets CalToWrite and retitles the
' form. FormClosing later checks CalToWrite to decide whether to ask the user before closing.
Option Explicit On
Option Infer On

Imports System.IO


Partial Public Class F_Cal
    Inherits System.Windows.Forms.Form
    'Calibration & Validation

#Region "Save Calibration"
    '###############################################
    '###############################################
    Private Sub CalWrite()
        'Schreibt die Kalibrierparameter in der Datei CalWriter
        CalWriter.Write("[Pressure]" & CrLf)
        ' Six pressure rows follow, suffixes _0 to _5, each holding twelve "text;flag;" cells for
        ' the twelve channels and ended by CrLf, e.g. a green label showing 101.3 gives
        ' "101.3;C;".
        CalWriter.Write(CW(L_01_0) & CW(L_02_0) & CW(L_03_0) & CW(L_04_0) & CW(L_05_0) & CW(L_06_0) & CW(L_07_0) & CW(L_08_0) & CW(L_09_0) & CW(L_10_0) & CW(L_11_0) & CW(L_12_0) & CrLf)
        CalWriter.Write(CW(L_01_1) & CW(L_02_1) & CW(L_03_1) & CW(L_04_1) & CW(L_05_1) & CW(L_06_1) & CW(L_07_1) & CW(L_08_1) & CW(L_09_1) & CW(L_10_1) & CW(L_11_1) & CW(L_12_1) & CrLf)
        CalWriter.Write(CW(L_01_2) & CW(L_02_2) & CW(L_03_2) & CW(L_04_2) & CW(L_05_2) & CW(L_06_2) & CW(L_07_2) & CW(L_08_2) & CW(L_09_2) & CW(L_10_2) & CW(L_11_2) & CW(L_12_2) & CrLf)
        CalWriter.Write(CW(L_01_3) & CW(L_02_3) & CW(L_03_3) & CW(L_04_3) & CW(L_05_3) & CW(L_06_3) & CW(L_07_3) & CW(L_08_3) & CW(L_09_3) & CW(L_10_3) & CW(L_11_3) & CW(L_12_3) & CrLf)
        CalWriter.Write(CW(L_01_4) & CW(L_02_4) & CW(L_03_4) & CW(L_04_4) & CW(L_05_4) & CW(L_06_4) & CW(L_07_4) & CW(L_08_4) & CW(L_09_4) & CW(L_10_4) & CW(L_11_4) & CW(L_12_4) & CrLf)
        CalWriter.Write(CW(L_01_5) & CW(L_02_5) & CW(L_03_5) & CW(L_04_5) & CW(L_05_5) & CW(L_06_5) & CW(L_07_5) & CW(L_08_5) & CW(L_09_5) & CW(L_10_5) & CW(L_11_5) & CW(L_12_5) & CrLf)
        'Volume
        CalWriter.Write("[Volume]" & CrLf)
        ' One row of twelve cells, one per channel, in the same order as the pressure rows.
        CalWriter.Write(CW(L_CPL01) & CW(L_CPL02) & CW(L_CPL03) & CW(L_CPL04) & CW(L_CPL05) & CW(L_CPL06) & CW(L_CPL07) & CW(L_CPL08) & CW(L_CPL09) & CW(L_CPL10) & CW(L_CPL11) & CW(L_CPL12) & CrLf)
        'Kalibriergeschwindigkeit, Elevation, Temperatur
        CalWriter.Write(NUD_CalSpeed.Value.ToString("##") & ";" & IIf(NUD_CalSpeed.BackColor = Color.LightGreen, "C", " ") & ";")
        CalWriter.Write(NUD_Cal_Elevation.Value.ToString("##") & ";" & IIf(NUD_Cal_Elevation.BackColor = Color.LightGreen, "C", " ") & ";")
        CalWriter.Write(NUD_Cal_Temperatur.Value.ToString("##") & ";" & IIf(NUD_Cal_Temperatur.BackColor = Color.LightGreen, "C", " ") & ";")
        ' Only the description's flag goes on this line; its text is written in the last section.
        CalWriter.Write(IIf(TB_Description.BackColor = Color.LightGreen, "C", " ") & ";" & CrLf)
        ' A further row of twelve cells in channel order, taken from the L_TP labels.
        CalWriter.Write(CW(L_TP01) & CW(L_TP02) & CW(L_TP03) & CW(L_TP04) & CW(L_TP05) & CW(L_TP06) & CW(L_TP07) & CW(L_TP08) & CW(L_TP09) & CW(L_TP10) & CW(L_TP11) & CW(L_TP12) & CrLf)

        'Kalibrierdatum
        CalWriter.Write("[DoneAtDate]" & CrLf)
        ' Uses the current time and culture, so the month abbreviation follows the system
        ' language; two spaces separate date and time.
        CalWriter.Write(DateTime.Now.ToString("MMM.dd.yyyy  HH:mm:ss") & CrLf)

        CalWriter.Write("[Conditions]" & CrLf)
        'Kalibrierdruck
        CalWriter.Write(NUD_CalPressure.Value.ToString & " [kPa] Calibration Pressure" & CrLf)
        'Sensor Aufösung
        CalWriter.Write(NUD_SensorRange.Value.ToString & " [kPa] Sensor Range" & CrLf)

        CalWriter.Write("[Description]" & CrLf)
        ' Written last and without a trailing CrLf, so a multi-line description simply runs to the
        ' end of the output.
        CalWriter.Write(TB_Description.Text)

    End Sub

    ''' <summary>
    ''' Builds one cell as label text, ";", a flag, ";": "C" for LightGreen, "P" for LightBlue, a
    ''' space for any other colour.
    ''' </summary>
    Private Function CW(ByRef LO As Label) As Object
        Return LO.Text & ";" & IIf(LO.BackColor = Color.LightGreen, "C", IIf(LO.BackColor = Color.LightBlue, "P", " ")) & ";"
    End Function

    Private Sub TB_Description_TextChanged(sender As Object, e As EventArgs) Handles TB_Description.TextChanged
        ' Late-bound on sender; any edit marks the description green so CalWrite flags it "C".
        sender.Backcolor = Color.LightGreen
    End Sub
#End Region

#Region "Calibration Pressure & Volume Button"
    '###############################################
    '###############################################
    'Button  Kalibrierung 
    Private Sub B_CalPr_Click(sender As Object, e As EventArgs) Handles B_CalPr.Click
        'Druck Kalibrierung aller Kanäle
        CalAktiv()

        Dim IH As Byte
        ' Channels are indexed 1 to 12 in oHead, matching the twelve columns written by CalWrite.
        For IH = 1 To 12 : oHead(IH).CalPressure() : Next

    End Sub
    Private Sub B_CalVo_Click(sender As Object, e As EventArgs) Handles B_CalVo.Click
        'Volumen Kalibrierung aller Kanäle
        CalAktiv()

        Dim IH As Byte
        ' Same channel loop as the pressure button, after CalAktiv has marked a new calibration as
        ' pending.
        For IH = 1 To 12 : oHead(IH).CalVolume() : Next

    End Sub

    ''' <summary>
    ''' Toggles CalModus; the calibration buttons and setting inputs are usable only while it is
    ''' True, and LoadCalibration receives the new mode.
    ''' </summary>
    Private Sub B_ShowOldCalibs_Click(sender As Object, e As EventArgs) Handles B_ShowOldCalibs.Click
        'Umschalten in den Kalibriermodus
        CalModus = Not CalModus
        If CalModus Then
            B_CalPr.Enabled = True
            B_CalVo.Enabled = True
            NUD_CalSpeed.Enabled = True
            NUD_Cal_Elevation.Enabled = True
            NUD_Cal_Temperatur.Enabled = True
            TB_Description.Enabled = True
        Else
            B_CalPr.Enabled = False
            B_CalVo.Enabled = False
            NUD_CalSpeed.Enabled = False
            NUD_Cal_Elevation.Enabled = False
            NUD_Cal_Temperatur.Enabled = False
            TB_Description.Enabled = False
        End If
        LoadCalibration("F_Cal", CalModus, "")
    End Sub

    Private Sub F_Cal_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' At start, the toggle is available and saving stays off until CalAktiv enables it.
        B_ShowOldCalibs.Enabled = True
        B_save_close.Enabled = False
    End Sub

    Private Sub B_load_temp_Click(sender As Object, e As EventArgs) Handles B_load_temp.Click
        'Auswahlscheibtisch ïffnen
        OpenFileDialog1.InitialDirectory = TemplatePath
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Cal-Template   (*.CT)|*.CT"
        OpenFileDialog1.Title = "Select a existing template to load it as Test-Description"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' PathFileName is called twice, index 0 giving the folder and 1 the file name; the
            ' path is then rebuilt from these plus ".CT" rather than using the dialog's FileName
            ' directly.
            TemplatePath = PathFileName(OpenFileDialog1.FileName)(0)  'Template Path
            TemplateFile = PathFileName(OpenFileDialog1.FileName)(1) 'Template_File

            'Test_eigenschaften File zuweisung und lesen
            Template_PF = TemplatePath & TemplateFile & ".CT"

            'Einlesen der Template Datei
            TB_Description.Text = File.ReadAllText(Template_PF)

        End If

    End Sub

    Private Sub B_save_temp_Click(sender As Object, e As EventArgs) Handles B_save_temp.Click
        'Auswahlscheibtisch ïffnen
        SaveFileDialog1.InitialDirectory = TemplatePath
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Cal-Template   (*.CT)|*.CT"
        SaveFileDialog1.Title = "Save Test-Description for later use as template"

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same split and rebuild as for loading; WriteAllText replaces any existing file with
            ' that name.
            TemplatePath = PathFileName(SaveFileDialog1.FileName)(0)  'Template Path
            TemplateFile = PathFileName(SaveFileDialog1.FileName)(1) 'Template_File
            Template_PF = TemplatePath & TemplateFile & ".CT"
            'Schreiben der Template Datei
            File.WriteAllText(Template_PF, TB_Description.Text)
        End If


    End Sub

    Private Sub F_Cal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Waren Kalibirungen ausgeführt, fragen, die alten Kalirbrierparameter wieder einzulesen
        If CalToWrite Then
            ' Only reached after CalAktiv set CalToWrite; answering No cancels the close, Yes
            ' calls LoadCalibration before the form closes.
            If MessageBox.Show("You want abort the calibration and lose done calibrations?", "Terminate calibration?", MessageBoxButtons.YesNo) = DialogResult.No Then
                e.Cancel = True
            Else
                LoadCalibration("F_", True, "")
            End If
        End If
    End Sub
#End Region

#Region "NUD_Settings for calibration"
    '###############################################
    '###############################################
    'Durch die umstellung auf direkte Verbindung wirkt nur das letzte Form unter Kal Kan
    'daher ist die Kalibriergeschwiddigkeit auf dem "Calibration-Form" defininiert.
    Private Sub NUD_Cal_Speed_ValueChanged(sender As Object, e As EventArgs) Handles NUD_CalSpeed.ValueChanged
        ' Cal_LiterProMin is updated on every change, even while the form is hidden, whereas
        ' NUD_CAL_SET acts only while it is visible.
        Cal_LiterProMin = sender.value
        NUD_CAL_SET(sender)
    End Sub

    Private Sub NUD_Cal_Elevation_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Cal_Elevation.ValueChanged
        NUD_CAL_SET(sender)
    End Sub

    Private Sub NUD_Cal_Temperatur_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Cal_Temperatur.ValueChanged
        NUD_CAL_SET(sender)
    End Sub

    Private Sub NUD_CAL_SET(ByRef sender As Object)
        ' Changes made while the form is not visible neither start a calibration nor colour the
        ' input.
        If Me.Visible Then
            CalAktiv()
            sender.Backcolor = Color.LightGreen
            ' ElevationCal runs after the input is coloured green, on each change of speed,
            ' elevation or temperature.
            ElevationCal()
        End If
    End Sub
    Private Sub CalAktiv()
        'Wird ein Kalibrierparameter geändert, ist eine neue Kalibrierung in Bearbeitung.

        'Kalibrierung  möglich, ändern im Menü einschränken
        B_save_close.Enabled = True
        ' Disabling the toggle keeps the user from switching to old calibrations while a new one
        ' is pending.
        B_ShowOldCalibs.Enabled = False

        'Kalibrierdatum entsorgen da ungültig
        CalToWrite = True
        ' An empty string selects the "New calibration in process" title.
        SetTitle("")
    End Sub

    Public Sub SetTitle(ByVal s As String)
        ' s must not be Nothing, since Length is read directly; any non-empty s is shown after
        ' "Last Done:".
        If s.Length = 0 Then
            Me.Text = "Calibration & Validation         " & "New calibration in process"
        Else

            Me.Text = "Calibration & Validation         " & "Last Done:  " & s
        End If
    End Sub

#End Region

End Class
