''' <summary>
''' Shows live readings of sixteen analog input channels from a device opened as "pcibase" through
''' the LIBAD4 library. Loading the form builds 1-based label arrays and then opens the device; the
''' handle adh is shared by every later call. An outside caller drives Do_ADcheck repeatedly. Each
''' pass reads channels 1 to 16 while the handle is non-negative, shows the value times 1000 or
''' "Error", and reopens the device after any failed read. Counters of readings, read errors and
''' passes without a handle are shown in labels, and closing the form releases the handle.
''' </summary>
Public Class F_AD_Check

    Private L_Val
    Private L_Sta

    ''' <summary>
    ''' Sized 17 so that slot i matches channel i; slot 0 stays unused.
    ''' </summary>
    Private Voltage(16) As Single

    Private adh As Integer = 0
    Private errno As Integer = 0

    Private CounterLoops As Long = 0
    Private CounterReadings As Long = 0
    Private CounterReadErrors As Long = 0
    Private CounterLoopsWithoutHandle As Long = 0

    Private ReadSucess As Integer = 0
    '----------------------------------------------------------------------------------
    Private Sub F_AD_Check_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Slot 0 holds M_Var_LAB.oD so that label i lines up with channel i in Do_ADcheck.
        L_Val = _
            New Object() _
            {M_Var_LAB.oD, L_VAL01, L_VAL02, L_VAL03, L_VAL04, L_VAL05, L_VAL06, L_VAL07, L_VAL08, _
             L_VAL09, L_VAL10, L_VAL11, L_VAL12, L_VAL13, L_VAL14, L_VAL15, L_VAL16}

        L_Sta = _
            New Object() _
            {M_Var_LAB.oD, L_Status01, L_Status02, L_Status03, L_Status04, L_Status05, _
             L_Status06, L_Status07, L_Status08, L_Status09, L_Status10, L_Status11, L_Status12, _
             L_Status13, L_Status14, L_Status15, L_Status16}

        DeviceOpen()

    End Sub
    '----------------------------------------------------------------------------------
    Public Sub Do_ADcheck()

        If adh >= 0 Then

            For i = 1 To 16
                ReadSucess = LIBAD4.LIBAD.ad_analog_in(adh, i, 3, Voltage(i))
                If ReadSucess = 0 Then
                    CounterReadings += 1
                    ' Scaled by 1000 and padded to four integer digits, so a reading of 0.0025
                    ' shows as "0002.5".
                    L_Val(i).Text = (Voltage(i) * 1000).ToString("#0000.0")
                Else
                    L_Val(i).Text = "Error"
                    CounterReadErrors += 1
                    ' Reopening replaces adh, so the remaining channels of this pass are read
                    ' through the new handle.
                    DeviceOpen()
                End If
            Next

            L_Readings.Text = CounterReadings.ToString
            L_ReadErrors.Text = CounterReadErrors.ToString

        Else

            CounterLoopsWithoutHandle += 1
            L_LoopsWithoutHandle.Text = CounterLoopsWithoutHandle.ToString

        End If

        CounterLoops += 1

    End Sub
    '----------------------------------------------------------------------------------
    Public Sub DeviceOpen()

        LIBAD4.LIBAD.ad_close(adh) 'close device
        adh = LIBAD4.LIBAD.ad_open("pcibase") 'open device
        errno = LIBAD4.LIBAD.errno

        ' A handle of -1 means the open failed, and errno then holds the code read from the
        ' library.
        If (adh = -1) Then
            L_L_Handle_Error.Text = "ERROR (no Handle)"
            L_HandleError.Text = errno.ToString
        Else
            L_L_Handle_Error.Text = "HANDLE (no Error)"
            L_HandleError.Text = adh.ToString
        End If

    End Sub
    '----------------------------------------------------------------------------------
    Private Sub F_AD_Check_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If adh >= 0 Then
            LIBAD4.LIBAD.ad_close(adh) 'close device
            ' Setting -1 makes any later Do_ADcheck call skip reading and count a pass without a
            ' handle.
            adh = -1
        End If
    End Sub
    '----------------------------------------------------------------------------------
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
