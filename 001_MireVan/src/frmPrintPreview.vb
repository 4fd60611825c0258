''' <summary>
''' Public class whose body here defines no fields, methods or behavior.
''' </summary>
Public Class frmPrintPreview

End Class
