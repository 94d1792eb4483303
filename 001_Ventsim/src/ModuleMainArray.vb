''' <summary>
''' The model's airway array that the program works on.
''' </summary>
Public Module ModuleMainArray

    Public mainArray As _MainVentsimArray

End Module
