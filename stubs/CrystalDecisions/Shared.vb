' Stand-in for CrystalDecisions.Shared (Crystal Reports, which no package registry serves):
' parameter fields whose values the program adds by position, and the request and export types
' the cached report classes name.
Imports System.Collections.Generic

Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        ReadOnly Property CurrentValues() As ParameterValues
    End Interface

    Public Class ParameterField
        Implements IParameterField

        Private ReadOnly mValues As New ParameterValues

        Public ReadOnly Property CurrentValues() As ParameterValues Implements IParameterField.CurrentValues
            Get
                Return mValues
            End Get
        End Property
    End Class

    ''' <summary>No layout defines the slots, so a field is made the first time its index is used.</summary>
    Public Class ParameterFields
        Private ReadOnly mItems As New List(Of ParameterField)

        Default Public ReadOnly Property Item(ByVal index As Integer) As ParameterField
            Get
                While mItems.Count <= index
                    mItems.Add(New ParameterField)
                End While
                Return mItems(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mItems.Count
            End Get
        End Property
    End Class

    Public Class ParameterValues
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Public Sub AddValue(ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace
