Option Explicit On 

Imports System.Math
Imports MireVan.frmSettings.clsSettings
Imports MireVan.frmHelp
Imports System.Management

Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

End Class
