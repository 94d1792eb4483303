Imports System.Net.Sockets

Partial Public Class frmMain


End Class
