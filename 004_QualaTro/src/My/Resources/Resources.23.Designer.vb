Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Public Module Resources

        '''<summary>
        '''  Looks up a localized string similar to Describes the perimeter of the airway..
        '''</summary>
        Public ReadOnly Property SizeAirwayPerimeterDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayPerimeterDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Text.
        '''</summary>
        Public ReadOnly Property SizeAirwayText() As String
            Get
                Return ResourceManager.GetString("SizeAirwayText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of text for the airway..
        '''</summary>
        Public ReadOnly Property SizeAirwayTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayTextDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Width.
        '''</summary>
        Public ReadOnly Property SizeAirwayWidth() As String
            Get
                Return ResourceManager.GetString("SizeAirwayWidth", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Describes the width of the airway..
        '''</summary>
        Public ReadOnly Property SizeAirwayWidthDescription() As String
            Get
                Return ResourceManager.GetString("SizeAirwayWidthDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Diameter/Width:height in the ratio (e.g. 6:4 for 6 feet wide by 4 feet high).
        '''</summary>
        Public ReadOnly Property SizeAndShapeCorrect() As String
            Get
                Return ResourceManager.GetString("SizeAndShapeCorrect", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Area.
        '''</summary>
        Public ReadOnly Property SizeArea() As String
            Get
                Return ResourceManager.GetString("SizeArea", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unobstructed Area.
        '''</summary>
        Public ReadOnly Property SizeAreaUnobstructed() As String
            Get
                Return ResourceManager.GetString("SizeAreaUnobstructed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Arrows.
        '''</summary>
        Public ReadOnly Property SizeArrows() As String
            Get
                Return ResourceManager.GetString("SizeArrows", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of the airflow arrows..
        '''</summary>
        Public ReadOnly Property SizeArrowsDescription() As String
            Get
                Return ResourceManager.GetString("SizeArrowsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Text.
        '''</summary>
        Public ReadOnly Property SizeDataText() As String
            Get
                Return ResourceManager.GetString("SizeDataText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of text in data tips..
        '''</summary>
        Public ReadOnly Property SizeDataTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeDataTextDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Diameter.
        '''</summary>
        Public ReadOnly Property SizeDiameter() As String
            Get
                Return ResourceManager.GetString("SizeDiameter", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Dimensions.
        '''</summary>
        Public ReadOnly Property SizeDimensions() As String
            Get
                Return ResourceManager.GetString("SizeDimensions", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Text.
        '''</summary>
        Public ReadOnly Property SizeGridSectionText() As String
            Get
                Return ResourceManager.GetString("SizeGridSectionText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of the text within a grid section..
        '''</summary>
        Public ReadOnly Property SizeGridSectionTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeGridSectionTextDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Height.
        '''</summary>
        Public ReadOnly Property SizeHeight() As String
            Get
                Return ResourceManager.GetString("SizeHeight", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Icons.
        '''</summary>
        Public ReadOnly Property SizeIcons() As String
            Get
                Return ResourceManager.GetString("SizeIcons", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of all icons..
        '''</summary>
        Public ReadOnly Property SizeIconsDescription() As String
            Get
                Return ResourceManager.GetString("SizeIconsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label.
        '''</summary>
        Public ReadOnly Property SizeLabel() As String
            Get
                Return ResourceManager.GetString("SizeLabel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Length.
        '''</summary>
        Public ReadOnly Property SizeLength() As String
            Get
                Return ResourceManager.GetString("SizeLength", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nodes.
        '''</summary>
        Public ReadOnly Property SizeNodes() As String
            Get
                Return ResourceManager.GetString("SizeNodes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of briad strata nodes..
        '''</summary>
        Public ReadOnly Property SizeNodesDescription() As String
            Get
                Return ResourceManager.GetString("SizeNodesDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Text.
        '''</summary>
        Public ReadOnly Property SizeNodeText() As String
            Get
                Return ResourceManager.GetString("SizeNodeText", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Defines the size of surface boundaries..
        '''</summary>
        Public ReadOnly Property SizeNodeTextDescription() As String
            Get
                Return ResourceManager.GetString("SizeNodeTextDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Obstruction.
        '''</summary>
        Public ReadOnly Property SizeObstruction() As String
            Get
                Return ResourceManager.GetString("SizeObstruction", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Perimeter.
        '''</summary>
        Public ReadOnly Property SizePerimeter() As String
            Get
                Return ResourceManager.GetString("SizePerimeter", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Width.
        '''</summary>
        Public ReadOnly Property SizeWidth() As String
            Get
                Return ResourceManager.GetString("SizeWidth", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cooled.
        '''</summary>
        Public ReadOnly Property SkinCooled() As String
            Get
                Return ResourceManager.GetString("SkinCooled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Skin Thickness (SI).
        '''</summary>
        Public ReadOnly Property SkinThickness() As String
            Get
                Return ResourceManager.GetString("SkinThickness", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Define the thickness of the skin material within the heat source, this thickness is used for the transient heat component..
        '''</summary>
        Public ReadOnly Property SkinThicknessDescription() As String
            Get
                Return ResourceManager.GetString("SkinThicknessDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sleeping.
        '''</summary>
        Public ReadOnly Property Sleeping() As String
            Get
                Return ResourceManager.GetString("Sleeping", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Slow.
        '''</summary>
        Public ReadOnly Property Slow() As String
            Get
                Return ResourceManager.GetString("Slow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Small Airflow.
        '''</summary>
        Public ReadOnly Property SmallAirflow() As String
            Get
                Return ResourceManager.GetString("SmallAirflow", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Smoke_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Smoke_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smoke.
        '''</summary>
        Public ReadOnly Property Smoke1() As String
            Get
                Return ResourceManager.GetString("Smoke1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smoke Factor.
        '''</summary>
        Public ReadOnly Property SmokeFactor() As String
            Get
                Return ResourceManager.GetString("SmokeFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smoke factor (m2/kg).
        '''</summary>
        Public ReadOnly Property SmokeFactorDescription() As String
            Get
                Return ResourceManager.GetString("SmokeFactorDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smooth Duct.
        '''</summary>
        Public ReadOnly Property SmoothDuct() As String
            Get
                Return ResourceManager.GetString("SmoothDuct", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smooth Graph Data.
        '''</summary>
        Public ReadOnly Property SmoothGraphData() As String
            Get
                Return ResourceManager.GetString("SmoothGraphData", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Automatically average (smooth) Graph data..
        '''</summary>
        Public ReadOnly Property SmoothGraphDataDescription() As String
            Get
                Return ResourceManager.GetString("SmoothGraphDataDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smoothing Factor.
        '''</summary>
        Public ReadOnly Property SmoothingFactor() As String
            Get
                Return ResourceManager.GetString("SmoothingFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Factor to adjust spines for equal leading and trailing connections..
        '''</summary>
        Public ReadOnly Property SmoothingFactorDescription() As String
            Get
                Return ResourceManager.GetString("SmoothingFactorDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Smooth Sealed Concrete.
        '''</summary>
        Public ReadOnly Property SmoothSealedConcrete() As String
            Get
                Return ResourceManager.GetString("SmoothSealedConcrete", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Snap tolerance.
        '''</summary>
        Public ReadOnly Property SnapTolerance() As String
            Get
                Return ResourceManager.GetString("SnapTolerance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Maximum distance that a point is from the float to show a snap point. Value relative to visible grid cell sizes on screen..
        '''</summary>
        Public ReadOnly Property SnapToleranceDescription() As String
            Get
                Return ResourceManager.GetString("SnapToleranceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Snowflake_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Snowflake_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Software Installation Error.
        '''</summary>
        Public ReadOnly Property SoftwareInstallationError() As String
            Get
                Return ResourceManager.GetString("SoftwareInstallationError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Solids.
        '''</summary>
        Public ReadOnly Property Solids() As String
            Get
                Return ResourceManager.GetString("Solids", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some adjusters had no history available so were not reset.
        '''</summary>
        Public ReadOnly Property SomeAdjustersHadNoHistoryAvailableSoWereNotReset() As String
            Get
                Return ResourceManager.GetString("SomeAdjustersHadNoHistoryAvailableSoWereNotReset", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some airways are shared with other stages. Do you want to make the airways unique on this stage to preserve the other stages?.
        '''</summary>
        Public ReadOnly Property SomeAirwaysAreSharedWithOtherStagesDoYouWantToMakeTheAirwaysUniqueOnThisStageToPreserveTheOtherStages() As String
            Get
                Return ResourceManager.GetString("SomeAirwaysAreSharedWithOtherStagesDoYouWantToMakeTheAirwaysUniqueOnThisStageT" & _
                        "oPreserveTheOtherStages", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some airways may be missing.
        '''</summary>
        Public ReadOnly Property SomeAirwaysMayBeMissing() As String
            Get
                Return ResourceManager.GetString("SomeAirwaysMayBeMissing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some Favourites switched off in the Favourites Menu.
        '''</summary>
        Public ReadOnly Property SomeFavouritesSwitchedOffInTheFavouritesMenu() As String
            Get
                Return ResourceManager.GetString("SomeFavouritesSwitchedOffInTheFavouritesMenu", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some inherited Message boxes have Airways selected. Do you want to search for common Airways in this model and add them to the Message boxes?.
        '''</summary>
        Public ReadOnly Property SomeInheritedMessageBoxesHaveAirwaysSelectedDoYouWantToSearchForCommonAirwaysInThisModelAndAddThemToTheMessageBoxes() As String
            Get
                Return ResourceManager.GetString("SomeInheritedMessageBoxesHaveAirwaysSelectedDoYouWantToSearchForCommonAirwaysIn" & _
                        "ThisModelAndAddThemToTheMessageBoxes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some of these.
        '''</summary>
        Public ReadOnly Property SomeOfThese() As String
            Get
                Return ResourceManager.GetString("SomeOfThese", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some of the selected airways have an age specified.
        '''</summary>
        Public ReadOnly Property SomeOfTheSelectedAirwaysHaveAnAgeSpecified() As String
            Get
                Return ResourceManager.GetString("SomeOfTheSelectedAirwaysHaveAnAgeSpecified", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Some Ventsim Visual Attributes will not be saved with the file. In addition,  Ventsim Visual treats fan total pressures and shock factors differently than Ventsim  3. This may affect simulation. In Ventsim 3 and any saved networks should be validated  before using.
        '''</summary>
        Public ReadOnly Property SomeVentsimVisualAttributesWillNotBeSavedWithTheFileInAdditionVentsimVisualTreatsFanTotalPressuresAndShockFactorsDifferentlyThanVentsim3ThisMayAffectSimulationInVentsim3AndAnySavedNetworksShouldBeValidatedBeforeUsing() As String
            Get
                Return ResourceManager.GetString("SomeVentsimVisualAttributesWillNotBeSavedWithTheFileInAdditionVentsimVisualTrea" & _
                        "tsFanTotalPressuresAndShockFactorsDifferentlyThanVentsim3ThisMayAffectSimulation" & _
                        "InVentsim3AndAnySavedNetworksShouldBeValidatedBeforeUsing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sound Level.
        '''</summary>
        Public ReadOnly Property SoundLevel() As String
            Get
                Return ResourceManager.GetString("SoundLevel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Source Activity Summary.
        '''</summary>
        Public ReadOnly Property SourceActivitySummary() As String
            Get
                Return ResourceManager.GetString("SourceActivitySummary", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Source Mix.
        '''</summary>
        Public ReadOnly Property SourceMix() As String
            Get
                Return ResourceManager.GetString("SourceMix", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Source Portion (kg/s).
        '''</summary>
        Public ReadOnly Property SourcePortion() As String
            Get
                Return ResourceManager.GetString("SourcePortion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sourcing Location Tool.
        '''</summary>
        Public ReadOnly Property SourcingLocationTool() As String
            Get
                Return ResourceManager.GetString("SourcingLocationTool", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Gas Sourcing Tool.
        '''</summary>
        Public ReadOnly Property SourcingTool() As String
            Get
                Return ResourceManager.GetString("SourcingTool", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spacing Grid.
        '''</summary>
        Public ReadOnly Property SpacingGrid() As String
            Get
                Return ResourceManager.GetString("SpacingGrid", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Default spacing between grid lines..
        '''</summary>
        Public ReadOnly Property SpacingGridDescription() As String
            Get
                Return ResourceManager.GetString("SpacingGridDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spanish language is not supported in this version. Please contact the administrator for further information..
        '''</summary>
        Public ReadOnly Property SpanishLanguageNotSupportedInThisVersionPleaseContactAdminVentsimComForFurtherInformation() As String
            Get
                Return ResourceManager.GetString("SpanishLanguageNotSupportedInThisVersionPleaseContactAdminVentsimComForFurtherI" & _
                        "nformation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Specific Heat.
        '''</summary>
        Public ReadOnly Property SpecificHeat() As String
            Get
                Return ResourceManager.GetString("SpecificHeat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Speed.
        '''</summary>
        Public ReadOnly Property Speed() As String
            Get
                Return ResourceManager.GetString("Speed", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Speed of Fan (rpm).
        '''</summary>
        Public ReadOnly Property SpeedOfFanTooltip() As String
            Get
                Return ResourceManager.GetString("SpeedOfFanTooltip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Speed Percentage (%).
        '''</summary>
        Public ReadOnly Property SpeedPercentage() As String
            Get
                Return ResourceManager.GetString("SpeedPercentage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spiral.
        '''</summary>
        Public ReadOnly Property Spiral() As String
            Get
                Return ResourceManager.GetString("Spiral", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Split.
        '''</summary>
        Public ReadOnly Property Split() As String
            Get
                Return ResourceManager.GetString("Split", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spread Mass.
        '''</summary>
        Public ReadOnly Property SpreadMass() As String
            Get
                Return ResourceManager.GetString("SpreadMass", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spread Mass Portion (kg).
        '''</summary>
        Public ReadOnly Property SpreadMassPortion() As String
            Get
                Return ResourceManager.GetString("SpreadMassPortion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spread Mix.
        '''</summary>
        Public ReadOnly Property SpreadMix() As String
            Get
                Return ResourceManager.GetString("SpreadMix", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spreadsheet Saved Views.
        '''</summary>
        Public ReadOnly Property SpreadsheetSavedViews() As String
            Get
                Return ResourceManager.GetString("SpreadsheetSavedViews", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spreadsheet View Reloaded.
        '''</summary>
        Public ReadOnly Property SpreadsheetViewReloaded() As String
            Get
                Return ResourceManager.GetString("SpreadsheetViewReloaded", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Spread Time (mins).
        '''</summary>
        Public ReadOnly Property SpreadTime() As String
            Get
                Return ResourceManager.GetString("SpreadTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Public ReadOnly Property SQLBaseCopy() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SQLBaseCopy", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage.
        '''</summary>
        Public ReadOnly Property Stage() As String
            Get
                Return ResourceManager.GetString("Stage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage Common Nodes.
        '''</summary>
        Public ReadOnly Property StageCommonNodes() As String
            Get
                Return ResourceManager.GetString("StageCommonNodes", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Highlight Stage Common Graph Connections..
        '''</summary>
        Public ReadOnly Property StageCommonNodesDescription() As String
            Get
                Return ResourceManager.GetString("StageCommonNodesDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage Graph.
        '''</summary>
        Public ReadOnly Property StageGraph() As String
            Get
                Return ResourceManager.GetString("StageGraph", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage is locked.
        '''</summary>
        Public ReadOnly Property StageIsLocked() As String
            Get
                Return ResourceManager.GetString("StageIsLocked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage Name.
        '''</summary>
        Public ReadOnly Property StageName() As String
            Get
                Return ResourceManager.GetString("StageName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to A stage with this name already exists. Please enter a stage name that does not already exist..
        '''</summary>
        Public ReadOnly Property StageNameExists() As String
            Get
                Return ResourceManager.GetString("StageNameExists", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to A unique name is required for this stage. Please enter a unique name..
        '''</summary>
        Public ReadOnly Property StageNameRequired() As String
            Get
                Return ResourceManager.GetString("StageNameRequired", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage Relocked After Saving.
        '''</summary>
        Public ReadOnly Property StageRelockedAfterSaving() As String
            Get
                Return ResourceManager.GetString("StageRelockedAfterSaving", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Checking stages....
        '''</summary>
        Public ReadOnly Property STAGESChecking() As String
            Get
                Return ResourceManager.GetString("STAGESChecking", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage selection will not be edited while stage is locked..
        '''</summary>
        Public ReadOnly Property StageSelectionWillNotBeEditedWhileStageIsLocked() As String
            Get
                Return ResourceManager.GetString("StageSelectionWillNotBeEditedWhileStageIsLocked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stage will be relocked after saving..
        '''</summary>
        Public ReadOnly Property StageWillBeRelockedAfterSaving() As String
            Get
                Return ResourceManager.GetString("StageWillBeRelockedAfterSaving", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stalled.
        '''</summary>
        Public ReadOnly Property Stalled() As String
            Get
                Return ResourceManager.GetString("Stalled", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stall Portion (kg/s).
        '''</summary>
        Public ReadOnly Property StallPortion() As String
            Get
                Return ResourceManager.GetString("StallPortion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stall Safety Factor.
        '''</summary>
        Public ReadOnly Property StallSafetyFactor() As String
            Get
                Return ResourceManager.GetString("StallSafetyFactor", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Standard Air Density (kg/m3).
        '''</summary>
        Public ReadOnly Property StandardAirDensity() As String
            Get
                Return ResourceManager.GetString("StandardAirDensity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Standard Air Density..
        '''</summary>
        Public ReadOnly Property StandardAirDensityDescription() As String
            Get
                Return ResourceManager.GetString("StandardAirDensityDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Standard Deviation (sigma).
        '''</summary>
        Public ReadOnly Property StandardDeviation() As String
            Get
                Return ResourceManager.GetString("StandardDeviation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Std. Deviation.
        '''</summary>
        Public ReadOnly Property StandardDeviation1() As String
            Get
                Return ResourceManager.GetString("StandardDeviation1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Standard Heat Simulation.
        '''</summary>
        Public ReadOnly Property StandardHeatSimulation() As String
            Get
                Return ResourceManager.GetString("StandardHeatSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Standard Sea Level Density..
        '''</summary>
        Public ReadOnly Property StandardSeaLevelDensityDescription() As String
            Get
                Return ResourceManager.GetString("StandardSeaLevelDensityDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Start Fire.
        '''</summary>
        Public ReadOnly Property StartFire() As String
            Get
                Return ResourceManager.GetString("StartFire", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Start the GoalSeek....
        '''</summary>
        Public ReadOnly Property StartTheGoalSeek() As String
            Get
                Return ResourceManager.GetString("StartTheGoalSeek", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to State.
        '''</summary>
        Public ReadOnly Property State() As String
            Get
                Return ResourceManager.GetString("State", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Static P (Pa).
        '''</summary>
        Public ReadOnly Property StaticP() As String
            Get
                Return ResourceManager.GetString("StaticP", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to There was a problem calculating the monthly friction loss because of limitations in the static pressure fan curve applied to this stage..
        '''</summary>
        Public ReadOnly Property StaticPressureFanCurveErrorMessage() As String
            Get
                Return ResourceManager.GetString("StaticPressureFanCurveErrorMessage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This stage contains a static pressure fan curve.  Ensuring exit loss is equal to ZERO .
        '''</summary>
        Public ReadOnly Property staticPressureFanCurveExitLossMiscalculated() As String
            Get
                Return ResourceManager.GetString("staticPressureFanCurveExitLossMiscalculated", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to This stage contains a static pressure fan curve.  Solving without thermodynamics..
        '''</summary>
        Public ReadOnly Property staticPressureFanCurveInUse() As String
            Get
                Return ResourceManager.GetString("staticPressureFanCurveInUse", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Station Name.
        '''</summary>
        Public ReadOnly Property StationName() As String
            Get
                Return ResourceManager.GetString("StationName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Station: {0} already exists. Please enter a name that is not currently used in this dataset.
        '''</summary>
        Public ReadOnly Property StationNameAlreadyExists() As String
            Get
                Return ResourceManager.GetString("StationNameAlreadyExists", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Stats_2024_215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stats_2024_215", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Status.
        '''</summary>
        Public ReadOnly Property Status() As String
            Get
                Return ResourceManager.GetString("Status", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Steady Flywheel DB.
        '''</summary>
        Public ReadOnly Property SteadyFlywheelDB() As String
            Get
                Return ResourceManager.GetString("SteadyFlywheelDB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Steady Flywheel WB.
        '''</summary>
        Public ReadOnly Property SteadyFlywheelWB() As String
            Get
                Return ResourceManager.GetString("SteadyFlywheelWB", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Steady State.
        '''</summary>
        Public ReadOnly Property SteadyState() As String
            Get
                Return ResourceManager.GetString("SteadyState", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Steel.
        '''</summary>
        Public ReadOnly Property Steel() As String
            Get
                Return ResourceManager.GetString("Steel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Steel Spiral.
        '''</summary>
        Public ReadOnly Property SteelSpiral() As String
            Get
                Return ResourceManager.GetString("SteelSpiral", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to STEL.
        '''</summary>
        Public ReadOnly Property STEL() As String
            Get
                Return ResourceManager.GetString("STEL", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Short Term Exposure Limit (ppm).
        '''</summary>
        Public ReadOnly Property STELDescription() As String
            Get
                Return ResourceManager.GetString("STELDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stoping.
        '''</summary>
        Public ReadOnly Property Stoping() As String
            Get
                Return ResourceManager.GetString("Stoping", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stopping Dynamic Simulation....
        '''</summary>
        Public ReadOnly Property StoppingDynamicSimulation() As String
            Get
                Return ResourceManager.GetString("StoppingDynamicSimulation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stoping STL&apos;s are present which may restrict mesh formation. Some modeling method may not be successful..
        '''</summary>
        Public ReadOnly Property StoppingSArePresentWhichMayRestrictMeshFormation() As String
            Get
                Return ResourceManager.GetString("StoppingSArePresentWhichMayRestrictMeshFormation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stopping stability calculation.....
        '''</summary>
        Public ReadOnly Property StoppingStabilityCalculation() As String
            Get
                Return ResourceManager.GetString("StoppingStabilityCalculation", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Stop Resistance.
        '''</summary>
        Public ReadOnly Property StopResistance() As String
            Get
                Return ResourceManager.GetString("StopResistance", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Apply a MD3 stop resistance to this level.
        '''</summary>
        Public ReadOnly Property StopResistanceDescription() As String
            Get
                Return ResourceManager.GetString("StopResistanceDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Storage.
        '''</summary>
        Public ReadOnly Property Storage() As String
            Get
                Return ResourceManager.GetString("Storage", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Storage Efficiency (%).
        '''</summary>
        Public ReadOnly Property StorageEfficiency() As String
            Get
                Return ResourceManager.GetString("StorageEfficiency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Storage of Heat relative to Heat of all sources..
        '''</summary>
        Public ReadOnly Property StorageEfficiencyDescription() As String
            Get
                Return ResourceManager.GetString("StorageEfficiencyDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Strata.
        '''</summary>
        Public ReadOnly Property Strata() As String
            Get
                Return ResourceManager.GetString("Strata", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Strength Rating.
        '''</summary>
        Public ReadOnly Property StrengthRating() As String
            Get
                Return ResourceManager.GetString("StrengthRating", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Strict Mode: Fixed Static Pressure. Adding total pressure loss over this airway.
        '''</summary>
        Public ReadOnly Property StrictModeFixedFlowAddingPressure() As String
            Get
                Return ResourceManager.GetString("StrictModeFixedFlowAddingPressure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Strict Mode: Fixed Static Pressure.
        '''</summary>
        Public ReadOnly Property StrictModeFixedFlows() As String
            Get
                Return ResourceManager.GetString("StrictModeFixedFlows", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Use fixed static pressures in the Fixed Air airway. These static pressures are fixed and do not contribute to resistance. This mode is the recommended mode to use..
        '''</summary>
        Public ReadOnly Property StrictModeFixedFlowsDescription() As String
            Get
                Return ResourceManager.GetString("StrictModeFixedFlowsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Strict Mode: Varied Friction Factors.
        '''</summary>
        Public ReadOnly Property StrictModeFrictionFactors() As String
            Get
                Return ResourceManager.GetString("StrictModeFrictionFactors", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to With varied friction factor mode the value in Fixed pressure is used to vary the friction of the resistance. Increased friction can be useful for simulating roll over friction..
        '''</summary>
        Public ReadOnly Property StrictModeFrictionFactorsDescription() As String
            Get
                Return ResourceManager.GetString("StrictModeFrictionFactorsDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to STR Import.
        '''</summary>
        Public ReadOnly Property STRImport() As String
            Get
                Return ResourceManager.GetString("STRImport", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to String 1.
        '''</summary>
        Public ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Structural Integrity.
        '''</summary>
        Public ReadOnly Property StructuralIntegrity() As String
            Get
                Return ResourceManager.GetString("StructuralIntegrity", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Subtractions (Imperial):.
        '''</summary>
        Public ReadOnly Property SubtractionsImperial() As String
            Get
                Return ResourceManager.GetString("SubtractionsImperial", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Subtractions (Metric):.
        '''</summary>
        Public ReadOnly Property SubtractionsMetric() As String
            Get
                Return ResourceManager.GetString("SubtractionsMetric", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Success.
        '''</summary>
        Public ReadOnly Property Success() As String
            Get
                Return ResourceManager.GetString("Success", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Successful connections.
        '''</summary>
        Public ReadOnly Property SuccessfulConnections() As String
            Get
                Return ResourceManager.GetString("SuccessfulConnections", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sulphur Dioxide.
        '''</summary>
        Public ReadOnly Property SulphurDioxide() As String
            Get
                Return ResourceManager.GetString("SulphurDioxide", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sum.
        '''</summary>
        Public ReadOnly Property Sum() As String
            Get
                Return ResourceManager.GetString("Sum", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Summarise only the selected airways.
        '''</summary>
        Public ReadOnly Property SummariseonlytheSelectedAirways() As String
            Get
                Return ResourceManager.GetString("SummariseonlytheSelectedAirways", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Summary.
        '''</summary>
        Public ReadOnly Property Summary() As String
            Get
                Return ResourceManager.GetString("Summary", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Summer.
        '''</summary>
        Public ReadOnly Property Summer() As String
            Get
                Return ResourceManager.GetString("Summer", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Summer Dry Bulb.
        '''</summary>
        Public ReadOnly Property SummerDryBulb() As String
            Get
                Return ResourceManager.GetString("SummerDryBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Average environmental summer &lt;a href=&quot;http://en.wikipedia.org/wiki/Temperature_measurement#Dry_bulb_temperature&quot;&gt;Dry Bulb Temperature&lt;/a&gt;..
        '''</summary>
        Public ReadOnly Property SummerDryBulbDescription() As String
            Get
                Return ResourceManager.GetString("SummerDryBulbDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Summer Wet Bulb.
        '''</summary>
        Public ReadOnly Property SummerWetBulb() As String
            Get
                Return ResourceManager.GetString("SummerWetBulb", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Average environmental summer &lt;a href=&quot;http://en.wikipedia.org/wiki/Temperature_measurement#Wet_bulb_temperature&quot;&gt;Wet Bulb Temperature&lt;/a&gt;..
        '''</summary>
        Public ReadOnly Property SummerWetBulbDescription() As String
            Get
                Return ResourceManager.GetString("SummerWetBulbDescription", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sum of all pressure losses and additions over this airway..
        '''</summary>
        Public ReadOnly Property SumOfAllPressureLossesAndAdditionsOverAirway() As String
            Get
                Return ResourceManager.GetString("SumOfAllPressureLossesAndAdditionsOverAirway", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Sun_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sun_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
