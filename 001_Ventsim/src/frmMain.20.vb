Imports ceometric
Imports SharpDX

Partial Public Class frmMain


End Class
