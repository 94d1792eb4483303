Namespace Global.VentsimObjects

    ''' <summary>
    ''' The attributes an airway tracks stage by stage (SyncAirwayPropertyPage.SetPropertyByStage).
    ''' </summary>
    Public Enum typeTrackAttribute
        Property_Friction
        Shock_Loss
    End Enum

    Partial Public Class Airway

        ''' <summary>The values the property pages show and edit, by property id.</summary>
        Private ReadOnly _properties As New Dictionary(Of Integer, Object)

        ''' <summary>The tracked attribute values set for a stage.</summary>
        Private ReadOnly _stageValues As New Dictionary(Of Tuple(Of typeTrackAttribute, Integer), Single)

        ''' <summary>The resistance the training favourites are matched against.</summary>
        Public Property trResistance As Single

        ''' <summary>The gradient as the gradient row shows it.</summary>
        Public Property DisplayGradient As Single

        ''' <summary>History lines of the changes made through the property pages.</summary>
        Public Property AdditionalPropertyInfo As String()

        Public ReadOnly Property PropertyIds As IEnumerable(Of Integer)
            Get
                Return _properties.Keys
            End Get
        End Property

        Public Function HasProperty(propertyId As Integer) As Boolean
            Return _properties.ContainsKey(propertyId)
        End Function

        ''' <summary>The property's value, or defaultValue when the airway has none.</summary>
        Public Function GetProperty(Of T)(propertyId As Integer, defaultValue As T) As T
            Dim value As Object = Nothing
            If Not _properties.TryGetValue(propertyId, value) Then Return defaultValue
            Return CType(value, T)
        End Function

        Public Sub SetProperty(propertyId As Integer, value As Object)
            _properties(propertyId) = value
        End Sub

        ''' <summary>Sets the tracked attribute's value for the stage.</summary>
        Public Function SetPropertyByStage(stage As Integer, value As Single, typeTrackAttribute As typeTrackAttribute) As Boolean
            _stageValues(Tuple.Create(typeTrackAttribute, stage)) = value
            Return True
        End Function

    End Class

End Namespace
