' Tells design time from run time by the assembly that defines Integer: each function upper-cases
' that assembly's full name and tests it against its own fixed suffix, so both can return False.
Namespace branoZoUtil

    Public Class DesignerUtil
        Public Shared Function IsDesignTime() As Boolean
            Dim asm As System.Reflection.Assembly

            asm = GetType(Integer).Assembly


            If Not (asm Is Nothing) Then
                ' ToUpper makes the match ignore case, and an assembly full name ends with its
                ' public key token, so only that token is compared.
                If asm.FullName.ToUpper().EndsWith("B77A5C561934E089") Then
                    Return True
                End If
            End If

            Return False
        End Function

        Public Shared Function IsRunTime() As Boolean
            Dim asm As System.Reflection.Assembly

            asm = GetType(Integer).Assembly


            If Not (asm Is Nothing) Then
                If asm.FullName.ToUpper().EndsWith("969DB8053D3322AC") Then
                    Return True
                End If
            End If

            Return False
        End Function
    End Class
End Namespace
