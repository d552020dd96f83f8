' Shared formatting and conversion helpers, with no state between calls. Elapsed-time functions
' measure from a caller-supplied start date and append " :" so results can go in front of log
' text. Hex, base-36 and checksum routines turn characters and bytes into text and back.
' Fixed-width functions pad or cut numbers and strings so columns line up.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Strings
Module M_1
    Public Sim_Pos_X As Integer = 0
    Public Sim_Pos_Y As Integer = 0

    ''' <summary>
    ''' Joins elapsed time since Start with the current timestamp, both ending in " :".
    ''' </summary>
    Public Function DateTimeInfo(ByRef Start As Date)
        Return DateTimeDif2Str(Start) & " " & DateTimeNow2Str()
    End Function

    Public Function DateTimeNow2Str()
        ' Gives text such as "2024.03.05 - 14:07:09 :".
        Return Date.Now.ToString("yyyy.MM.dd - HH:mm:ss :")
    End Function

    Public Function DateTimeDif2Str(ByRef Start As Date)
        ' TimeSpan custom format days.hours:minutes:seconds, so 1 day 2 h 3 min 4 s gives
        ' "1.02:03:04 :".
        Return Date.Now.Subtract(Start).ToString("d\.hh\:mm\:ss") & " :"
    End Function

    Public Function TotSecDif2Str(ByRef Start As Date)
        ' Seconds with two decimals, padded to six characters, so 3.5 s gives "  3.50 :".
        Return Microsoft.VisualBasic.Right("  " & Date.Now.Subtract(Start).TotalSeconds.ToString("##0.00"), 6) & " :"
    End Function

    Public Function StrHex2Byte(ByVal Str2 As String)
        ' Reads only the first two characters as high and low hex digits, so "1F" gives 1*16+15 =
        ' 31; a shorter string gives 0.
        If Str2.Length >= 2 Then
            Dim i1, i2 As Byte
            i1 = Asc(Str2.Substring(0, 1)) : i2 = Asc(Str2.Substring(1, 1))
            Return Nibble2Dez(i1) * 16 + Nibble2Dez(i2)
        Else
            Return 0
        End If
    End Function

    Public Function Nibble2Dez(ByVal Nibble As Byte)
        ' Maps '0'-'9', 'A'-'F' and 'a'-'f' to 0..15 ('A' = 65-55 = 10); any other code counts as
        ' 0.
        If 48 <= Nibble And Nibble <= 57 Then
            Return Nibble - 48
        ElseIf 65 <= Nibble And Nibble <= 70 Then
            Return Nibble - 55
        ElseIf 97 <= Nibble And Nibble <= 102 Then
            Return Nibble - 87
        Else
            Return 0
        End If
    End Function

    Public Function I2Str(ByVal val As Integer, ByVal len As Short)
        ' Str puts a leading space before non-negative numbers, so val 5 and len 4 give "   5".
        Return Microsoft.VisualBasic.Right(StrDup(len, " ") + Str(val), len)
    End Function

    Public Function xbStr(ByVal val As Single, ByVal len As Short, Optional ByVal nk As Short = 0)
        'funktionsweise: 
        'Wandelt eine Fleisskommazahl 'val' in eine Texdarstellung mit vorgegebener Laenge 'len' 
        'mit 'nk' Nachkommastellen
        'Zur vorgabe einer minimalen spalten anzahl (Groesse der Tabulatoren anzahl) 
        'wird fuehrendend mit Leerzeichen bis die vorgaebe 'len' erreicht ist aufgefuellt
        'Passt die Zahl nicht in die vorgegebene Laenge, werden alle Stellen mit '*' dargestellt
        Dim s As String
        ' If no room is left for an integer digit, only stars are returned, e.g. len 2 with nk 3
        ' gives "**".
        If len - nk < 1 Then
            If nk > 0 Then
                xbStr = StrDup(Math.Min(len, nk), "*")
            Else
                xbStr = ""
            End If
            Exit Function
        End If

        ' With exactly one free column and decimals, the result is a point plus nk stars, e.g. len
        ' 3 and nk 2 give ".**".
        If len - nk < 2 Then
            If nk > 0 Then
                xbStr = StrDup(len - nk - 1, "*") + "." + New String("*"c, nk)
            Else
                xbStr = StrDup(len, "*")
            End If
        Else

            ' For len 6 and nk 2 the format is "##0.00", so 3.14159 becomes "3.14" and then "
            ' 3.14"; with nk 0 the default ToString is used.
            s = val.ToString(If(nk > 0, StrDup(len - nk - 2, "#") + "0." + StrDup(nk, "0"), ""))
            ' Too wide a number is masked at full width, e.g. 12345.6 with len 6 and nk 2 gives
            ' "***.**".
            If s.Length > len Then
                If nk > 0 Then
                    xbStr = StrDup(len - nk - 1, "*") + "." + StrDup(nk, "*")
                Else
                    xbStr = StrDup(len, "*")
                End If
            Else
                xbStr = Right(StrDup(len, " ") + s, len)
            End If
        End If
    End Function

    Public Function LabIdentFileName(ByVal CompleteFN As String) As String
        LabIdentFileName = LastToken("\", CompleteFN)
        ' Drops the first nine characters of the bare file name; if nothing remains after the left
        ' trim, "Lab-Ident" is returned.
        LabIdentFileName = LTrim(LabIdentFileName.Substring(9))
        If LabIdentFileName <> "" Then Exit Function
        LabIdentFileName = "Lab-Ident"
    End Function

    Public Function LastToken(ByVal token As Char, ByVal s As String) As String
        'returns string right after last apperance of the token
        Dim a() As String

        a = Split(s, token)
        ' With no token in s, Split returns one element, so the whole string comes back.
        Return a(a.Length() - 1)

    End Function

    Function Array2String(ByVal a() As Integer, ByVal Start As Short, ByVal Ende As Short, ByVal Length As Short)
        Dim string2Return As String = ""
        Dim i As Short
        Dim rightText As String = StrDup(Length, " ")
        ' Start and Ende are inclusive; each value is right-aligned in Length columns, and a
        ' longer number keeps only its rightmost Length characters.
        For i = Start To Ende
            string2Return += Right(rightText + a(i).ToString(), Length)
        Next
        Array2String = string2Return

    End Function
    '____________________________________________
    Function PathFileName(ByVal PathFileExt As String)
        Dim p(1) As String
        Dim t() As String
        ' Returns a two-element array: the folder with a trailing backslash ("" if there is none),
        ' and the name up to its first dot, so "C:\a\b.c.txt" gives "C:\a\" and "b".
        t = Split(PathFileExt, "\")
        p(0) = ""
        For i1 = 0 To t.Length() - 2
            p(0) &= t(i1) & "\"
        Next
        p(1) = t(t.Length() - 1)
        p(1) = Split(p(1), ".")(0)
        PathFileName = p
    End Function

    Function rb(ByVal breite As Short, ByVal text As String) As String
        'formatiert ein texte rechtsbuendig in der laenge 'breite'
        Dim i As Short
        ' Twenty-two spaces of padding allow widths up to the text length plus 22; longer text
        ' keeps only its last breite characters.
        text = "                      " + text
        i = text.Length
        rb = text.Substring(i - breite)
    End Function

    Function ForTime(ByVal time As String)
        ' Only a six-character "hhmmss" string is reformatted, so "123456" gives "12:34:56"; other
        ' lengths return unchanged.
        If time.Length() = 6 Then
            Return time.Substring(0, 2) & ":" &
                time.Substring(2, 2) & ":" & time.Substring(4, 2)
        Else
            Return time
        End If
    End Function

    ''' <summary>
    ''' Pads on the right with FC, of which StrDup uses the first character, then cuts to laenge.
    ''' </summary>
    Public Function FixLenL(ByVal s As String, ByVal laenge As Integer, Optional ByVal FC As String = " ")
        'formatiert String in feste Laenge
        Return Left(s + StrDup(laenge, FC), laenge)
    End Function

    Public Function FixLenR(ByVal s As String, ByVal laenge As Integer)
        'formatiert String in feste Laenge
        Return Right(StrDup(laenge, " ") + s, laenge)
    End Function

    Function Komma2Point(ByRef v As String)
        ' Returns a new string; the ByRef argument itself is left unchanged.
        Return Replace(v, ",", ".").Trim()
    End Function

    Public Function DEZtoBASIS(ByVal DEZ As Integer, ByVal BASIS As Byte) As String
        Dim tmp As String = ""
        Dim stellen() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"}

        ' Collects remainders from the right, so 255 in base 16 gives "ff"; zero gives an empty
        ' string.
        Do Until DEZ = 0
            tmp = stellen(DEZ Mod BASIS) & tmp
            DEZ = DEZ \ BASIS
        Loop
        DEZtoBASIS = tmp
    End Function

    ''' <summary>
    ''' Inverse of one DEZtoBASIS digit: '0'-'9' give 0..9 and lowercase 'a'-'z' give 10..35 ('z' =
    ''' 122-87); uppercase and other characters give 0.
    ''' </summary>
    Public Function BASIStoDEZ(ByVal Basis As Char) As Byte
        Dim BaCode As Byte
        BaCode = Asc(Basis)
        If BaCode < 48 Then
            BASIStoDEZ = 0
        ElseIf BaCode < 58 Then
            BASIStoDEZ = BaCode - 48
        ElseIf BaCode < 97 Then
            BASIStoDEZ = 0
        ElseIf BaCode < 123 Then
            BASIStoDEZ = BaCode - 87
        Else
            BASIStoDEZ = 0
        End If
    End Function


    Function String2Hex3(ByRef sP) As Object
        ' wandelt ein String in seine Hex-Darstellung 
        Dim BeSound As String = ""
        ' Each character becomes a space plus two uppercase hex digits, so "AB" gives " 41 42".
        For Each ch1 As Char In sP
            BeSound += Byte2Hex3(Asc(ch1))
        Next
        String2Hex3 = BeSound
    End Function

    Function aByte2Hex3vb(ByRef sP As Array, ByVal Start As Short, ByVal Ende As Short)
        ' wandelt ein Byte-Array in seine Hex-Darstellung 
        Dim BeSound As String = ""
        ' Same " XX" layout as String2Hex3, but only for indices Start through Ende inclusive.
        For i1 = Start To Ende
            BeSound += Byte2Hex3(sP(i1))
        Next
        aByte2Hex3vb = BeSound
    End Function

    Function aByte2Hex3(ByRef sP) As Object
        ' wandelt ein Byte-Array in seine Hex-Darstellung 
        Dim BeSound As String = ""
        ' Encodes the whole array, each byte preceded by a space.
        For Each b1 As Byte In sP
            BeSound += " " & Byte2Hex(b1)
        Next
        aByte2Hex3 = BeSound
    End Function

    Function Byte2Hex3(ByVal data As Byte)
        ' wandelt ein Byte in seine Hexdarstellung
        Byte2Hex3 = " " & Byte2Hex(data)
    End Function

    Function Byte2Hex(ByVal data As Byte)
        ' wandelt ein Byte in seine Hexdarstellung
        Dim iTop, iBottom As Byte
        ' Splits the byte into high and low nibble, so 171 gives 10 and 11, which become "AB".
        iTop = data \ 16
        iBottom = data Mod 16
        Byte2Hex = Nibble2Hex(iTop) & Nibble2Hex(iBottom)
    End Function

    ''' <summary>
    ''' Adds 48 for 0-9 and 55 for 10-15, so 10 becomes 65, 'A'.
    ''' </summary>
    Function Nibble2Hex(ByVal data As Byte)
        ' wandelt Niblle in seine Hexdarstellung
        Nibble2Hex = Chr(data + IIf(data < 10, 48, 55))
    End Function

    Function aByte2CS(ByRef sP As Array, ByVal Start As Short, ByVal Ende As Short)
        ' erzeugt einen CheckSum aus einem Array vom Typ Byte
        Dim BeCS As Byte = 0
        ' XOR over indices Start..Ende inclusive, e.g. &H12 Xor &H34 = &H26; an empty range
        ' returns 0.
        For i1 = Start To Ende
            BeCS = BeCS Xor sP(i1)
        Next
        aByte2CS = BeCS
    End Function

    Public Function n2s(ByVal Zahl As Single, ByVal Lenght As Short, ByVal cNachKomma As String)
        Dim Format As String
        Dim sn As Short = Val(cNachKomma)
        ' For Lenght 8 and "2" the format is "   0.00", whose spaces print literally, so 3.14159
        ' gives "   3.14"; the result is cut to Lenght characters.
        Format = Microsoft.VisualBasic.Right("                0", IIf(sn > 0, Lenght - sn - 2, Lenght - 1)) & IIf(sn > 0, Left(".000000000000", sn + 1), "")
        n2s = Left(Zahl.ToString(Format), Lenght)
    End Function

#Region "Nicht mehr verwendet"

    ''' <summary>
    ''' Like Array2String, but prints the indices themselves, giving a column ruler.
    ''' </summary>
    Function Lineal(ByVal Start As Short, ByVal Ende As Short, ByVal Length As Short)
        Dim string2Return As String = ""
        Dim i As Short
        Dim rightText As String = StrDup(Length, " ")
        For i = Start To Ende
            string2Return += Right(rightText + i.ToString(), Length)
        Next
        Lineal = string2Return

    End Function
#End Region

End Module
