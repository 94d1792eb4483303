' Declares an empty form class with no members of its own.
Imports System.Windows.Forms

Public Class frmUnit

End Class
