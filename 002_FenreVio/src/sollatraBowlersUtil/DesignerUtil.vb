' Classifies the environment by matching the end of the full name of the assembly that defines
' Integer against fixed suffixes.
Namespace sollatraBowlersUtil

Public Class DesignerUtil

  Public Shared Function IsDesignTime() As Boolean
    Dim A As System.Reflection.Assembly = GetType(Integer).Assembly
    If A IsNot Nothing Then
      ' Uppercasing makes the suffix match case-insensitive, and any other name falls through to
      ' False.
      If A.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
        Return True
      End If
    End If
    Return False
  End Function
    ''' <summary>
    ''' Both functions return False together when neither suffix matches.
    ''' </summary>
    Public Shared Function IsRunTime() As Boolean
        Dim A As System.Reflection.Assembly = GetType(Integer).Assembly
        If A IsNot Nothing Then
            If A.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
                Return True
            End If
        End If
        Return False
    End Function
End Class

End Namespace
