Imports Microsoft.Win32

Module CodeGen21
    Sub Main()
        Try
            Dim RegKey As RegistryKey

            ' Create a key and set a values in it.

            Dim SerialNumber As String = GenerateStringA()

            ' Create a subkey under HKEY_CURRENT_USER
            ' and sets registry data in it.
            RegKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            ' The stored value is 36 characters: 32 encoded hex digits followed by the 4-digit
            ' checksum.
            RegKey.SetValue("a", SerialNumber)
            RegKey.Close()

        Catch ex As Exception
            ' Fail silently
        End Try
    End Sub

    Private Function GenerateStringA() As String
        Dim nToday As Date
        Dim pDay As String
        Dim pMonth As String
        Dim pYear As String
        Dim pTime As String
        Dim pStringA As String
        Dim pEncryptedStringA As String
        Dim pStringB As String
        Dim pCheckSum As String

        Dim i As Integer

        nToday = Today

        pDay = (nToday.Day).ToString("00")
        pMonth = (nToday.Month).ToString("00")
        pYear = (nToday.Year).ToString("0000")
        pTime = TimeString

        ' Day, month and year give eight digits and TimeString gives eight more as HH:mm:ss, so
        ' this is normally exactly 16 characters.
        pStringA = pDay & pMonth & pYear & pTime

        'make the string length 16

        If (pStringA.Length <> 16) Then
            If pStringA.Length > 16 Then
                pStringA = pStringA.Substring(0, 16)
            Else
                Do While pStringA.Length < 16
                    pStringA = GenerateStringA + "*"
                Loop
            End If
        End If

        pEncryptedStringA = AsciiCodeGen(pStringA)

        'StringB is EVTEZANORTOVON21, 16 characters like StringA
        pStringB = AsciiCodeGen("EVTEZANORTOVON21")

        ' Both inputs are 32 hex digits; XOR is taken digit by digit, and each result is 0 to F,
        ' so the output stays 32 digits.
        GenerateStringA = XOR_Between2String(pStringB, pEncryptedStringA)

        pCheckSum = GenerateStringCheckSum(GenerateStringA)
        GenerateStringA = GenerateStringA & pCheckSum
    End Function

    Private Function AsciiCodeGen(ByVal sString As String) As String
        ' return ascii hex code of string
        ' ex: "ABC" -> "414243"

        Dim i As Integer
        Dim ascSingle As Integer
        Dim strSingle As String

        AsciiCodeGen = String.Empty
        For i = 0 To sString.Length() - 1
            ascSingle = Asc(sString.Substring(i, 1))
            strSingle = ascSingle.ToString("X")

            Do While strSingle.Length < 2
                strSingle = "0" & strSingle
            Loop

            AsciiCodeGen = AsciiCodeGen + strSingle
        Next
    End Function

    Private Function XOR_Between2String(ByVal sString1 As String, ByVal sString2 As String) As String
        'Ex: 4141424344 XOR_Between2String 4F4F4F4F4F -> 0E0E0D0C0B

        Dim g As Integer

        ' Only the length of the shorter string is used; extra digits of the longer one are
        ' ignored.
        If sString1.Length <> sString2.Length Then
            If sString1.Length < sString2.Length Then
                g = sString1.Length
            Else
                g = sString2.Length
            End If
        Else
            g = sString1.Length
        End If

        Dim n As Integer
        Dim a As Integer
        Dim b As Integer
        Dim c As Integer
        Dim d As String

        XOR_Between2String = String.Empty
        For n = 0 To g - 1
            Try
                a = "&h" & (sString1.Substring(n, 1))
                b = "&h" & (sString2.Substring(n, 1))
                c = a Xor b
                ' One hex digit per position keeps the output length equal to g.
                d = c.ToString("X")
                XOR_Between2String = XOR_Between2String & d
            Catch ex As Exception
                ' Any non-hex digit makes the whole result empty, which the checksum then turns
                ' into "0000".
                Return String.Empty
            End Try
        Next

    End Function

    Private Function GenerateStringCheckSum(ByVal sString As String) As String
        ' Anything other than 32 characters gets the fixed checksum "0000".
        If sString.Length <> 32 Then Return "0000"

        Dim sum As Integer
        Dim i As Integer
        Dim [single] As Integer
        Dim hex As String

        For i = 0 To 15
            Try
                [single] = "&h" & sString.Substring(i * 2, 2)
            Catch ex As Exception
                GenerateStringCheckSum = "0000"
                Exit Function
            End Try
            sum = sum + (-1 ^ i) * [single]
        Next

        ' Keeps the low 16 bits, so a negative sum wraps, e.g. -1 becomes FFFF.
        sum = sum And &HFFFF

        hex = sum.ToString("X")

        Do While hex.Length < 4
            hex = "0" & hex
        Loop
        GenerateStringCheckSum = hex
    End Function

End Module
