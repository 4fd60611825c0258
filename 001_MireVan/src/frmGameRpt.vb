''' <summary>
''' The window that frmMain's MenuItem15_Click_1 opens. No menu item raises that handler, so
''' nothing opens it, and it holds no controls.
''' </summary>
Public Class frmGameRpt

End Class
