Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Public Module Resources
        
        Public ReadOnly Property EnterCopyLocationOrOffsetCoords() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enterendtime() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterGradient() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterGradientInDegreesEg125() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterImageName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterImageName1() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnteringApplyMode() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterIterationNumber() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterMoveLocationOrOffsetCoords() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterNameForPreset() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterNameForYourSpreadsheet() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterNameOfAirway() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterNewAirwayCoordinates() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterNewName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterNewNameForSelectedReferenceLayerS() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterOffsetToReferencePoint() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterPDFScale() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterScale() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterScalingFactor001100() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterSearchDistanceEllipse() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterSearchTextForNotesLeaveBlankToFindAllNotes() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterSmoothingFactor() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterStageName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterStartTime() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTextForTitleInformation() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTextReference() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheAirwayArrayNumber() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheAirwayIdentificationNumber() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheAirwayName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheMaximumValuesOfTheGraphRegion() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheMinimumNumberOfCommonCustomAirwaysRequired() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheNewVentlogStationName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheNodeName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheStartAndFinishRockExposureAgeSeparatedByOneOrMoreSpaces() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterTheStartAndFinishVRTSeparatedByOneOrMoreSpaces() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterVRT() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnterWidthOfPictureSurface() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Entry() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryAirway() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryCoordinates() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryNameToolTip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryNotCompleteOnlyTheCommentsFieldMayBeLeftBlank() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryXTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryYTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EntryZTooltip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_arched() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Chinese() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Down() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_EastNorth() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_English() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_EquivalentLength() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_high() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_IAEASSG91() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_ICRP2017() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Imperial() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Imperial1() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_irregular() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Left() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_low() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_MixedMethod() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_none() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_normal() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_orthogonal() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_perspective() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_reversed() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Right() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_round() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Russian() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_shanty() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_ShockFactor() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_SI_Metric() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_SI_Metric1() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Spanish() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_square() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_StaticMethod() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_TotalMethod() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_tunnel() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_Up() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Enum_XYZ() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Environment() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EnvironmentalParameters() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquilibriumFactor() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Equipment() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquipmentType() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalenceRatioShift() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalenceRatioShiftDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalentDieselHeat() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalentEVHeat() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalentLengthOrFactor() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalentOrifice() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalentRoughness() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EquivalentShockLength() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorAirwayAttemptedToReverse() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorApplyingGradient() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorClipboardDoesNotContainValidPointData() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorConflictingFixesAndOrFans() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorConvergenceProblem() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorDragDrop() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorDuplicateAirway() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorDuringContaminantSimulationCheckData() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorFixBeingOverRestricted() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorFixStoppedCheckConnectionsAreJoinedOpen() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorHeatEstimationErrorEncountered() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorInheritingFile() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorInsufficientFlowForHeatSourceCalculations() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorL() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorLoadFile() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorMessageTextReplacementToken() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorOnSave() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorOperatingFanBlocked() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorOverpressureAcrossResistance() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorReport() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Errors() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorSavingFile() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorSavingFormDataRevertingToOriginalData() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorSimplifyingReferenceLayers() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorsL() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorsNotFound() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorTemperatureOutsideAllowableRange() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorTempEstimationNearRockSurface() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorTotalCurveNotAvailableCheckFan() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorUnresolvedPressureOrFlow() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ErrorZeroLengthAirway() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EscapeLimits() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EscapeRouteDefaults() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EscapeRoutes() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EscapeRoutesHeader() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Ethernet() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EthernetIp() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EVALUATION() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Evase_2024_512() As System.Drawing.Bitmap
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EventLogged() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EventName() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property EventWheel_2024_512() As System.Drawing.Bitmap
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExampleFileLoops() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExampleFileLoopsDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExampleFileTime() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExampleFileTimeDescription() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Exceeded() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExceededMaximumNumberOfTunnelPresetsAllowed() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcelFileDoesNotHaveAUniqueAirwayIndentifyNumberColumn() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcelFileIsInvalidOrDoesNotHaveAColumnForTheScriptEvent() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcessiveRecirculatedAirwaysFound() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcessiveVelocityPressure() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Exclude() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Excluded() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property Excluded_2024_512() As System.Drawing.Bitmap
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcludeToolTip() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcludingDuct() As String
            Get
                Return Nothing
            End Get
        End Property
        
        Public ReadOnly Property ExcludingSurfaceExhaustFans() As String
            Get
                Return Nothing
            End Get
        End Property
        
    End Module
End Namespace
