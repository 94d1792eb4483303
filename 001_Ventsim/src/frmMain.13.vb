Imports O2S.Components.PDFRender4NET
Partial Public Class frmMain
End Class
