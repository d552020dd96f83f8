Imports System.Io.File
Imports LAB_BT03.M_Var_LAB

Public Class C_INI
	''' <summary>
	''' Key names for the stored lines, matched by position: entry n of this array belongs to the
	''' same field in both Open and CreateIniString, so a key must be added or moved in all three
	''' places together. Keys are compared as exact text, so renaming one makes values already in
	''' the file stop loading.
	''' </summary>
	Private ReadOnly VN() As String = {"MainWindowLocation", "MainWindowSize", "MainWindowState", "NumberOfHeads", "SmoothingDepth", "ComPortNo", _
		"ScalePressure", "ScaleVolume", "LimitOfLow", "PessureCorrectur", "VolumeCorrectur", "LastStandard", "BT2", _
		"LogMan", "EncryptRes", "ExportPath", _
			"Pass00", "Pass01", "Pass02", "Pass03", "Pass04", "Pass05", "Pass06", "Pass07", _
			"Pass08", "Pass09", "Pass10", "Pass11", "Pass12", "Pass13", "Pass14", "Pass15", _
		"TraChAct", "Integer0", "Integer1"}
	''' <summary>
	''' Each field starts with the default that stays in force when the file is missing or has no
	''' line for that key. A Point holds the window size as well, with width in X and height in Y.
	''' </summary>
	Public MainWindowLocation As Point = New Point(3, 3)
	Public MainWindowSize As Point = New Point(1024, 768)
	Public MainWindowState As FormWindowState = Windows.Forms.FormWindowState.Normal
	Public NumberOfHeads As Byte = 12
	Public SmoothingDepth As Short = 15
	Public ComPortNo As String = "1"
	Public ScalePressure As String = "3"
	Public ScaleVolume As String = "80"
	Public LimitOfLow As Single = 0.35
	Public PreCor As Single = 0.0
	Public VolCor As Single = 0.0
	Public LastStandard As Integer = 1
	Public ADConv As Boolean = false
	Public LogMan As Boolean = false
	Public EncryptRes As Boolean = false
	Public ExportPath As String = "C:\"
	''' <summary>
	''' Each Pass entry holds three fields separated by "|". An unused slot is stored as spaces
	''' around the separators.
	''' </summary>
	Public Pass00 As String = "Supervisor|<SUPERVISOR-PASSWORD>|012349"
	Public Pass01 As String = " | | "
	Public Pass02 As String = " | | "
	Public Pass03 As String = " | | "
	Public Pass04 As String = " | | "
	Public Pass05 As String = " | | "
	Public Pass06 As String = " | | "
	Public Pass07 As String = " | | "
	Public Pass08 As String = " | | "
	Public Pass09 As String = " | | "
	Public Pass10 As String = " | | "
	Public Pass11 As String = " | | "
	Public Pass12 As String = " | | "
	Public Pass13 As String = " | | "
	Public Pass14 As String = " | | "
	Public Pass15 As String = " | | "
	Public TraChAct As String = "0123456789"
	Public Integer_0 As Integer = 1
	Public Integer_1 As Integer = 30
	'
	Public FileName_bin As String = OthersPath & "\LAB-BT3.bin"
	''' <summary>
	''' Holds the decrypted text from the last Open and stays empty if no file was read. Show
	''' displays it next to the freshly built text.
	''' </summary>
	Private FileContend As String = ""
	Private IniString As String = ""
	Private oTB1 As TB
	Private oTB2 As TB
	Private aStrings() As String = {""}
	''' <summary>
	''' Encrypts and decrypts the whole file text in one call, both on load and on save.
	''' </summary>
	Private ReadOnly wrapper As New C_3DES("<ENCRYPTION-KEY>")
	'
	Public Sub Open()
		' When the file is missing, Save writes the defaults, so the next start finds a file.
		If Exists(FileName_bin) Then
			FileContend = wrapper.DecryptData(ReadAllText(FileName_bin))
			' Splits on the same CrLf that CreateIniString uses to join the lines.
			aStrings = Split(FileContend, CrLf)
			Dim aSS() As String
			For i As Short = 0 To aStrings.Length - 1
				' The limit of 2 keeps a value containing "=" whole. A line without "=" yields one
				' element, which only causes trouble if it equals a key name.
				aSS = Split(aStrings(i), "=", 2)
				If aSS(indexText) = VN(0) Then
					' The value is "X;Y", for example "3;3", and each part is converted implicitly
					' to a coordinate.
					MainWindowLocation = New Point(Split(aSS(1), ";")(0), Split(aSS(1), ";")(1))
				End If
				If aSS(indexText) = VN(1) Then
					MainWindowSize = New Point(Split(aSS(1), ";")(0), Split(aSS(1), ";")(1))
				End If
				If aSS(indexText) = VN(2) Then
					' Any text other than "Normal" or "Maximized" gives Minimized.
					MainWindowState = If(aSS(1) = "Normal", Windows.Forms.FormWindowState.Normal, If(aSS(1) = "Maximized", Windows.Forms.FormWindowState.Maximized, Windows.Forms.FormWindowState.Minimized))
				End If
				If aSS(indexText) = VN(3) Then
					' Val reads the leading number with "." as the decimal sign. Narrowing to Byte
					' throws OverflowException for values above 255.
					NumberOfHeads = Val(aSS(1))
				End If
				If aSS(indexText) = VN(4) Then
					SmoothingDepth = Val(aSS(1))
				End If
				If aSS(indexText) = VN(5) Then
					ComPortNo = aSS(1)
				End If
				If aSS(indexText) = VN(6) Then
					ScalePressure = aSS(1)
				End If
				If aSS(indexText) = VN(7) Then
					ScaleVolume = aSS(1)
				End If
				If aSS(indexText) = VN(8) Then
					LimitOfLow = Val(aSS(1))
				End If
				If aSS(indexText) = VN(9) Then
					PreCor = Val(aSS(1))
				End If
				If aSS(indexText) = VN(10) Then
					VolCor = Val(aSS(1))
				End If
				If aSS(indexText) = VN(11) Then
					LastStandard = Val(aSS(1))
				End If
				If aSS(indexText) = VN(12) Then
					' Only the exact text "True", as written by Boolean.ToString, gives True. Any
					' other text gives False.
					ADConv = aSS(1) = Boolean.TrueString
				End If
				If aSS(indexText) = VN(13) Then
					LogMan = aSS(1) = Boolean.TrueString
				End If
				If aSS(indexText) = VN(14) Then
					EncryptRes = aSS(1) = Boolean.TrueString
				End If
				If aSS(indexText) = VN(15) Then
					ExportPath = aSS(1)
				End If
				If aSS(indexText) = VN(16) Then
					Pass00 = aSS(1)
				End If
				If aSS(indexText) = VN(17) Then
					Pass01 = aSS(1)
				End If
				If aSS(indexText) = VN(18) Then
					Pass02 = aSS(1)
				End If
				If aSS(indexText) = VN(19) Then
					Pass03 = aSS(1)
				End If
				If aSS(indexText) = VN(20) Then
					Pass04 = aSS(1)
				End If
				If aSS(indexText) = VN(21) Then
					Pass05 = aSS(1)
				End If
				If aSS(indexText) = VN(22) Then
					Pass06 = aSS(1)
				End If
				If aSS(indexText) = VN(23) Then
					Pass07 = aSS(1)
				End If
				If aSS(indexText) = VN(24) Then
					Pass08 = aSS(1)
				End If
				If aSS(indexText) = VN(25) Then
					Pass09 = aSS(1)
				End If
				If aSS(indexText) = VN(26) Then
					Pass10 = aSS(1)
				End If
				If aSS(indexText) = VN(27) Then
					Pass11 = aSS(1)
				End If
				If aSS(indexText) = VN(28) Then
					Pass12 = aSS(1)
				End If
				If aSS(indexText) = VN(29) Then
					Pass13 = aSS(1)
				End If
				If aSS(indexText) = VN(30) Then
					Pass14 = aSS(1)
				End If
				If aSS(indexText) = VN(31) Then
					Pass15 = aSS(1)
				End If
				If aSS(indexText) = VN(32) Then
					TraChAct = aSS(1)
				End If
				If aSS(indexText) = VN(33) Then
					Integer_0 = Val(aSS(1))
				End If
				If aSS(indexText) = VN(34) Then
					Integer_1 = Val(aSS(1))
				End If
			Next
		Else
			MsgBox("No INI-File found, use defaults for all settings", MsgBoxStyle.MsgBoxSetForeground)
			Save()
		End If
	End Sub
	''' <summary>
	''' Builds one "key=value" line per VN entry, in array order. The last line has no trailing
	''' CrLf.
	''' </summary>
	Public Sub CreateIniString()
		IniString = ""
		IniString &= VN(0) & "=" & MainWindowLocation.X.ToString & ";" & MainWindowLocation.Y.ToString & CrLf
		IniString &= VN(1) & "=" & MainWindowSize.X.ToString & ";" & MainWindowSize.Y.ToString & CrLf
		' Enum ToString gives "Normal", "Maximized" or "Minimized", the same words Open tests for.
		IniString &= VN(2) & "=" & MainWindowState.ToString & CrLf
		IniString &= VN(3) & "=" & NumberOfHeads.ToString & CrLf
		IniString &= VN(4) & "=" & SmoothingDepth.ToString & CrLf
		IniString &= VN(5) & "=" & ComPortNo & CrLf
		IniString &= VN(6) & "=" & ScalePressure & CrLf
		IniString &= VN(7) & "=" & ScaleVolume & CrLf
		' InvariantCulture writes 0.35 rather than "0,35". Val would read "0,35" back as 0.
		IniString &= VN(8) & "=" & LimitOfLow.ToString(System.Globalization.CultureInfo.InvariantCulture) & CrLf
		IniString &= VN(9) & "=" & PreCor.ToString(System.Globalization.CultureInfo.InvariantCulture) & CrLf
		IniString &= VN(10) & "=" & VolCor.ToString(System.Globalization.CultureInfo.InvariantCulture) & CrLf
		IniString &= VN(11) & "=" & LastStandard.ToString & CrLf
		IniString &= VN(12) & "=" & ADConv.ToString & CrLf
		IniString &= VN(13) & "=" & LogMan.ToString & CrLf
		IniString &= VN(14) & "=" & EncryptRes.ToString & CrLf
		IniString &= VN(15) & "=" & ExportPath & CrLf
		IniString &= VN(16) & "=" & Pass00 & CrLf
		IniString &= VN(17) & "=" & Pass01 & CrLf
		IniString &= VN(18) & "=" & Pass02 & CrLf
		IniString &= VN(19) & "=" & Pass03 & CrLf
		IniString &= VN(20) & "=" & Pass04 & CrLf
		IniString &= VN(21) & "=" & Pass05 & CrLf
		IniString &= VN(22) & "=" & Pass06 & CrLf
		IniString &= VN(23) & "=" & Pass07 & CrLf
		IniString &= VN(24) & "=" & Pass08 & CrLf
		IniString &= VN(25) & "=" & Pass09 & CrLf
		IniString &= VN(26) & "=" & Pass10 & CrLf
		IniString &= VN(27) & "=" & Pass11 & CrLf
		IniString &= VN(28) & "=" & Pass12 & CrLf
		IniString &= VN(29) & "=" & Pass13 & CrLf
		IniString &= VN(30) & "=" & Pass14 & CrLf
		IniString &= VN(31) & "=" & Pass15 & CrLf
		IniString &= VN(32) & "=" & TraChAct & CrLf
		IniString &= VN(33) & "=" & Integer_0.ToString & CrLf
		IniString &= VN(34) & "=" & Integer_1.ToString
	End Sub
	''' <summary>
	''' Always rebuilds from the current field values and overwrites the whole file.
	''' </summary>
	Public Sub Save()
		CreateIniString()
		WriteAllText(FileName_bin, wrapper.EncryptData(IniString))
	End Sub
	''' <summary>
	''' Recreates either TB window if it was never made or has been closed. CreateIniString runs
	''' first, so the second window shows the current fields while the first shows what Open last
	''' read.
	''' </summary>
	Public Sub Show(Optional ByVal x As Short = 0, Optional ByVal y As Short = -1)
		If oTB1 Is Nothing OrElse oTB1.IsDisposed Then
			oTB1 = New TB
		End If
		If oTB2 Is Nothing OrElse oTB2.IsDisposed Then
			oTB2 = New TB
		End If
		CreateIniString()
		oTB1.Z(FileContend, 300, 500, x, y, True)
		oTB2.Z(IniString, 300, 500, x + 300, y, True)
	End Sub
End Class
