''' <summary>
''' Five edit modes with implicit values 0 to 4, crop first.
''' </summary>
Public Enum typeEditMode
    crop
    region
    add
    delete
    move
End Enum
