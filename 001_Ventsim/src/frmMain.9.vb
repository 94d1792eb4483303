Imports ceometric
Imports O2S.Components.PDFRender4NET
Imports SharpDX
Imports System.Drawing.Drawing2D

Partial Public Class frmMain

End Class
