' Checks the uppercased full name of the assembly defining Integer against one fixed suffix per
' function, returning False on no match.
Imports System.Reflection

Namespace sollatraPracticesUtil
    Public Class DesignerUtil

        Public Shared Function IsDesignTime() As Boolean
            Dim nERC As Assembly = GetType(Integer).Assembly
            If Not nERC Is Nothing Then
                ' ToUpper makes the suffix match ignore case.
                If nERC.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
                    Return True
                End If
            End If
            Return False
        End Function

        Public Shared Function IsRunTime() As Boolean
            Dim nERC As Assembly = GetType(Integer).Assembly
            If Not nERC Is Nothing Then
                ' Both suffixes have the same length but differ, so at most one of the two
                ' functions returns True.
                If nERC.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
                    Return True
                End If
            End If
            Return False
        End Function
    End Class
End Namespace
