' Selects and opens the input source for measurement data. In simulation mode 1 no hardware is
' touched; otherwise the optional AD converter is opened, then the serial ports are enumerated,
' then the configured COM port is opened. ComportExist must run before ComOpen, because ComOpen
' refuses the port unless ComportExist has set ComPortNrAv. Port lists and open state live in
' public module fields that other code can read.
Imports System.IO.Ports
Module M_InputDevices

    Public ComPortsExistA() As String              'Dimensioniertes Array wird später erstellt
    Public ComPortsExistS As String = ""
    Public ComPortExistAi() As Integer
    Public ComPortName As String
    Public ComPortNrAv As Boolean = False
    Public ComPortIsOpen As Boolean = False
    Public ComRun As Boolean = True

    Public LIBAD4exists As Boolean = False

    Public Sub InputDeviceOpen()
        ' Only simulation mode 1 skips the hardware; other values open the real devices.
        If SimModeNr = 1 Then
            TB.CZ(0, " DateTimeDif: PlayRecord:", 255, True)
        Else
            If oINI.ADConv Then
                AD_Open()
            End If
            ComportExist()
            ComOpen()
        End If
    End Sub

    Public Sub AD_Open()

        F_.RL_InpDev.Text = "BMC-AD"
        F_.RL_InpDev.ToolTip = "Input data will taken from the BMC-AD-Converter like BT2, because BT2-Checkbox in settings is aktiv"

        ' Both DLLs must be in the application folder; if either is missing, the folder is shown
        ' in Explorer and LIBAD4exists is set False.
        DLLcheck()

        F_AD_Conv.BMC_AD_Open(True)
        TB.CZ(0, " DateTimeDif: BMC_AD_OPEN: ADH:" & F_AD_Conv.ADH.ToString() & " Errno:" &
              F_AD_Conv.Errno.ToString(), 255, True)
    End Sub


    Public Sub DLLcheck()
        If Not IO.File.Exists(My.Application.Info.DirectoryPath & "\libad4.dll") Or
            Not IO.File.Exists(My.Application.Info.DirectoryPath & "\msvcr110.dll") Then
            System.Diagnostics.Process.Start("explorer.exe", My.Application.Info.DirectoryPath)
            MsgBox("For using PCI-Base AD-Converter you need 'libad4.dll' and/or 'msvcr110.dll' in the path of the just opened explorer window")
            LIBAD4exists = False
        Else
            LIBAD4exists = True
        End If
    End Sub


    Public Sub ComOpen()
        ' Starts in the failure colour and closed state, so any early exit leaves the settings
        ' field coral.
        F_Set.TB_ComNr.BackColor = Color.Coral
        ComPortIsOpen = False
        F_.SerialPort1.Close()
        ComPortName = "COM" & oINI.ComPortNo.ToString()
        ' An empty port number in the settings skips all port setup and leaves the port closed.
        If oINI.ComPortNo.Length <> 0 Then
            ' und der Com-Port verfuegbar ist, wird er eingestellt und geoeffnet
            If ComPortNrAv = False Then
                F_.RL_InpDev.Text = "NE " & oINI.ComPortNo
                F_.RL_InpDev.ToolTip = ComPortName & " is not existing"
                MsgBox(ComPortName & " does not exist", &H30, "COM-Port Error")
                Exit Sub
            End If
            With F_.SerialPort1
                .Close()
                .PortName = ComPortName             ' Port-Name eingeben

                If oINI.ADConv Then
                    ' Baud rate depends on the AD-converter setting: 9600 with it, 38400 without,
                    ' always 8N1.
                    .BaudRate = 9600                    ' BaudRate
                Else
                    .BaudRate = 38400                   ' BaudRate
                End If
                .DataBits = 8                       ' Datenbit      ' im Normalfall 8
                .Parity = IO.Ports.Parity.None      ' Parity        ' keine Parität - im Normalfall
                .StopBits = StopBits.One            ' StoppBit      ' im Normalfall: eins
                .Encoding = System.Text.Encoding.Default
                ' Open throws if the port is in use or unavailable; the port then stays closed and
                ' the branch below says so.
                Try
                    .Open()
                Catch ex As Exception
                End Try
                ' These line states are set after Open, so they also apply to a port already
                ' opened.
                .RtsEnable = False                 ' Können bei Verwendung von Adaptern nötig sein
                .DtrEnable = True
            End With
            If F_.SerialPort1.IsOpen Then
                F_Set.TB_ComNr.BackColor = Color.LightGreen
                F_.RL_InpDev.Text = "COM" & oINI.ComPortNo
                F_.RL_InpDev.ToolTip = "active communication port is: " & ComPortName
                ComPortIsOpen = True
            Else
                F_Set.TB_ComNr.BackColor = Color.Coral
                F_.RL_InpDev.Text = "Error" & oINI.ComPortNo
                F_.RL_InpDev.ToolTip = "error to open communication port: " & ComPortName
                ComPortIsOpen = False
                MsgBox("Error to open communication port: " & oINI.ComPortNo, &H30, "COM-Port Error")
            End If
            TB.CZ(0, " DateTimeDif: COM-Port-Open:" & F_.RL_InpDev.ToolTip, 255, True)

        End If
    End Sub

    Public Sub ComportExist()
        'Ueberprueft die bereits exestierenden Com-Port-Nummer und sortiert diese

        ComPortsExistA = SerialPort.GetPortNames()

        ReDim ComPortExistAi(ComPortsExistA.Length - 1)
        For i1 = 0 To ComPortExistAi.Length - 1
            ' GetPortNames returns names such as "COM10"; Mid from position 4 keeps "10", and Val
            ' turns it into a number.
            ComPortExistAi(i1) = Val(Mid(ComPortsExistA(i1), 4))
        Next
        ' Sorting numbers rather than names puts COM10 after COM9; ComPortsExistA keeps its
        ' original order.
        Array.Sort(ComPortExistAi)
        ComPortsExistS = "("
        ComPortNrAv = False
        For i1 = 0 To ComPortExistAi.Length - 1
            ' Builds text such as "(1, 3, 10)"; with no ports the loop is skipped and the text
            ' stays "(".
            ComPortsExistS &= ComPortExistAi(i1).ToString() & If(i1 = ComPortExistAi.Length - 1, ")", ", ")
            ' The comparison is on text, so the configured number matches only when written as the
            ' integer prints, e.g. "3", not "03".
            If oINI.ComPortNo = ComPortExistAi(i1).ToString() Then ComPortNrAv = True
        Next
    End Sub

End Module
