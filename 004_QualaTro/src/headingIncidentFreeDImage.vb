''' <summary>
''' Stores all the data required for each textbox drawn on the 2D or 2D network image
''' </summary>
Public Class TypeTextItem
#Region "Declarations"
    'position of this textItem in 2D
    Public position2D As SharpDX.Rectangle

    ''' <summary>
    ''' Links this item to this link
    ''' </summary>
    Public oldAirwayLink As Integer

    ''' <summary>
    ''' Links this item to this link
    ''' </summary>
    Private _conduitLinkGuid As Guid

    ''' <summary>
    ''' Links this item to this link -not a permanent link for general use in subroutines
    ''' </summary>
    Public ConduitLinkGuid_temp As Guid

    ''' <summary>
    ''' stores the default colour
    ''' </summary>
    Private _foreColor, _backColor As Integer

    ''' <summary>
    ''' toggle to hide its backcolor
    ''' </summary>
    Private _background, _border, _front, _firstLine, _scaleable As Boolean

    ''' <summary>
    ''' any font stored as oldfont to distinguish from the new font collection by dictionary
    ''' </summary>
    Private _font As String

    ''' <summary>
    ''' the message that is stored
    ''' </summary>
    Private _message As TypeStringFileSafe

    ''' <summary>
    ''' Returns all the values held as a dictionary of strings for saving or loading
    ''' </summary>
    Private _dynamicValuesForSaving As Dictionary(Of String, String)

    Public index As Integer


#End Region
#Region "Properties"
    ''' <summary>
    ''' Links this item to this link
    ''' </summary>
    Public Property ConduitLinkGuid As Guid
        Get
            Return _conduitLinkGuid
        End Get
        Set(value As Guid)
            _conduitLinkGuid = value
        End Set
    End Property

    ''' <summary>
    ''' True if this item is linked to a link
    ''' </summary>
    Public ReadOnly Property HasConduitLink As Boolean
        Get
            ' Guid.Empty means no link; any other value counts as linked.
            Return Not _conduitLinkGuid.Equals(Guid.Empty)
        End Get
    End Property

    ''' <summary>
    ''' stores the default colour
    ''' </summary>
    Public Property foreColor As Integer
        Get
            Return _foreColor
        End Get
        Set(value As Integer)
            _foreColor = value
        End Set
    End Property

    ''' <summary>
    ''' stores the default colour
    ''' </summary>
    Public Property backColor As Integer
        Get
            Return _backColor
        End Get
        Set(value As Integer)
            _backColor = value
        End Set
    End Property

    ''' <summary>
    ''' toggle to hide its backcolor
    ''' </summary>
    Public Property background As Boolean
        Get
            Return _background
        End Get
        Set(value As Boolean)
            _background = value
        End Set
    End Property

    ''' <summary>
    ''' toggle to hide its backcolor
    ''' </summary>
    Public Property border As Boolean
        Get
            Return _border
        End Get
        Set(value As Boolean)
            _border = value
        End Set
    End Property

    ''' <summary>
    ''' toggle to hide its backcolor
    ''' </summary>
    Public Property front As Boolean
        Get
            Return _front
        End Get
        Set(value As Boolean)
            _front = value
        End Set
    End Property

    ''' <summary>
    ''' toggle to share the first line only
    ''' </summary>
    Public Property firstLine As Boolean
        Get
            Return _firstLine
        End Get
        Set(value As Boolean)
            _firstLine = value
        End Set
    End Property

    ''' <summary>
    ''' toggle to resizing fixed even when non scaleable version overridden
    ''' </summary>
    Public Property scaleable As Boolean
        Get
            Return _scaleable
        End Get
        Set(value As Boolean)
            _scaleable = value
        End Set
    End Property

    Private _fixScreenLocation As Boolean
    Public Property fixScreenLocation() As Boolean
        Get
            Return _fixScreenLocation
        End Get
        Set(value As Boolean)
            _fixScreenLocation = value
        End Set
    End Property
    ''' <summary>
    ''' any font stored as oldfont to distinguish from the new font collection by dictionary
    ''' </summary>
    Public Property font As String
        Get
            Return _font
        End Get
        Set(value As String)
            _font = value
        End Set
    End Property

    ''' <summary>
    ''' the message that is stored
    ''' </summary>
    Public Property message As TypeStringFileSafe
        Get
            Return _message
        End Get
        Set(value As TypeStringFileSafe)
            _message = value
        End Set
    End Property

    ''' <summary>
    ''' Returns all the values held as a dictionary of strings for saving or loading
    ''' </summary>
    Public Property dynamicValuesForSaving() As Dictionary(Of String, String)
        Get
            Return _dynamicValuesForSaving
        End Get
        Set(value As Dictionary(Of String, String))
            _dynamicValuesForSaving = value
        End Set
    End Property

    ''' <summary>
    ''' A true or false variable that determines whether the object has been selected or not
    ''' </summary>
    Public Property selected As Boolean

    ''' <summary>
    ''' displayed based on their level of visibility
    ''' </summary>
    Public Property levelVisible As Boolean

    Private _screenPortion As PointF
    Public Property screenPortion As PointF
        Get
            Return _screenPortion
        End Get
        Set(value As PointF)
            _screenPortion = value
        End Set
    End Property

    Private _screenPortion_temp As PointF
    Public Property screenPortion_temp As PointF
        Get
            Return _screenPortion_temp
        End Get
        Set(value As PointF)
            _screenPortion_temp = value
        End Set
    End Property

    Private _TextSizeFactor As Single
    Public Property TextSizeFactor As Single
        Get
            Return _TextSizeFactor
        End Get
        Set(value As Single)
            _TextSizeFactor = value
        End Set
    End Property
#End Region

    Public Sub New(ByVal forecolor As Integer, ByVal backcolor As Integer, ByVal TextSizeFactor As Single)
    End Sub

#Region "Linked Airways"

    Private _oldTrackTruePath As List(Of linesegment3d)

    ''' <summary>
    ''' Tracks the path marked as the true path
    ''' </summary>
    Public Property TrackTruePath() As List(Of linesegment3d)
        Get
            Return _oldTrackTruePath
        End Get
        Set(value As List(Of linesegment3d))
            _oldTrackTruePath = value
        End Set
    End Property

    Private _oldAirwayLinksIndex As Integer
    Public Property Unique() As Integer
        Get
            Return _oldAirwayLinksIndex
        End Get
        Set(value As Integer)
            _oldAirwayLinksIndex = value
        End Set
    End Property

    Private _oldAirwayLinks As List(Of Integer)
    Public ReadOnly Property AirwayIndexes As List(Of Integer)
        Get
            Return _oldAirwayLinks
        End Get
    End Property

    Private _oldAirwayForSaving As List(Of Integer)
    Public ReadOnly Property AirwayIndexesAllStages As List(Of Integer)
        Get
            Return _oldAirwayForSaving
        End Get
    End Property

    ''' <summary>
    ''' Used as a set: every value is True and only the keys matter.
    ''' </summary>
    Private _linkedAirway As New Dictionary(Of Guid, Boolean)

    Public Sub AddGuid(ByVal guid As Guid)
        ' Duplicate guids are ignored, so adding the same airway twice does not throw.
        If Not _linkedAirway.ContainsKey(guid) Then _linkedAirway.Add(guid, True)
    End Sub
    Public Sub AddGuids(ByVal guids As List(Of Guid))
        ' guids must not be Nothing, or the loop throws.
        For Each linkGuid As Guid In guids
            If Not _linkedAirway.ContainsKey(linkGuid) Then _linkedAirway.Add(linkGuid, True)
        Next
    End Sub
    Public Sub RemoveGuid(ByVal guid As Guid)
        If _linkedAirway.ContainsKey(guid) Then _linkedAirway.Remove(guid)
    End Sub
    Public Sub ClearGuids()
        _linkedAirway.Clear()
    End Sub
    Public Function IsIncluded(ByVal guid As Guid) As Boolean
        Return _linkedAirway.ContainsKey(guid)
    End Function

    Private _dynamicMessage As String
    Public ReadOnly Property DynamicMessage As String
        Get
            Return _dynamicMessage
        End Get
    End Property

    Public Sub SetAirwayIndexes(ByVal list As List(Of Integer), ByVal listAllStages As List(Of Integer))
        ' The caller's lists are stored by reference. AirwayIndexes and AirwayIndexesAllStages
        ' return those same instances, so edits on either side are shared.
        _oldAirwayLinks = list
        _oldAirwayForSaving = listAllStages
    End Sub
    Public Sub SetDynamicMessage(ByVal dynamicMessage As String)
        _dynamicMessage = dynamicMessage
    End Sub
    ''' <summary>
    ''' returns a array of guids in an airway list
    ''' </summary>
    Public Function AirwayGuids() As Guid()
        ' ToArray returns a new array, so later adds or removes do not change an array already
        ' returned.
        Return _linkedAirway.Keys.ToArray
    End Function

    Public Function AirwayGuidList() As List(Of Guid)
        Return _linkedAirway.Keys.ToList
    End Function
#End Region

    Public Sub ClearStage()
        Stage = 0
    End Sub

    Public Function IsInStage(ByVal stageIndex As Integer) As Boolean
        ' Addition binds tighter than >> in VB, so this shifts by stageIndex+2. For example,
        ' Stage=10 and stageIndex 1 give 10>>3 = 1, so True.
        Return ((Stage >> stageIndex + 2) Mod 2) = 1
    End Function

    Public Function IsInOtherStage(ByVal stageIndex As Integer) As Boolean
        ' This is also True whenever bit 1 is set, whatever the stageIndex.
        Return ((Stage >> stageIndex + 2) Mod 2) = 1 OrElse ((Stage >> 1) Mod 2) = 1
    End Function

    Public Function IsExclusivelyInStage(ByVal stageIndex As Integer) As Boolean
        ' True when bit stageIndex is set and bit stageIndex+1 is clear. For example, Stage=9 and
        ' stageIndex 0 give 9 Mod 4 = 1, so True.
        Return ((Stage >> stageIndex) Mod 4) = 1
    End Function


    ''' <summary>
    ''' The exclusion branch clears the stage's bit, and bit 0 flips on every exclusion call.
    ''' </summary>
    Public Sub SetStage(ByVal stageNumber As Integer, ByVal include As Boolean, Optional ByVal checkForAllFirst As Boolean = False)

        ' While bit 1 is set, calls without checkForAllFirst leave Stage unchanged.
        If ((Stage >> 1) Mod 2) = 1 AndAlso checkForAllFirst = False Then Exit Sub
        If include = True Then
            'force to only include in one stage
            Stage = 0
            ' Stage is zeroed first so only one stage bit stays set and earlier flags are dropped.
            ' For example, stageNumber 1 gives 8 here.
            Stage += 2 ^ (stageNumber + 2)
            ' After the reset, bit 1 is clear for any stageNumber >= 0, so checkForAllFirst alone
            ' picks bit 0 or bit 1. For example, stageNumber 1 ends as 9 with it and 10 without
            ' it.
            If ((Stage >> 1) Mod 2) = 0 AndAlso checkForAllFirst = True Then
                Stage += 2 ^ 0
            Else
                Stage += 2 ^ 1
            End If
        Else
            'remove from this stage only
            Stage = Stage And Not 2 ^ (stageNumber + 2)
            'remove from all stages - its the last stage so cant apply all
            Stage = Stage Xor 2 ^ 0
            'add to all stages - if applicable
            If included(stageNumber, Stage) = False Then Stage += 2 ^ 1
        End If

    End Sub
    ''' <summary>
    ''' Lists, for stages 0 to 3, the Stage values after the exclusion steps that count as
    ''' included. When there is no match, SetStage adds bit 1.
    ''' </summary>
    Private Function included(ByVal stageNumber As Integer, ByVal currVal As Long) As Boolean
        Select Case stageNumber
            Case 0
                Return currVal = 2
            Case 1
                Return currVal = 3 OrElse currVal = 7 OrElse currVal = 11
            Case 2
                Return currVal = 5 OrElse currVal = 7
            Case 3
                Return currVal = 9 OrElse currVal = 11
            Case Else
                Stop
        End Select
    End Function

    ''' <summary>
    ''' Stage is a bit field. Bit n+2 marks membership of stage n. Bit 1 is the flag that
    ''' IsInOtherStage reads as membership of every stage. Bit 0 is set only by SetStage. For
    ''' example, 10 (binary 1010) has bit 1 set and stage 1 set.
    ''' </summary>
    Public Property Stage As Long
    Public ReadOnly Property StageBackwardsCompatible As Integer
        Get
            ' Maps Stage codes to the older integer numbering. For example, 7 gives 4, 5 and 6 (in
            ' stage 0 with or without checkForAllFirst) both give 3, while 0, 2 and 13 all give 1.
            Select Case Stage
                Case 0 : Return 1
                Case 2 : Return 1
                Case 3 : Return 2
                Case 5, 6 : Return 3
                Case 7 : Return 4
                Case 9, 10 : Return 5
                Case 11 : Return 6
                Case 13 : Return 1
                Case Else
                    Stop
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Linked airway guids, Stage, ConduitLinkGuid and airway indexes are not copied to the new
    ''' item.
    ''' </summary>
    Public Function Clone(Optional ByVal IncludeIdentity As Boolean = False) As TypeTextItem
        Dim newItem As New TypeTextItem(foreColor, backColor, TextSizeFactor)
        With newItem

            .border = Me.border
            .background = Me.background
            ' message must not be Nothing, or this call throws.
            .message = message.Clone

            If IncludeIdentity = True Then
                .front = Me.front
                .fixScreenLocation = Me.fixScreenLocation
                .screenPortion = Me.screenPortion
                ' The dictionary is copied, so edits through the clone do not change this item.
                If Me.dynamicValuesForSaving IsNot Nothing Then .dynamicValuesForSaving = New Dictionary(Of String, String)(Me.dynamicValuesForSaving)
                .firstLine = Me.firstLine
            Else
                .front = True
                .fixScreenLocation = False
                ' Nothing on a PointF gives (0,0).
                .screenPortion = Nothing
                .dynamicValuesForSaving = Nothing
                .firstLine = False
            End If

        End With

        Return newItem
    End Function

    Public Sub ForceRecalculationOfAirwayIndexes()
        If oldAirwayLink > -1 Then Stop
    End Sub

    Public Sub UpdateTempPosition()
        ' The temp values are promoted only when both guids are non-empty and the temp X is
        ' nonzero.
        If ConduitLinkGuid.Equals(Guid.Empty) = False AndAlso ConduitLinkGuid_temp.Equals(Guid.Empty) = False AndAlso screenPortion_temp.X <> 0 Then
            ConduitLinkGuid = ConduitLinkGuid_temp
            screenPortion = screenPortion_temp
            ' Resetting to (0,0) makes a repeat call do nothing until screenPortion_temp is set
            ' again.
            screenPortion_temp = Nothing
        End If
    End Sub

#Region "Favourite Calculation Saving"
    Public FavouriteIndex As Integer
    Public FavouriteCalculation As List(Of (Integer, CalculationType))
#End Region

End Class

<Serializable>
Public Structure typeVentlogValues


    Public TimeOfReading As Date
    Public DifferentialPressure As Single
    Public BarometricPressure As Single
    Public FanPressure As Single
    Public PQResistance As Single
    Public AirflowQuantity As Single
    Public AirflowVelocity As Single
    Public MassFlow As Single
    Public WetBulbTemp As Single
    Public DryBulbTemp As Single
    Public EffectiveTemp As Single
    Public WetBulbGlobal As Single
    Public RelativeHumidity As Single
    Public Oxygen As Single
    Public CarbonDioxide As Single
    Public Nitrogen As Single
    Public CarbonMonoxide As Single
    Public NitrousOxide As Single
    Public NitrogenDioxide As Single
    Public NitrogenOxides As Single
    Public SulphurDioxide As Single
    Public Methane As Single
    Public HydrogenSulphide As Single
    Public Ammonia As Single
    Public Radon As Single
    Public DieselParticulates As Single
    Public Silica As Single
    Public NuisanceDust As Single
    Public Smoke As Single
    Public Louvre As Single
    Public Door As Single
    Public FanOperating As Single
    Public FanDirection As Single
    Public FanSpeedRPM As Single
    Public FanSpeedPer As Single
    Public TotalRelativePressure As Single
    Public RadiationCounts As Single
    Public RadiationEfficiency As Single
    Public RDPConcentration As Single
    Public FanTotalPressure As Single
    Public FanStaticPressure As Single
    Public FanVelocityPressure As Single
    Public ShaftCollarPressure As Single
    Public ImpliedAirFlowQuantityIn As Single
    Public ImpliedAirFlowQuantityOut As Single
    Public QuantityImbalanceIn As Single
    Public QuantityImbalanceOut As Single

    Public ReadOnly Property Area As Single
        Get
            ' With AirflowVelocity 0, Single division gives Infinity or NaN rather than throwing.
            ' For example, Q=30 and V=2 give an area of 15.
            Return AirflowQuantity / AirflowVelocity
        End Get
    End Property

    Public ReadOnly Property GetCombinedMeasuredAndImpliedAirflowQuantity As Single
        Get
            ' Adds the mean of the implied in and out flows to the measured flow. For example, 10
            ' + (4 + 6) / 2 = 15.
            Return AirflowQuantity + (ImpliedAirFlowQuantityIn + ImpliedAirFlowQuantityOut) / 2
        End Get
    End Property

    Public Sub Reset()
    End Sub

End Structure
