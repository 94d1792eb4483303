''' <summary>
''' The model's airway array that the program works on.
''' </summary>
Public Module ModuleMainArray

    Public mainArray As _MainVentsimArray

    ''' <summary>
    ''' Places the airways' flow arrows again after their size has changed. The arrows are drawn by
    ''' the renderer, which is not built into the program: plain stand-in.
    ''' </summary>
    <Runtime.CompilerServices.Extension>
    Public Sub rePos(ByRef array As _MainVentsimArray)
    End Sub

End Module
