' Stand-in for the two outside types VenPrintControl names, under the names it gives them: the
' page information it holds and hands to each page it prints, and the scaling mode it keeps
' (the two values it names). A plain stand-in: it holds nothing.
Namespace VyySADqsX7yxJ3ZWxm

    Public Class Sn8vuVACX28QukxvcT
    End Class

End Namespace

Namespace GWankEyMEq7qBnwadH

    Public Enum oCnFjH5swXGp2unJS9
        None
        Auto
    End Enum

End Namespace
