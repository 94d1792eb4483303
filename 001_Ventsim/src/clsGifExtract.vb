' Declares a class with no members, importing System.Management.
Imports System.Management

Public Class clsGifExtract

End Class
