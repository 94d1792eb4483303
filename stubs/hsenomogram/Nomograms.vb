' Stand-in for the hsenomogram assembly (effective temperature nomograms): the two nomogram types
' this program creates. The program only creates them and reads nothing from them, so they hold
' nothing.
Namespace hsenomogram

    ''' <summary>The normal effective temperature scale.</summary>
    Public Class NormalTempEffective
    End Class

    ''' <summary>The basic effective temperature scale.</summary>
    Public Class BasicTempEffective
    End Class

End Namespace
