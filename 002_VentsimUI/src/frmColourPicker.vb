''' <summary>
''' A Friend class with no members in this declaration.
''' </summary>
Friend Class frmColourPicker

End Class
