Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TracksWithUnconnectedSegmentsCanNotModelVehicleEffects() As String
            Get
                Return ResourceManager.GetString("TracksWithUnconnectedSegmentsCanNotModelVehicleEffects", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Traffic() As String
            Get
                Return ResourceManager.GetString("Traffic", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TRAININGCOURSE() As String
            Get
                Return ResourceManager.GetString("TRAININGCOURSE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TransparencyDimming() As String
            Get
                Return ResourceManager.GetString("TransparencyDimming", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TransparencyDimmingDescription() As String
            Get
                Return ResourceManager.GetString("TransparencyDimmingDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TransparencyFlag() As String
            Get
                Return ResourceManager.GetString("TransparencyFlag", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TransparencyFlagDescription() As String
            Get
                Return ResourceManager.GetString("TransparencyFlagDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TransparencyOpaque() As String
            Get
                Return ResourceManager.GetString("TransparencyOpaque", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TransparencyOpaqueDescription() As String
            Get
                Return ResourceManager.GetString("TransparencyOpaqueDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TrueData() As String
            Get
                Return ResourceManager.GetString("TrueData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryClosingSomeWindowsOrReducingTheNumberOfAirways() As String
            Get
                Return ResourceManager.GetString("TryClosingSomeWindowsOrReducingTheNumberOfAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryIncreasingTheMaximumAirwayNumbersInTheSettings() As String
            Get
                Return ResourceManager.GetString("TryIncreasingTheMaximumAirwayNumbersInTheSettings", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryInstalling32BitMicrosoftAccess() As String
            Get
                Return ResourceManager.GetString("TryInstalling32BitMicrosoftAccess", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryInstallingVentsim32bit() As String
            Get
                Return ResourceManager.GetString("TryInstallingVentsim32bit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryRemovingSomeLayersOrExistingReferencesOrIncrease() As String
            Get
                Return ResourceManager.GetString("TryRemovingSomeLayersOrExistingReferencesOrIncrease", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryRESETNETWORKUnderTheTOOLSTroubleshootingMenuIfTheProblemCannotBeFound() As String
            Get
                Return ResourceManager.GetString("TryRESETNETWORKUnderTheTOOLSTroubleshootingMenuIfTheProblemCannotBeFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TryToVerifyAgainstTheOriginalManufacturesFanCurveEnsure() As String
            Get
                Return ResourceManager.GetString("TryToVerifyAgainstTheOriginalManufacturesFanCurveEnsure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TunnelPresetsAffected() As String
            Get
                Return ResourceManager.GetString("TunnelPresetsAffected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TunnelType() As String
            Get
                Return ResourceManager.GetString("TunnelType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TunnelTypeTooltip() As String
            Get
                Return ResourceManager.GetString("TunnelTypeTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TunnelTypeWillBeCustomType() As String
            Get
                Return ResourceManager.GetString("TunnelTypeWillBeCustomType", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TunnelVehicleEmmission() As String
            Get
                Return ResourceManager.GetString("TunnelVehicleEmmission", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWA() As String
            Get
                Return ResourceManager.GetString("TWA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWADescription() As String
            Get
                Return ResourceManager.GetString("TWADescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLCooling() As String
            Get
                Return ResourceManager.GetString("TWLCooling", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLCoreTemperatureMaximum() As String
            Get
                Return ResourceManager.GetString("TWLCoreTemperatureMaximum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLCoreTemperatureMaximumDescription() As String
            Get
                Return ResourceManager.GetString("TWLCoreTemperatureMaximumDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLCoreTemperatureMinimum() As String
            Get
                Return ResourceManager.GetString("TWLCoreTemperatureMinimum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLCoreTemperatureMinimumDescription() As String
            Get
                Return ResourceManager.GetString("TWLCoreTemperatureMinimumDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLUseAlternateMethod() As String
            Get
                Return ResourceManager.GetString("TWLUseAlternateMethod", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TWLUseAlternateMethodDescription() As String
            Get
                Return ResourceManager.GetString("TWLUseAlternateMethodDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TwoAgesMustBeSeparatedByOneOrMoreSpaces() As String
            Get
                Return ResourceManager.GetString("TwoAgesMustBeSeparatedByOneOrMoreSpaces", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TwoVRTsMustBeSeparatedByOneOrMoreSpaces() As String
            Get
                Return ResourceManager.GetString("TwoVRTsMustBeSeparatedByOneOrMoreSpaces", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Type() As String
            Get
                Return ResourceManager.GetString("Type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TyphoonTwinDuct() As String
            Get
                Return ResourceManager.GetString("TyphoonTwinDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property TypicallyClosedOffOrSealedAreasShouldNotBeSimulated() As String
            Get
                Return ResourceManager.GetString("TypicallyClosedOffOrSealedAreasShouldNotBeSimulated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property U() As String
            Get
                Return ResourceManager.GetString("U", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnabletoreachmanufacturerWebsiteatthistime() As String
            Get
                Return ResourceManager.GetString("UnabletoreachmanufacturerWebsiteatthistime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnabletoreachmanufacturerWebsiteatthistime1() As String
            Get
                Return ResourceManager.GetString("UnabletoreachmanufacturerWebsiteatthistime1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnableToReadLicenseFile() As String
            Get
                Return ResourceManager.GetString("UnableToReadLicenseFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Unavailable() As String
            Get
                Return ResourceManager.GetString("Unavailable", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UncheckToHideAllDataAndMessageBoxesRelatedToThisFavourite() As String
            Get
                Return ResourceManager.GetString("UncheckToHideAllDataAndMessageBoxesRelatedToThisFavourite", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property UnderConstruction_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UnderConstruction_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndergroundMineVentilationSimulationSoftware() As String
            Get
                Return ResourceManager.GetString("UndergroundMineVentilationSimulationSoftware", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescAddAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescAddAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescAddDoor() As String
            Get
                Return ResourceManager.GetString("UndoDescAddDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescAddGrid() As String
            Get
                Return ResourceManager.GetString("UndoDescAddGrid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescAddRoom() As String
            Get
                Return ResourceManager.GetString("UndoDescAddRoom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescAddSmoke() As String
            Get
                Return ResourceManager.GetString("UndoDescAddSmoke", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescAddText() As String
            Get
                Return ResourceManager.GetString("UndoDescAddText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescApplyAttribute() As String
            Get
                Return ResourceManager.GetString("UndoDescApplyAttribute", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescBlockAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescBlockAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescBuildDuct() As String
            Get
                Return ResourceManager.GetString("UndoDescBuildDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescBuildWaterway() As String
            Get
                Return ResourceManager.GetString("UndoDescBuildWaterway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescConvertToAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescConvertToAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescConvertToOverpass() As String
            Get
                Return ResourceManager.GetString("UndoDescConvertToOverpass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescCopyText() As String
            Get
                Return ResourceManager.GetString("UndoDescCopyText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDeleteAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescDeleteAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDeleteDoor() As String
            Get
                Return ResourceManager.GetString("UndoDescDeleteDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDeleteIcon() As String
            Get
                Return ResourceManager.GetString("UndoDescDeleteIcon", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDeleteRoom() As String
            Get
                Return ResourceManager.GetString("UndoDescDeleteRoom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDeleteText() As String
            Get
                Return ResourceManager.GetString("UndoDescDeleteText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDivideAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescDivideAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDuplicateAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescDuplicateAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDuplicateDoor() As String
            Get
                Return ResourceManager.GetString("UndoDescDuplicateDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDuplicateIcon() As String
            Get
                Return ResourceManager.GetString("UndoDescDuplicateIcon", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescDuplicateRoom() As String
            Get
                Return ResourceManager.GetString("UndoDescDuplicateRoom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescEditAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescEditAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescEditDoor() As String
            Get
                Return ResourceManager.GetString("UndoDescEditDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescEditRoom() As String
            Get
                Return ResourceManager.GetString("UndoDescEditRoom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescEditText() As String
            Get
                Return ResourceManager.GetString("UndoDescEditText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescFilterAction() As String
            Get
                Return ResourceManager.GetString("UndoDescFilterAction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescGoalSeekAdjustment() As String
            Get
                Return ResourceManager.GetString("UndoDescGoalSeekAdjustment", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescInsertNode() As String
            Get
                Return ResourceManager.GetString("UndoDescInsertNode", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescMergeAirways() As String
            Get
                Return ResourceManager.GetString("UndoDescMergeAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescMoveAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescMoveAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescMoveDoor() As String
            Get
                Return ResourceManager.GetString("UndoDescMoveDoor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescMoveIcon() As String
            Get
                Return ResourceManager.GetString("UndoDescMoveIcon", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescMoveRoom() As String
            Get
                Return ResourceManager.GetString("UndoDescMoveRoom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescMoveText() As String
            Get
                Return ResourceManager.GetString("UndoDescMoveText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescPlaceRefuge() As String
            Get
                Return ResourceManager.GetString("UndoDescPlaceRefuge", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescReverseAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescReverseAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoDescScaleAirway() As String
            Get
                Return ResourceManager.GetString("UndoDescScaleAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UndoFunctionIsDisabledDuringDynamicSimulation() As String
            Get
                Return ResourceManager.GetString("UndoFunctionIsDisabledDuringDynamicSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnfixedAirways() As String
            Get
                Return ResourceManager.GetString("UnfixedAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnfixLengths() As String
            Get
                Return ResourceManager.GetString("UnfixLengths", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Uninstalled() As String
            Get
                Return ResourceManager.GetString("Uninstalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Unique() As String
            Get
                Return ResourceManager.GetString("Unique", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UniqueNumber() As String
            Get
                Return ResourceManager.GetString("UniqueNumber", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UniqueNumberToolTip() As String
            Get
                Return ResourceManager.GetString("UniqueNumberToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UniqueStations() As String
            Get
                Return ResourceManager.GetString("UniqueStations", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Unit() As String
            Get
                Return ResourceManager.GetString("Unit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Unit_mSv() As String
            Get
                Return ResourceManager.GetString("Unit_mSv", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property Unit_WLM() As String
            Get
                Return ResourceManager.GetString("Unit_WLM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitAreaImp() As String
            Get
                Return ResourceManager.GetString("UnitAreaImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitAreaImp1() As String
            Get
                Return ResourceManager.GetString("UnitAreaImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitContaminant() As String
            Get
                Return ResourceManager.GetString("UnitContaminant", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitContaminantInjection() As String
            Get
                Return ResourceManager.GetString("UnitContaminantInjection", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitCostLength() As String
            Get
                Return ResourceManager.GetString("UnitCostLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitCostLength1() As String
            Get
                Return ResourceManager.GetString("UnitCostLength1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitCostYr() As String
            Get
                Return ResourceManager.GetString("UnitCostYr", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitCostYr1() As String
            Get
                Return ResourceManager.GetString("UnitCostYr1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDensity() As String
            Get
                Return ResourceManager.GetString("UnitDensity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDensity1() As String
            Get
                Return ResourceManager.GetString("UnitDensity1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDensityImp() As String
            Get
                Return ResourceManager.GetString("UnitDensityImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDensityImp1() As String
            Get
                Return ResourceManager.GetString("UnitDensityImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDieselLinearHeat() As String
            Get
                Return ResourceManager.GetString("UnitDieselLinearHeat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDieselLinearHeatImp() As String
            Get
                Return ResourceManager.GetString("UnitDieselLinearHeatImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDPM() As String
            Get
                Return ResourceManager.GetString("UnitDPM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDPMConc() As String
            Get
                Return ResourceManager.GetString("UnitDPMConc", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitDPMImp() As String
            Get
                Return ResourceManager.GetString("UnitDPMImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitEnergy() As String
            Get
                Return ResourceManager.GetString("UnitEnergy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitEnergyFlow() As String
            Get
                Return ResourceManager.GetString("UnitEnergyFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitEnergyFlow1() As String
            Get
                Return ResourceManager.GetString("UnitEnergyFlow1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitEnergyFlowImp() As String
            Get
                Return ResourceManager.GetString("UnitEnergyFlowImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitEnergyFlowImp1() As String
            Get
                Return ResourceManager.GetString("UnitEnergyFlowImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFanCostPerPower() As String
            Get
                Return ResourceManager.GetString("UnitFanCostPerPower", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFanCostPerPower1() As String
            Get
                Return ResourceManager.GetString("UnitFanCostPerPower1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFanCostPowerImp() As String
            Get
                Return ResourceManager.GetString("UnitFanCostPowerImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFanCostPowerImp1() As String
            Get
                Return ResourceManager.GetString("UnitFanCostPowerImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFlow() As String
            Get
                Return ResourceManager.GetString("UnitFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFlowImp() As String
            Get
                Return ResourceManager.GetString("UnitFlowImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFrictionFactor() As String
            Get
                Return ResourceManager.GetString("UnitFrictionFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFrictionFactor1() As String
            Get
                Return ResourceManager.GetString("UnitFrictionFactor1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFrictionFactorImp() As String
            Get
                Return ResourceManager.GetString("UnitFrictionFactorImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFrictionFactorImp1() As String
            Get
                Return ResourceManager.GetString("UnitFrictionFactorImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFuelFlow() As String
            Get
                Return ResourceManager.GetString("UnitFuelFlow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitFuelFlowImp() As String
            Get
                Return ResourceManager.GetString("UnitFuelFlowImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitGasPPM() As String
            Get
                Return ResourceManager.GetString("UnitGasPPM", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitGasYield() As String
            Get
                Return ResourceManager.GetString("UnitGasYield", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitGasYieldImp() As String
            Get
                Return ResourceManager.GetString("UnitGasYieldImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitGeoTherm() As String
            Get
                Return ResourceManager.GetString("UnitGeoTherm", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitGeoThermImp() As String
            Get
                Return ResourceManager.GetString("UnitGeoThermImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatBatteryCombustion() As String
            Get
                Return ResourceManager.GetString("UnitHeatBatteryCombustion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatBatteryCombustionMassYield() As String
            Get
                Return ResourceManager.GetString("UnitHeatBatteryCombustionMassYield", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatCapacity() As String
            Get
                Return ResourceManager.GetString("UnitHeatCapacity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatCapacityImp() As String
            Get
                Return ResourceManager.GetString("UnitHeatCapacityImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatCombustion() As String
            Get
                Return ResourceManager.GetString("UnitHeatCombustion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatCombustionImp() As String
            Get
                Return ResourceManager.GetString("UnitHeatCombustionImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatContent() As String
            Get
                Return ResourceManager.GetString("UnitHeatContent", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatContent1() As String
            Get
                Return ResourceManager.GetString("UnitHeatContent1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatContentImp() As String
            Get
                Return ResourceManager.GetString("UnitHeatContentImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatContentImp1() As String
            Get
                Return ResourceManager.GetString("UnitHeatContentImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatExchangeEffectiveness() As String
            Get
                Return ResourceManager.GetString("UnitHeatExchangeEffectiveness", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatOutputImp() As String
            Get
                Return ResourceManager.GetString("UnitHeatOutputImp", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitHeatOutputImp1() As String
            Get
                Return ResourceManager.GetString("UnitHeatOutputImp1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitImperialEnergy() As String
            Get
                Return ResourceManager.GetString("UnitImperialEnergy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitImperialHeatBatteryCombustion() As String
            Get
                Return ResourceManager.GetString("UnitImperialHeatBatteryCombustion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitImperialHeatBatteryCombustionMassYield() As String
            Get
                Return ResourceManager.GetString("UnitImperialHeatBatteryCombustionMassYield", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Public ReadOnly Property UnitImperialHeatExchangeEffectiveness() As String
            Get
                Return ResourceManager.GetString("UnitImperialHeatExchangeEffectiveness", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
