' Adds to the dialog class an enumeration of twelve sensor fields, valued consecutively from 0
' through 11.
Partial Public Class dlgPresets
    Inherits System.Windows.Forms.Form

    Public Enum enumSensor As Integer
        Active = 0
        ''' <summary>
        ''' Brackets let the reserved word Type be used as a member name.
        ''' </summary>
        [Type] = 1
        Location = 2
        AlarmOn = 3
        AlarmHi = 4
        AlarmLow = 5
        Units = 6
        Sim = 7
        X = 8
        Y = 9
        Z = 10
        Mobile = 11
    End Enum

End Class
