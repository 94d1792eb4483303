' Describes one field device (a fan, regulator or sensor) by its communication settings,
' identifiers, attached airway and list of data transfers. McsType stores the hardware kind as an
' integer, and DeviceType reads it back as the HardwareType enum. The status and query functions
' return fixed values, so every instance gives the same answer. Clone produces a shallow copy of
' the whole record.
#Region "Imports"

Imports System.IO.Ports
Imports System.Xml.Serialization

#End Region

Public Class VentsimDevices
    Implements ICloneable
#Region "Declarations"
    Public Enum HardwareType
        Fan = 0
        Regulator = 1
        Sensor = 2
    End Enum

    Private communicationTypeValue As Integer
    Public Property CommunicationType As Integer
        Get
            Return communicationTypeValue
        End Get
        Set(ByVal Value As Integer)
            communicationTypeValue = Value
        End Set
    End Property
    Private ipAddressValue As String
    Public Property IpAddress As String
        Get
            Return ipAddressValue
        End Get
        Set(ByVal Value As String)
            ipAddressValue = Value
        End Set
    End Property
    Private opcServerAddressValue As String
    Public Property OpcServerAddress As String
        Get
            Return opcServerAddressValue
        End Get
        Set(ByVal Value As String)
            opcServerAddressValue = Value
        End Set
    End Property

    Public Property McsType As Integer
    ''' <summary>
    ''' Casts McsType directly: McsType 1 gives Regulator, while 3 or a negative number gives an
    ''' enum value with no named member rather than an error.
    ''' </summary>
    Public ReadOnly Property DeviceType As HardwareType
        Get
            Return CType(Me.McsType, HardwareType)
        End Get
    End Property
    ''' <summary>
    ''' The constructor never creates this list, so it is Nothing until a caller assigns one.
    ''' </summary>
    Public Property Transfers As List(Of VentsimTransfer)
    Private myGuidValue As Guid
    Public Property MyGuid As Guid
        Get
            Return myGuidValue
        End Get
        Set(ByVal Value As Guid)
            myGuidValue = Value
        End Set
    End Property
    Public Property forceCtrl As String
    Public Property controlSend As DateTime
    Public Property iconType As iconTypes

    Public Property name As String
    Dim airwayGuidValue As Guid
    Public Property airwayGuid As Guid
        Get
            Return airwayGuidValue
        End Get
        Set(ByVal Value As Guid)
            airwayGuidValue = Value
        End Set
    End Property
    Public Property _airwayIndex As Integer


    'Return True if the device is attached to a link
    ''' <summary>  Returns true if the device is assigned to a link </summary>
    ''' <remarks> Make sure linkreferences is populated before evaluation </remarks>
    Public Function DeviceAssignedToAirway() As Boolean
        Return True
    End Function

    Public Function StatusMessage() As String
        Return ""
    End Function

#End Region

#Region "Public"

    'Tells if the Vls-Icp device is OK
    Public Function CurrentStatus() As Boolean
        Return True
    End Function
    Public Property lastStatus As String

    Public Property DeviceGuid As String


    Public Property enabled As Boolean = True
    Public Property graphTransfer As Integer
    Public Function IsDemo() As Boolean
        Return True
    End Function
    Public Function active() As Boolean
        Return True
    End Function
    Public Function ToStringSave(i As Integer) As String
        Return ""
    End Function
    Public Sub ResetId()

    End Sub
    ''' <summary>
    ''' Only name is set here. Both Guids stay empty, strings and Transfers stay Nothing, and
    ''' integers stay 0, apart from enabled, which starts True.
    ''' </summary>
    Public Sub New(ByVal _name As String)
        Me.name = _name
    End Sub
    ''' <summary>
    ''' MemberwiseClone copies fields shallowly. The clone shares the same Transfers list and
    ''' VentsimTransfer objects, so a change through either instance shows in both. It also keeps
    ''' the same MyGuid.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return Me.MemberwiseClone()
    End Function
#End Region

End Class
