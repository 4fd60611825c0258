' Declares a game window as a Windows Forms form: its labels, text boxes, panels, radio buttons
' and a gradient panel, a public UpdateScore event, and per-instance fields for a game object,
' data access and a style value. Construction runs the base form constructor, then
' InitializeComponent, then issAddHandlers. Disposal releases the designer's components container
' before handing off to the base form. The OleDb import lets the OleDbDataAdapter field be
' declared without its namespace.
Imports System.Data.OleDb

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The order matters: issAddHandlers runs only after InitializeComponent has returned, so any
    ''' control fields that InitializeComponent creates already exist when issAddHandlers is called.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        issAddHandlers()
    End Sub

    ''' <summary>
    ''' Managed components are released only when disposing is True, meaning Dispose was called
    ''' explicitly rather than from finalization. components can still be Nothing, so it is checked
    ''' before use. MyBase.Dispose runs in both cases so the form's own resources are always freed.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Declaring controls WithEvents lets handler methods attach through Handles clauses, and
    ''' Visual Basic moves those handlers to a new object whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents lbl8x10 As System.Windows.Forms.Label
    Friend WithEvents lbl7x10 As System.Windows.Forms.Label
    Friend WithEvents lbl5x10 As System.Windows.Forms.Label
    Friend WithEvents txtF4s As System.Windows.Forms.TextBox
    Friend WithEvents XpGradientPanel2 As SteepValley.Windows.Forms.XPGradientPanel
    Friend WithEvents txtF5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents txtF12 As System.Windows.Forms.TextBox
    Friend WithEvents lbl6x10 As System.Windows.Forms.Label
    Friend WithEvents lbl9x10 As System.Windows.Forms.Label
    Friend WithEvents lbl4x10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Callers subscribe with AddHandler or a Handles clause on a WithEvents reference to this
    ''' form, and the form notifies them with RaiseEvent using the UpdateScoreEventHandler
    ''' signature.
    ''' </summary>
    Public Event UpdateScore As UpdateScoreEventHandler
    Friend WithEvents lbl3x10 As System.Windows.Forms.Label
    Friend WithEvents txtF4a As System.Windows.Forms.TextBox
    Friend WithEvents txtF5a As System.Windows.Forms.TextBox
    Friend WithEvents txtF10s As System.Windows.Forms.TextBox
    Friend WithEvents txtF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtF5s As System.Windows.Forms.TextBox
    Friend WithEvents lbl1x10 As System.Windows.Forms.Label
    Friend WithEvents lbl1x9 As System.Windows.Forms.Label
    Friend WithEvents txtF11 As System.Windows.Forms.TextBox
    Friend WithEvents txtF3a As System.Windows.Forms.TextBox
    Friend WithEvents txtF6 As System.Windows.Forms.TextBox
    Friend WithEvents txtF3s As System.Windows.Forms.TextBox
    Friend WithEvents txtF10 As System.Windows.Forms.TextBox
    Friend WithEvents txtF6a As System.Windows.Forms.TextBox
    Friend WithEvents txtF3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl3x9 As System.Windows.Forms.Label
    Friend WithEvents lblGameNo As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtF6s As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtF2s As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtF7 As System.Windows.Forms.TextBox
    Friend WithEvents pnlAdvanced As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtF2a As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtF9s As System.Windows.Forms.TextBox
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtF7a As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtF9a As System.Windows.Forms.TextBox
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents txtF7s As System.Windows.Forms.TextBox
    Friend WithEvents txtF1s As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtF1a As System.Windows.Forms.TextBox
    Friend WithEvents txtF8 As System.Windows.Forms.TextBox
    Friend WithEvents txtF1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtF8a As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtScore As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtF8s As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pnlExtended As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl10x10 As System.Windows.Forms.Label
    Friend WithEvents txtF9 As System.Windows.Forms.TextBox
    Friend WithEvents lbl2x10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds designer components that need disposal; it stays Nothing until something assigns it,
    ''' which is why Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public, so code outside the form can read or replace the game object at any time.
    ''' </summary>
    Public myGame As clsGame
#End Region
    Private da As OleDbDataAdapter
    Private dt As DataTable
    ''' <summary>
    ''' Explicitly starts False for every new form instance.
    ''' </summary>
    Private fProcessing As Boolean = False
    ''' <summary>
    ''' Holds the default value of tGameStyle until some code assigns it.
    ''' </summary>
    Private gMyGameStyle As tGameStyle

End Class
