Imports ceometric
Imports System.IO.Path
Imports SharpDX

Partial Public Class frmMain

End Class
