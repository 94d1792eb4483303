''' <summary>
''' Holds a list of records, each pairing a Save string with a Load string.
''' </summary>
Public Class SaveLoadClassAudit

    Public Saveloadstruct As System.Collections.Generic.List(Of SaveLoadAuditStructure)

    Structure SaveLoadAuditStructure
        Public Save, Load As String
    End Structure

End Class
