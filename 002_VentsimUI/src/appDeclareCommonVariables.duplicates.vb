''' <summary>
''' Stores the data associated with a sensor when the sensors are being copied
''' </summary>
''' <remarks></remarks>
Public Structure typeSensorCommands
    Public gDeltaXDirection As Single
    Public gDeltaZDirection As Single
    Public gUnits As Integer
    Public vSensorBegin As Single
    Public vSensorEnd As Single
    Public vSensorSkip As Single
    Public vSensorProcess As Boolean 'CopySensorClass
    Public vSensorProcessGrid As Boolean 'CopyGridSensorClass 
    Public vLinkText As String 'CopySensorClass
    Public vLinkTextGrid As String 'copy grid sensor
    Public vSCheck As Integer 'CopySensorClass
    Public vSCheckGrid As Integer 'CopyGridSensorClass
    Public vLinkNamePrefix As String 'CopySensorClass
    Public vLinkNamePrefixGrid As String 'CopyGridSensorClass
    Public vLinkNameStartIndex As Integer 'CopySensorClass
    Public vLinkNameStartIndexGrid As Integer 'CopyGridSensorClass
    Public vLinkReplace As Boolean 'CopySensorClass
End Structure
