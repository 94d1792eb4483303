''' <summary>
''' ScreenModeTypes keeps the current and previous screen mode and a short-menu switch, and
''' ReferenceType always returns True. layerSetType holds three backing flags for the primary,
''' secondary and air-type layers. Each matching property getter returns True, and each setter
''' leaves its field untouched.
''' </summary>
<Serializable()> Public Structure ScreenModeTypes

    Public previousMode As PublicEnums.ScreenModeType
    Public currentMode As PublicEnums.ScreenModeType
    Public shortmenu As Boolean

    Public Function ReferenceType() As Boolean
        Return True
    End Function

End Structure


Public Structure layerSetType

    Public _primarySet As Boolean
    Public _secondaryset As Boolean
    Public _airtypeSet As Boolean


    Public Property primarySet As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property secondarySet As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property airTypeSet As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

End Structure
