' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine and
' CrystalDecisions.ReportSource), which no package registry serves and which can't run here.
' A report holds the data source it is given and the parameter values the program adds; there is
' no layout (.rpt) behind it: CrystalReportViewer shows the report's name, parameters and rows.
' Sections and parameter fields are found by position and made on first use.
Imports System.Collections.Generic

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private mDataSource As Object
        Private ReadOnly mParameterFields As New CrystalDecisions.Shared.ParameterFields
        Private ReadOnly mDataDefinition As New DataDefinition(mParameterFields)
        Private ReadOnly mReportDefinition As New ReportDefinition

        ''' <summary>Keeps the DataSet or DataTable whose rows the report shows.</summary>
        Public Sub SetDataSource(ByVal dataSet As Object)
            mDataSource = dataSet
        End Sub

        Friend ReadOnly Property DataSource() As Object
            Get
                Return mDataSource
            End Get
        End Property

        Public ReadOnly Property ParameterFields() As CrystalDecisions.Shared.ParameterFields
            Get
                Return mParameterFields
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return mDataDefinition
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mReportDefinition
            End Get
        End Property
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private mResourceName As String = ""

        Public Overridable Property ResourceName() As String
            Get
                Return mResourceName
            End Get
            Set(ByVal value As String)
                mResourceName = value
            End Set
        End Property
    End Class

    Public Class DataDefinition
        Private ReadOnly mParameterFields As CrystalDecisions.Shared.ParameterFields

        Friend Sub New(ByVal fields As CrystalDecisions.Shared.ParameterFields)
            mParameterFields = fields
        End Sub

        ''' <summary>The same fields as the report's own ParameterFields.</summary>
        Public ReadOnly Property ParameterFields() As CrystalDecisions.Shared.ParameterFields
            Get
                Return mParameterFields
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Private ReadOnly mSections As New Sections

        Public ReadOnly Property Sections() As Sections
            Get
                Return mSections
            End Get
        End Property
    End Class

    Public Class Sections
        Private ReadOnly mItems As New List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While mItems.Count <= index
                    mItems.Add(New Section)
                End While
                Return mItems(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

End Namespace
