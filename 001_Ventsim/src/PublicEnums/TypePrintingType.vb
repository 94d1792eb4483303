' Two printing outputs, image and vector, with implicit values 0 and 1.
Namespace PublicEnums
Public Enum typePrintingType
    image
    vector
End Enum
End Namespace
