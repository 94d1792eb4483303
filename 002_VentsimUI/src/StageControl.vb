''' <summary>
''' The stage picker that the reference editor (frmReferenceEditor) declares among its controls.
''' </summary>
Public Class StageControl
    Inherits UserControl
End Class
