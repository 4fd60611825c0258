Imports System

Namespace sollatraLeaguesUtil
    Public Class DesignerUtil

        Public Shared Function IsDesignTime() As Boolean
            Dim ass As Reflection.Assembly = GetType(Integer).Assembly ' mscorlib
            If (Not ass Is Nothing) Then
                If (ass.FullName.ToUpper.EndsWith("B77A5C561934E089")) Then
                    Return True
                End If
            End If
            Return False
        End Function

        Public Shared Function IsRunTime() As Boolean
            Dim ass As Reflection.Assembly = GetType(Integer).Assembly ' mscorlib
            If (Not ass Is Nothing) Then
                If (ass.FullName.ToUpper.EndsWith("969DB8053D3322AC")) Then
                    Return True
                End If
            End If
            Return False
        End Function

    End Class
End Namespace
