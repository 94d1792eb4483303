' Declares Node as a class with no members and imports QualaTro.
Imports QualaTro

Public Class Node

End Class
