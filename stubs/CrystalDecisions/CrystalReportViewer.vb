' Stand-in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms), a report
' renderer that no package registry serves. Given a report in ReportSource it shows the report's
' name, its parameter values and every row of each table of its data source, one table at a time
' (chosen in the list above the grid). The display flags the forms set are kept and not used.
Imports System.Data

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private mReportSource As Object
        Private ReadOnly lblReport As New Label
        Private ReadOnly cboTables As New ComboBox
        Private ReadOnly grdRows As New DataGridView

        Public Property ActiveViewIndex As Integer
        Public Property DisplayBackgroundEdge As Boolean = True
        Public Property DisplayGroupTree As Boolean = True
        Public Property DisplayStatusBar As Boolean = True
        Public Property DisplayToolbar As Boolean = True
        Public Property EnableDrillDown As Boolean = True
        Public Property EnableToolTips As Boolean = True
        ''' <summary>
        ''' Only stored here: the real viewer filters the report's records by this formula, but no
        ''' row shown by this stub is filtered by it.
        ''' </summary>
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowGotoPageButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowPageNavigateButtons As Boolean = True
        Public Property ShowPrintButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowTextSearchButton As Boolean = True
        Public Property ShowZoomButton As Boolean = True

        Public Sub New()
            lblReport.Dock = DockStyle.Top
            lblReport.AutoSize = True
            lblReport.Padding = New Padding(4)
            cboTables.Dock = DockStyle.Top
            cboTables.DropDownStyle = ComboBoxStyle.DropDownList
            grdRows.Dock = DockStyle.Fill
            grdRows.ReadOnly = True
            grdRows.AllowUserToAddRows = False
            grdRows.AllowUserToDeleteRows = False
            Controls.Add(grdRows)
            Controls.Add(cboTables)
            Controls.Add(lblReport)
            AddHandler cboTables.SelectedIndexChanged, AddressOf cboTables_SelectedIndexChanged
        End Sub

        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                ShowReport()
            End Set
        End Property

        Private Sub ShowReport()
            Dim sText As String = ""
            cboTables.Items.Clear()
            grdRows.DataSource = Nothing
            ' Only a ReportDocument shows anything in this stub; a report file path, which the
            ' real viewer would load, or any other object leaves the label blank and the table
            ' list empty.
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = _
                TryCast(mReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If rpt IsNot Nothing Then
                sText = "Report: " & rpt.GetType().Name
                Dim i As Integer
                For i = 0 To rpt.ParameterFields.Count - 1
                    Dim sValues As String = ""
                    For Each v As Object In rpt.ParameterFields(i).CurrentValues
                        If sValues <> "" Then sValues &= ", "
                        sValues &= Convert.ToString(v)
                    Next
                    sText &= vbCrLf & "Parameter " & (i + 1).ToString & ": " & sValues
                Next
                If TypeOf rpt.DataSource Is DataSet Then
                    For Each dt As DataTable In CType(rpt.DataSource, DataSet).Tables
                        cboTables.Items.Add(dt)
                    Next
                ElseIf TypeOf rpt.DataSource Is DataTable Then
                    cboTables.Items.Add(rpt.DataSource)
                End If
            End If
            lblReport.Text = sText
            If cboTables.Items.Count > 0 Then cboTables.SelectedIndex = 0
        End Sub

        Private Sub cboTables_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            grdRows.DataSource = cboTables.SelectedItem
        End Sub

    End Class

End Namespace
