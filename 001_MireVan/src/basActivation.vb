Option Strict Off
Option Explicit On
''' <summary>
''' Derives an activation code from a dash-separated serial and an email address, builds a
''' machine-specific string from the computer name and OS version, and checks a supplied code by
''' regenerating it with the same algorithm. Serial digit sums become letters, email fragments
''' become hex digits, and the concatenation is lowercased and split into three-character groups.
''' </summary>
Module basActivation
	' issGetActivationCode (take serial and return activation code based upon email address)
	Public Function issGetActivationCode(ByVal sSerial As String, ByVal sEmail As String) As String
		Dim x As Integer
		Dim lTotal As Long
		Dim sTemp As String
		Dim c As Char
		Dim sString As String
		Dim sSerialCopy As String
		Dim sSerialPart() As String
		Dim sEmailpart() As String
		Dim sEmailNumber As String
		Dim sEncode As String
		Dim Y As Integer
		
		Try
			' Each dash-separated part is scored separately, and its total's decimal digits are
			' appended to sString, so "A1-B" gives "2" then "2", making "22".
			sSerialPart = sSerial.Split("-"c)
			
			sString = ""
			sSerialCopy = ""
			sTemp = ""
			lTotal = 0
			
			For Each sSerialCopy In sSerialPart
				'___________________________________
				lTotal = 0
				' Add all Numbers in code, convert letters to numbers
				For Y = 0 To sSerialCopy.Length - 1
					If IsNumeric(sSerialCopy.Substring(Y, 1)) Then
						lTotal = lTotal + CInt(sSerialCopy.Substring(Y, 1))
					Else
						' Non-digits score Asc minus 64, so "A" adds 1 and "Z" adds 26, while a
						' lowercase letter adds far more.
						lTotal = lTotal + (Asc(sSerialCopy.Substring(Y, 1)) - 64)
					End If
				Next 
				'___________________________________
				sString = sString & lTotal.ToString
			Next
			'___________________________________
			For x = 0 To sString.Length - 1
				' Each decimal digit 0 to 9 maps to a letter "A" to "J", so the digits "22" become
				' "CC".
				sTemp = sTemp & Chr(CInt(sString.Substring(x, 1)) + 65)
			Next x
			
			'____Email Address Part________________________
			sEncode = sEmail.ToLower
			sEmailNumber = ""
			sEncode = sEncode.Replace(".", "")
			sEmailpart = sEncode.Split("@"c)
			' Keeps the second half of the local part and the first half of the domain, with CInt
			' rounding half lengths; for "john@excom" this gives "hn" and "ex". An address without
			' "@" throws here and the Catch returns "".
			sEmailpart(0) = sEmailpart(0).Substring(CInt(sEmailpart(0).Length / 2))
			sEmailpart(1) = sEmailpart(1).Substring(0, CInt(sEmailpart(1).Length / 2))
			sEncode = sEmailpart(0) & sEmailpart(1)
			
			For Each c In sEncode
				Select Case True
					Case IsNumeric(c)
						sEmailNumber = sEmailNumber & c
					' Letters score a=1 onward, and characters outside the tested ranges are
					' dropped; "hnex" becomes "814524".
					Case Asc(c) >= 97 And Asc(c) <= 123
						sEmailNumber = sEmailNumber & (Asc(c) - 96)
					Case Else
				End Select
			Next 
	
			sEncode = ""
			For x = 0 To sEmailNumber.Length - 1 Step 4
				If x + 4 <= sEmailNumber.Length Then
					' Hex converts each run of up to four decimal digits, so "8145" gives "1FD1"
					' and "24" gives "18".
					sEncode = sEncode & Hex(sEmailNumber.Substring(x, 4))
				Else
					sEncode = sEncode & Hex(sEmailNumber.Substring(x))
				End If
			Next x
			'--------------------------------------------------------------------------
			sString = sTemp.ToLower & sEncode.ToLower
			'_________________________________
			sTemp = ""
			' Joins into groups of three; the letters "c" and hex "1fd118" give "c1f-d11-8".
			For x = 0 To sString.Length - 1 Step 3
				If sTemp <> "" Then
					sTemp = sTemp & "-"
				End If
				If x + 3 <= sString.Length Then
					sTemp = sTemp & sString.Substring(x, 3).ToLower
				Else
					sTemp = sTemp & sString.Substring(x).ToLower
				End If
			Next x
			'__________________________________
			issGetActivationCode = sTemp
		Catch E As Exception
			' Failures show the exception text and return an empty code.
			MessageBox.Show(E.ToString)
			issGetActivationCode = ""
		End Try
	End Function
	
	Public Function issGenerateUniqueString() As String
		'This function returns a unique string based upon the machine name and OS version
		Dim x As Integer
		Dim sResult As String
		Dim c As Char
		Dim sMachineName As String
		Dim sEncode As String
		Dim sOSVersion As String
		Dim sDisplay As String
		
		Try
			sOSVersion = System.Environment.OSVersion.ToString.ToUpper.Replace("MICROSOFT WINDOWS", "")
			'------- Version number is from operating system syste version
			sMachineName = System.Environment.MachineName.ToString.ToUpper
			'-------- Machine name is the name of the computer in the network
			sEncode = ""
			' Digits are kept and the range 64 to 90 maps "@" to 1 and "A" to 2.
			sDisplay = sMachineName.Trim & "08" & sOSVersion.Trim
			For Each c In sDisplay
				Select Case True
					Case IsNumeric(c)
						sEncode = sEncode & c
					Case Asc(c) >= 64 And Asc(c) <= 90
						sEncode = sEncode & (Asc(c) - 63)
					Case Else
				End Select
			Next 
	
			sDisplay = ""
			For x = 0 To sEncode.Length - 1 Step 4
				If x + 4 <= sEncode.Length Then
					sDisplay = sDisplay & Hex(sEncode.Substring(x, 4))
				Else
					sDisplay = sDisplay & Hex(sEncode.Substring(x))
				End If
			Next x
			'Return value
			sResult = ""
			' For a hex length of 10, x is 8, so the leading two characters are dropped and two
			' four-character groups remain.
			x = sDisplay.Length - (sDisplay.Length Mod 4) 'Get divisible by 4
			sDisplay = sDisplay.Substring(sDisplay.Length - x) 'Take up to greatest multiple of 4
			For x = 0 To sDisplay.Length - 1 Step 4
				If sResult <> "" Then
					sResult = sResult & "-"
				End If
				If (x + 4) <= sDisplay.Length Then
					sResult = sResult & sDisplay.Substring(x, 4)
				Else
					sResult = sResult & sDisplay.Substring(x)
				End If
			Next x
			issGenerateUniqueString = sResult
		Catch E As Exception
			MessageBox.Show(E.ToString)
			issGenerateUniqueString = ""
		End Try
	End Function
	
	Public Function issValidateActivationCode(ByVal sSerial As String, ByVal sCode As String, ByVal sEmail As String) As Boolean
		'This function takes a key and validates it against the license key generator
		
		Dim sLicense As String
		
		' The email is not checked, and the code must equal the regenerated value under the string
		' "=" comparison.
		If sSerial <> "" And sCode <> "" Then
			sLicense = issGetActivationCode(sSerial, sEmail)
			If sLicense = sCode Then
				issValidateActivationCode = True
			Else
				issValidateActivationCode = False
			End If
		Else
			issValidateActivationCode = False
		End If
	End Function
End Module
