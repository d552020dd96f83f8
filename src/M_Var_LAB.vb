Imports System.Io.File
Imports System.Diagnostics.PerformanceCounter

Module M_Var_LAB
	''' <summary>
	''' The version is taken from the assembly name, starting at character 10, as six digits: two
	''' for the year after 2000, then two for the month and two for the day. If these are missing or
	''' not digits, Val yields 0 and New Date throws when the module is first used.
	''' </summary>
	Public VersString As String = Mid(My.Application.Info.AssemblyName, 10)
	Public VersDay As Integer = Val(Mid(VersString, 5, 2))
	Public VersDaysOld As Integer
	Public VersMonth As Integer = Val(Mid(VersString, 3, 2))
	Public VersYear As Integer = 2000 + Val(Mid(VersString, 1, 2))
	Public VersDate As Date = New Date(VersYear, VersMonth, VersDay)
	Public ProgrammVersion As String = ""
	Public ContinueVersion As String = ""
	'
	Public oSC As C_SC
	Public PageNB As Integer
	Public LabTest As String = ""
	Public DotTest As String = ""
	''' <summary>
	''' C_INI joins and splits its file lines with this value.
	''' </summary>
	Public ReadOnly CrLf As String = vbNewLine
	'
	Public CalibPath As String = ""
	Public CalFileName As String = ""
	Public CurCalFile As String = ""
	Public TestPath As String = ""
	Public TestFile As String = ""
	Public Test_PF As String = ""
	Public TemplatePath As String = ""
	Public TemplateFile As String = ""
	Public Template_PF As String = ""
	Public LogPath As String = ""
	Public LogPath_InpDevWork As String = "Input-Device-Working"
	Public LogPath_RecInpData As String = "Recorded-Input-Data"
	Public LogInpData As New C_StreamWriter
	''' <summary>
	''' C_INI builds its file path from this value when it is constructed, so it must be assigned
	''' first.
	''' </summary>
	Public OthersPath As String = ""
	'
	Public LI_Names As String()
	Public LI_Anz As Short = 1
	Public LI_AktIndex As Short = 0
	Public LI_Header As String()
	Public LI_License As Boolean()
	Public MaschineStart As Short
	Public oINI As C_INI
	Public oD As Object
	Public PrintTyp As Byte
	Public Anonymous As String = "Anonymous"
	''' <summary>
	''' Index of the key part after C_INI splits a line at "=".
	''' </summary>
	Public ReadOnly indexText As Integer = 0
	'
	Public AllVoltages(16) As Single
	Public AllSuccess(16) As Integer
	Public L_Voltages(16) As Label
	Public ReadOnly aKanal As Byte() = {0, 11, 14, 1, 4, 7}
	'
	Public ReadOnly PC_Tot As New PerformanceCounter("Processor", "% Processor Time", "_Total")
	Public ReadOnly PC_Lab As New PerformanceCounter("Processor", "% Processor Time", "0")
	Public ProgramStart As Date = Now
	Public ZyklusStart As Date = Now
	Public ZyklusEnd As Date = Now
	Public z As Long = 0
	Public MS As Boolean = False
	Public SimModeNr As Byte = 0
	Public nRHalt As Integer = 0
	Public errno As Integer
End Module
