''' <summary>
''' Program-wide settings the airway sizes read.
''' </summary>
Public Module AppSettings

    ''' <summary>
    ''' Area of a circle per square of its width (the diameter): pi / 4.
    ''' </summary>
    Public CircleToArea As Single = CSng(Math.PI / 4)

    ''' <summary>
    ''' How a wide-base airway's obstruction reduces its area.
    ''' </summary>
    Public pubObstructionMethod As PublicEnums.TypeObstruction = PublicEnums.TypeObstruction.AO_AREAWIDTH

End Module
