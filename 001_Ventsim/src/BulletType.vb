' Holds one SlimDX Vector3 position and nothing else.
Imports SlimDX

Public Structure BulletType


#Region "Trivial Properties"

    ' The position.
    Public Position As Vector3

#End Region

End Structure
