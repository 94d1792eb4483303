' Holds the settings for importing reference graphics as module-level shared state, so every
' caller reads and writes one copy. The public fields Unit, Convert2D, SwapAxis, Offset, Scale and
' Rotation keep whatever is assigned to them, and their defaults leave geometry unchanged: no 2D
' flattening, no axis swap, zero offset, scale 1 and rotation 0. They match the parameter list of
' ReferencePoint.Transform one for one. The properties behave differently: each getter returns a
' fixed constant and each setter discards its value, so reading a property back never reflects an
' earlier assignment.
Imports VentsimUI
Imports QualaTro

Namespace Global.ReferenceImportOptions
Module ModuleImportOptions
    Private m_ImportLines As Boolean
    Private m_ImportTriangles As Boolean
    Private m_ImportTexts As Boolean
    ''' <summary>
    ''' Has no initializer, so it starts as the zero value of unitnameEnum until something assigns
    ''' it.
    ''' </summary>
    Public Unit As unitnameEnum
    Public Convert2D As Boolean = False
    Public SwapAxis As Boolean = False
    ''' <summary>
    ''' A zero vector, so by default no translation is applied; for example, point (5, 2, 1) stays
    ''' at (5, 2, 1).
    ''' </summary>
    Public Offset As vectordbl3 = New vectordbl3(0.0R, 0.0R, 0.0R)
    ''' <summary>
    ''' A factor of 1 leaves sizes unchanged, so any other value is the one that actually rescales.
    ''' </summary>
    Public Scale As Single = 1.0F
    ''' <summary>
    ''' Starts at zero, so nothing is rotated unless a caller sets a value.
    ''' </summary>
    Public Rotation As Single = 0.0F
    Private m_ImportPoints As Boolean
    Private m_ImportAsAirways As Boolean
    Private m_SeparateLayers As Boolean
    Private m_UseLayerColours As Boolean
    Private m_PrimaryLayerIndex As Integer
    Private m_SecondaryLayerIndex As Integer
    Private m_JoinLines As Boolean
    Private m_SimplifyLines As Boolean
    Private m_SimplifyTolerance As Single
    Private m_MinimumPoints As Integer
    Private m_LayerLimit As Integer

    ''' <summary>
    ''' Reads True whatever was last assigned, because the setter drops its argument; for example,
    ''' setting False and reading back still gives True.
    ''' </summary>
    Public Property ImportLines As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property ImportTriangles As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property ImportTexts As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property ImportPoints As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property ImportAsAirways As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property SeparateLayers As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property UseLayerColours As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Always reads 0, so code that selects a primary layer from this value always gets the first
    ''' index.
    ''' </summary>
    Public Property PrimaryLayerIndex As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' Always reads 0, just like PrimaryLayerIndex, so reading both gives 0 and 0.
    ''' </summary>
    Public Property SecondaryLayerIndex As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    Public Property JoinLines As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property SimplifyLines As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing, which gives the default value of ImportReferenceBy.
    ''' </summary>
    Public Property ImportBy As ImportReferenceBy
        Get
            Return Nothing
        End Get
        Set(value As ImportReferenceBy)
        End Set
    End Property

    Public Property IgnoreElevation As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property KeepExisting As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Reads 0 whatever was assigned, so any tolerance stored here is lost on read-back.
    ''' </summary>
    Public Property SimplifyTolerance As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Reads 0, so a minimum-point count taken from here never excludes anything by size.
    ''' </summary>
    Public Property MinimumPoints As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' Reads 0 regardless of the value set.
    ''' </summary>
    Public Property LayerLimit As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)
        End Set
    End Property
End Module
End Namespace
