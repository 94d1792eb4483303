Imports ceometric
Imports O2S.Components.PDFRender4NET
Imports SharpDX
Imports System.Drawing.Drawing2D
Imports System.IO.Path
Imports System.Net.Sockets
Imports Ventsim.PublicEnums
Imports Ventsim.SortCustom

Partial Public Class frmMain

End Class
