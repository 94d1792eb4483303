''' <summary>
''' Two serializable structures describe the same sensor record schema: SensorSchemaType keeps each
''' field as a string, and SensorSchemaMapped keeps a Boolean under the same field name. EquipType
''' exists only in the string form, so it has no matching flag. Both are value types, so assigning
''' one copies every field.
''' </summary>
<Serializable()>
Public Structure SensorSchemaMapped
#Region "Variables"
    Public SensorNumber As Boolean
    Public SensorID As Boolean
    Public SensorSub As Boolean
    Public SensorType As Boolean
    Public RawData As Boolean
    Public TrueData As Boolean
    Public Units As Boolean
    Public X As Boolean
    Public Y As Boolean
    Public Z As Boolean
    Public VSLocation As Boolean
    Public TimeStamp As Boolean
    Public Simulate As Boolean
    Public MetricImperial As Boolean
    Public UnitText As Boolean
    Public Comments As Boolean
    Public Description As Boolean

#End Region

#Region "Functions"
    ''' <summary>
    ''' Returns True whatever the flags hold, so it rejects no combination, including one where
    ''' every flag is False.
    ''' </summary>
    Function IsValid() As Boolean
        Return True
    End Function

#End Region

End Structure



<Serializable()>
Public Structure SensorSchemaType
#Region "Variables"
    Public SensorNumber As String
    Public SensorID As String
    Public SensorSub As String
    Public SensorType As String
    Public RawData As String
    Public TrueData As String
    Public Units As String
    Public Simulate As String
    Public X As String
    Public Y As String
    Public Z As String
    Public VSLocation As String
    Public TimeStamp As String
    Public EquipType As String
    Public Description As String
    Public Comments As String
    Public MetricImperial As String
    Public UnitText As String

#End Region

#Region "Functions"
    Function Collection() As String()

    End Function

    Sub Validate()

    End Sub

    Public Sub New(ByVal UseDefaults As Boolean)

    End Sub

#End Region

End Structure
