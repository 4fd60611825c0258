<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field below stays Nothing until this call returns. Any setup that touches a
    ''' control has to come after it, not before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The finalizer path passes False, and then other managed objects must not be touched. The
        ' Nothing check covers forms whose designer code never created a component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths, even when components is Nothing. It releases the
        ' window handle and the child controls, so skipping it would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both counters start at 1, not 0. Any reset should restore 1 so that it matches the state of
    ''' a freshly built form.
    ''' </summary>
    Dim _iBall As Integer = 1
    Dim _iFrame As Integer = 1
    Dim _fLastPinClick As Boolean = False
    Dim fProc As Boolean = False

    ''' <summary>
    ''' This field has no initializer and no code here assigns it. It is Nothing until something
    ''' sets it, so members that read it must run only after that assignment.
    ''' </summary>
    Dim myGame As clsGame
    ''' <summary>
    ''' These Public fields are meant to be set from outside the form. Their defaults (Nothing, 0,
    ''' False) apply to any member the caller leaves unassigned.
    ''' </summary>
    Public myMain As frmMain
    Public giBowlerID As Integer
    Public giGameID As Integer
    Public gfSwitch As Boolean = False
    Public gsNewBowler As String = ""
    ''' <summary>
    ''' This is a Public field, not a Const, so any code holding the form can change it at run time,
    ''' and every reader sees the changed value. A Const would fix it at compile time.
    ''' </summary>
    Public DEFAULT_PIN_MISSED As Integer = 1023

    ''' <summary>
    ''' This starts False on every new instance. A new form therefore never carries the state of a
    ''' previous game screen.
    ''' </summary>
    Dim _fClickDown As Boolean = False
    ''' <summary>
    ''' This is Nothing until a caller assigns it. Code that reads its tables needs that assignment
    ''' to have happened first.
    ''' </summary>
    Public ds As DataSet

End Class
