' Holds one exported mine model as a plain data container: a format version, a generation time,
' background and truncation settings, two orientation values, and several lists of model items.
' Each property only reads or writes its backing field, with no validation, copying or
' cross-checks between members. Callers fill the object by setting properties and read it back the
' same way. The constructor does nothing, so each field keeps its declared or default value until
' a setter runs.
Imports ceometric
Imports NLog
Imports System.Collections.Generic

Public Class NoteMineModel
    ''' <summary>
    ''' Starts at 6 for every new instance, and callers may overwrite it through Version. Nothing
    ''' here checks that it matches the shape of the other data.
    ''' </summary>
    Private versionNumber As Integer = 6
    ''' <summary>
    ''' Holds the Date default (midnight, 1 January of year 1) until GeneratedUtc is set. The setter
    ''' neither converts the value nor checks its Kind, so only callers keep it in UTC.
    ''' </summary>
    Private generated As Date
    Private backgroundOptions As ExportBackgroundOptions
    Private truncatePoint As ExportPoint3D
    ''' <summary>
    ''' Both orientation values default to 0 and accept any Integer, since no range is enforced
    ''' here.
    ''' </summary>
    Private eastingOrientationValue As Integer
    Private northingOrientationValue As Integer

    ''' <summary>
    ''' Every list field starts as Nothing because neither the declarations nor the constructor
    ''' create a list. Readers must handle a missing list as well as an empty one.
    ''' </summary>
    Private airTypeInfos As List(Of AirTypeInfo)
    Private primaryLayerInfos As List(Of LayerInfo)
    Private secondaryLayerInfos As List(Of LayerInfo)
    Private levelInfos As List(Of LevelInfo)
    Private profileInfos As List(Of ExportProfile)
    Private airwayInfos As List(Of AirwayInfo)
    Private iconObjects As List(Of ExportIconObject)


    Public Sub New()

    End Sub

    Public Property Version() As Integer
        Get
            Return versionNumber
        End Get
        Set(ByVal Value As Integer)
            versionNumber = Value
        End Set
    End Property

    Public Property GeneratedUtc() As Date
        Get
            Return generated
        End Get
        Set(ByVal Value As Date)
            generated = Value
        End Set
    End Property

    Public Property Background() As ExportBackgroundOptions
        Get
            Return backgroundOptions
        End Get
        Set(ByVal Value As ExportBackgroundOptions)
            backgroundOptions = Value
        End Set
    End Property

    Public Property Truncate() As ExportPoint3D
        Get
            Return truncatePoint
        End Get
        Set(ByVal Value As ExportPoint3D)
            truncatePoint = Value
        End Set
    End Property


    Public Property EastingOrientation() As Integer
        Get
            Return eastingOrientationValue
        End Get
        Set(ByVal Value As Integer)
            eastingOrientationValue = Value
        End Set
    End Property


    Public Property NorthingOrientation() As Integer
        Get
            Return northingOrientationValue
        End Get
        Set(ByVal Value As Integer)
            northingOrientationValue = Value
        End Set
    End Property

    ''' <summary>
    ''' Get returns the stored list itself, so adding to the result changes this model's contents.
    ''' Set replaces the reference without copying, so the caller and the model then share one list.
    ''' </summary>
    Public Property AirTypes() As List(Of AirTypeInfo)
        Get
            Return airTypeInfos
        End Get
        Set(ByVal Value As List(Of AirTypeInfo))
            airTypeInfos = Value
        End Set
    End Property


    Public Property PrimaryLayers() As List(Of LayerInfo)
        Get
            Return primaryLayerInfos
        End Get
        Set(ByVal Value As List(Of LayerInfo))
            primaryLayerInfos = Value
        End Set
    End Property

    Public Property SecondaryLayers() As List(Of LayerInfo)
        Get
            Return secondaryLayerInfos
        End Get
        Set(ByVal Value As List(Of LayerInfo))
            secondaryLayerInfos = Value
        End Set
    End Property


    Public Property Levels() As List(Of LevelInfo)
        Get
            Return levelInfos
        End Get
        Set(ByVal Value As List(Of LevelInfo))
            levelInfos = Value
        End Set
    End Property


    Public Property Profiles() As List(Of ExportProfile)
        Get
            Return profileInfos
        End Get
        Set(ByVal Value As List(Of ExportProfile))
            profileInfos = Value
        End Set
    End Property


    Public Property Airways() As List(Of AirwayInfo)
        Get
            Return airwayInfos
        End Get
        Set(ByVal Value As List(Of AirwayInfo))
            airwayInfos = Value
        End Set
    End Property

    Public Property Icons() As List(Of ExportIconObject)
        Get
            Return iconObjects
        End Get
        Set(ByVal Value As List(Of ExportIconObject))
            iconObjects = Value
        End Set
    End Property
End Class
