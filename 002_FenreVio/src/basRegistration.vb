Option Explicit On 

Module basRegistration

    ''' <summary>
    ''' Reads five stored settings through basData.issGetSetting. Registration counts as valid only
    ''' when all five are non-empty and the stored activation code equals the one
    ''' issCheckActivationCode recomputes from the other four.
    ''' </summary>
    Public Function issIsValidated() As Boolean
        Dim sCode As String = basData.issGetSetting("ACode")
        Dim sName As String = basData.issGetSetting("RegName")
        Dim sDate As String = basData.issGetSetting("RegDate")
        Dim sEmail As String = basData.issGetSetting("RegEmail")
        Dim sSerial As String = basData.issGetSetting("RegCode")

        ' An empty value in any of the five settings yields False without computing a code.
        If sCode <> "" And sName <> "" And sDate <> "" And sEmail <> "" And sSerial <> "" Then
            If issCheckActivationCode(sCode, sEmail, sName, sDate, sSerial) Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Recomputes the code from e-mail, name, date and serial, then compares it with sCode using
    ''' the = string operator; any exception shows its message and falls through to return False.
    ''' </summary>
    Public Function issCheckActivationCode(ByVal sCode As String, ByVal sEmail As String, ByVal sName As String, ByVal sDate As String, ByVal sSerial As String) As Boolean
        Try
            Dim sValidCode As String = issGetActivationCode(sEmail, sName, sDate, sSerial)
            If sValidCode = sCode Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Builds the code in stages. The serial becomes a letter string, and the name, date and e-mail
    ''' become a hex string. Every third character of the two joined is kept and grouped into
    ''' dash-separated triples. Any exception shows a message and returns an empty string.
    ''' </summary>
    Public Function issGetActivationCode(ByVal sEmail As String, ByVal sName As String, ByVal sDate As String, ByVal sSerial As String) As String
        Try
            Dim sTarget As String = ""
            Dim sTemp() As String = sSerial.Split("-")
            Dim vTemp As String = ""
            Dim sStr1 As String = ""
            Dim lTotal As Long = 0
            Dim i As Integer
            Dim c As Char

            ' Each dash-separated serial group becomes one decimal total: digits add their value,
            ' other characters add Asc minus 64, so "A" adds 1. For example, "A1B2" gives 1+1+2+2
            ' = 6. Totals are appended as text, so a total of 12 contributes two digits.
            For Each vTemp In sTemp
                lTotal = 0
                For j As Integer = 0 To vTemp.Length - 1
                    If IsNumeric(vTemp.Substring(j, 1)) Then
                        lTotal += CInt(vTemp.Substring(j, 1))
                    Else
                        lTotal += Asc(vTemp.Substring(j, 1)) - 64
                    End If
                Next
                sStr1 &= lTotal.ToString
            Next

            ' Each digit d of the joined totals becomes Chr(d + 65), so "612" turns into "GBC".
            For i = 0 To sStr1.Length - 1
                sTarget &= Chr(CType(sStr1.Substring(i, 1), Integer) + 65)
            Next

            ' Dots are removed from the whole combined string, including the e-mail domain, before
            ' it is split at "@". With no "@", sEmailArr has one element, so reading element 1
            ' throws into the Catch.
            Dim sRaw As String = sName.ToLower & sDate.Replace("-", "").Replace("/", "") & sEmail.ToLower
            Dim sStr As String = ""
            sRaw = sRaw.Replace(".", "")
            Dim sEmailArr() As String = sRaw.Split("@")

            ' Keeps the back half of everything before "@" (name, date and local part) and the
            ' front half of the domain. CInt rounds halves to even, so a length of 5 gives 2.5 ->
            ' 2 and keeps the last 3 characters.
            sEmailArr(0) = sEmailArr(0).Substring(CInt(sEmailArr(0).Length / 2))
            sEmailArr(1) = sEmailArr(1).Substring(0, CInt(sEmailArr(1).Length / 2))
            sRaw = sEmailArr(0) & sEmailArr(1)

            ' Digits pass through, lowercase letters become their alphabet position as decimal
            ' text ("a" -> "1", "z" -> "26"), and everything else is dropped; the bound 123 also
            ' admits "{" as "27".
            For Each c In sRaw
                Select Case True
                    Case IsNumeric(c)
                        sStr &= c
                    Case Asc(c) >= 97 And Asc(c) <= 123
                        sStr &= Asc(c) - 96
                    Case Else
                End Select
            Next
            sRaw = ""

            ' The digit string is cut into 4-digit chunks, and each chunk is parsed as a number
            ' and written in hex, e.g. "1226" -> "4CA"; a shorter trailing chunk is converted as
            ' it stands.
            For i = 0 To sStr.Length - 1 Step 4
                If i + 4 <= sStr.Length Then
                    sRaw &= Hex(sStr.Substring(i, 4))
                Else
                    sRaw &= Hex(sStr.Substring(i))
                End If
            Next

            sStr1 = sTarget.ToLower & sRaw.ToLower
            sTarget = ""
            ' Keeps the characters at positions 0, 3, 6 and so on of the joined lowercase string,
            ' thinning it to about a third.
            For i = 1 To sStr1.Length Step 3
                sTarget &= sStr1.Substring(i - 1, 1).ToLower
            Next

            sStr1 = sTarget
            sTarget = ""

            ' Splits the result into lowercase groups of three joined by dashes, with the last
            ' group possibly shorter, e.g. "abcdefg" -> "abc-def-g".
            For i = 0 To sStr1.Length - 1 Step 3
                If sTarget <> "" Then sTarget &= "-"
                If i + 3 <= sStr1.Length Then
                    sTarget &= sStr1.Substring(i, 3).ToLower
                Else
                    sTarget &= sStr1.Substring(i).ToLower
                End If
            Next


            Return sTarget

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return ""

    End Function

    ''' <summary>
    ''' Derives a machine-dependent serial from the OS version string, the runtime build number and
    ''' a fixed word. It uses the same digit-then-hex steps as issGetActivationCode and returns
    ''' dash-separated groups of four.
    ''' </summary>
    Public Function issGenerateUniqueString() As String
        Try
            Dim sString As String = Environment.OSVersion.ToString.ToUpper
            Dim sBuild As String = Environment.Version.Build
            Dim sName As String = "JORDAN"

            Dim i As Integer
            Dim sStr As String = ""
            Dim sRaw As String = sBuild.Trim & sString.Trim & sName
            Dim sSerial As String
            Dim c As Char

            ' Digits pass through; characters from "@" through "Z" add Asc minus 63, so "A" -> "2"
            ' and "Z" -> "27". The source was uppercased, so letters all land here, and other
            ' characters are dropped.
            For Each c In sRaw
                Select Case True
                    Case IsNumeric(c)
                        sStr &= c
                    Case Asc(c) > 63 And Asc(c) < 91
                        sStr &= Asc(c) - 63
                    Case Else
                End Select
            Next
            sRaw = ""

            ' Same 4-digit-chunk-to-hex step as in issGetActivationCode.
            For i = 0 To sStr.Length - 1 Step 4
                If i + 4 <= sStr.Length Then
                    sRaw &= Hex(sStr.Substring(i, 4))
                Else
                    sRaw &= Hex(sStr.Substring(i))
                End If
            Next

            sSerial = ""
            ' Drops the leading sRaw.Length Mod 4 characters so the rest splits evenly into fours;
            ' a length of 18 keeps the last 16.
            i = sRaw.Length - sRaw.Length Mod 4
            sRaw = sRaw.Substring(sRaw.Length - i)

            For i = 0 To sRaw.Length - 1 Step 4
                If sSerial <> "" Then sSerial &= "-"
                If i + 4 <= sRaw.Length Then
                    sSerial &= sRaw.Substring(i, 4)
                Else
                    sSerial &= sRaw.Substring(i)
                End If
            Next

            ' 19 characters is four groups of four plus three dashes, e.g. "1A2B-3C4D-5E6F-7A8B".
            If sSerial.Length > 19 Then sSerial = sSerial.Substring(0, 19)

            Return sSerial

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        Return ""
    End Function

End Module
