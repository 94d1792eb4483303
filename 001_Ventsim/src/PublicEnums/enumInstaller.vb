' Two named identifiers with explicit values 1 and 3; 0 is unnamed.
Namespace PublicEnums
Public Enum enumInstaller
    chasm = 1
    zaldezo = 3
End Enum
End Namespace
