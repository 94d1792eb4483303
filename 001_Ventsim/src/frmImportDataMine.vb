''' <summary>
''' Declares the frmImportDataMine class with no members in its body.
''' </summary>
Public Class frmImportDataMine

End Class
