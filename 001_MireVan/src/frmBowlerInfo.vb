' Holds the form's construction, disposal and control fields, with string comparisons here using
' Option Compare Binary, so they are case-sensitive. The constructor builds every control through
' InitializeComponent, and Dispose tears down the shared components container. Every control field
' is declared WithEvents, so any handler elsewhere in the class that uses a Handles clause
' attaches automatically whenever the field is assigned.
Option Explicit On
Option Strict On
Option Compare Binary

Imports System.Data.OleDb
Imports SteepValley.Windows.Forms.ThemedControls


Partial Public Class frmBowlerInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because every control field stays Nothing until it does,
    ''' and any code touching the controls before this would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not from the finalizer, so
        ' managed components are released only on that path.
        If disposing Then
            ' The container can be Nothing when no component was ever added to it, so this check
            ' avoids a null dereference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's own window resources are released even
        ' from the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a different instance to a WithEvents field detaches Handles-bound handlers from
    ''' the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents XpSoftBarrier1 As SteepValley.Windows.Forms.ThemedControls.XPSoftBarrier
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents XpTaskBoxSpecial1 As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tvwBowling As System.Windows.Forms.TreeView
    Friend WithEvents btnNewPractice As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents txtBowlerID As System.Windows.Forms.TextBox
    Friend WithEvents btnDeletePractice As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnViewPractice As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnModifyInfo As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents XpLinkedLabelIcon1 As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnNewLeague As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnViewLeague As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnDeleteTournament As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnViewTournament As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnNewTournament As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents xpTourney As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents xpLeague As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents xpPractice As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents xpReports As SteepValley.Windows.Forms.ThemedControls.XPTaskBoxSpecial
    Friend WithEvents btnCustomReports As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnAddressBook As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnAddBall As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnViewBall As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents btnDeleteball As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' These entries are classic MenuItem objects, so they can sit in ContextMenu1 but not in the
    ''' ContextMenuStrip cmPopup.
    ''' </summary>
    Friend WithEvents cmNew As System.Windows.Forms.MenuItem
    Friend WithEvents cmOpen As System.Windows.Forms.MenuItem
    Friend WithEvents cmDelete As System.Windows.Forms.MenuItem
    Friend WithEvents cmProfit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents img32x32 As System.Windows.Forms.ImageList
    Friend WithEvents img24x24 As System.Windows.Forms.ImageList
    Friend WithEvents cmPopup As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmExport As System.Windows.Forms.MenuItem
    Friend WithEvents cmImport As System.Windows.Forms.MenuItem
    Friend WithEvents cmInstall As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents XpLinkedLabelIcon2 As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents XpLinkedLabelIcon3 As SteepValley.Windows.Forms.XPLinkedLabelIcon
    Friend WithEvents XpLinkedLabelIcon4 As SteepValley.Windows.Forms.XPLinkedLabelIcon
    ''' <summary>
    ''' Unlike the themed link-label icons above, this is a standard WinForms Button.
    ''' </summary>
    Friend WithEvents btnSwitch As System.Windows.Forms.Button

End Class
