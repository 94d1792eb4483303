Imports System.Xml.Serialization

''' <summary>
''' One value read from or written to a device, with its units, range, alarm limits and recorded
''' readings. Parent points back to the owning device.
''' </summary>
Public Class VentsimTransfer
    Public Enum TransfersList
        custom = 0
        speed = 1
        status = 2
        sensor1 = 3
        sensor2 = 4
        sensor3 = 5
        sensor4 = 6
        sensor5 = 7
        sensor6 = 8
        ''' <summary>
        ''' Each member has an explicit number, and 9 is skipped. Keep these numbers fixed when
        ''' adding members, because a stored integer maps back to a member only by its value.
        ''' </summary>
        heartbeat = 10
        forcecontrol = 11
    End Enum
    Public Parent As VentsimDevices
    Public address As String
    Public dataType As Integer
    Public direction As Integer
    Public name As String
    Public unitType As uT
    Public originUnit As Integer
    Public standardType As Integer
    Public Guid As String
    Public IncomingGuid As String
    Public simulationSensor As Integer
    Public lastSentValue As Single

    Public Function IsAlarmLowActive() As Boolean
        Return True
    End Function
    Public Function IsAlarmHighActive() As Boolean
        Return True
    End Function
    Public Function IsAlarmActive() As Boolean
        Return True
    End Function
    Public Function active() As Boolean
        Return True
    End Function
    Public Function currentString() As String
        Return ""
    End Function
    Public Function CurrentValue() As Double
        Return 0
    End Function
    ''' <summary>
    ''' If start is omitted, it arrives as DateTime.MinValue, which is the value Nothing takes for a
    ''' DateTime.
    ''' </summary>
    Public Function LastTime(Optional start As DateTime = Nothing) As DateTime
        Return DateTime.Now
    End Function

    Public Sub addPoint(newPoint As Drawing.PointF)

    End Sub
    Private Function PointDistance(ByVal a As System.Drawing.PointF, ByVal b As System.Drawing.PointF) As Single
        Return 0
    End Function
    Public Sub addPointLinearSparse(newPoint As Drawing.PointF)

    End Sub
    ''' <summary> Constructor </summary>
    ''' <param name="device">         Device conector </param>
    ''' <param name="_address">       Register to read/write </param>
    ''' <param name="_dataType">      Type of the register data </param>
    ''' <param name="_direction">     Reading or writting </param>
    ''' <param name="_name">          Transfer name </param>
    ''' <param name="_unitType">      Units of the data  </param>
    ''' <param name="_originUnit">    Native unit </param>
    ''' <param name="_standard">      Standard format configuration </param>
    ''' <remarks> This is for Modbus registers sensors.</remarks>
    Public Sub New(ByRef device As VentsimDevices, _address As String, _dataType As Integer, _direction As Integer, Optional _name As String = "", Optional _unitType As uT = uT.none, Optional _originUnit As Integer = 0, Optional _standard As Integer = 0)

    End Sub
    ''' <summary>
    ''' This overload takes an MCS address number and section name instead of a register address
    ''' string.
    ''' </summary>
    Public Sub New(ByRef device As VentsimDevices, _mcsaddress As Integer, _mcssection As String, _direction As Integer, Optional _name As String = "", Optional _unitType As uT = uT.none, Optional _originUnit As Integer = 0, Optional _standard As Integer = 0)

    End Sub

    Public McsSection As String
    Public McsAddress As Integer
    Public alarmLow As Single
    Public alarmHigh As Single
    Public alarmActivated As Boolean
    Public MinRange As Single
    Public MaxRange As Single
    ''' <summary>
    ''' The list is not created here, so it stays Nothing until it is assigned.
    ''' </summary>
    Public recordedData As List(Of Drawing.PointF)
    Public timeStartConnection As DateTime
    Public lastConnectionSuccesful As Boolean

End Class
