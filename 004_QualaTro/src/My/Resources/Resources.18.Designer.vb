Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Public Module Resources
        
        '''<summary>
        '''  Looks up a localized string similar to Open Regulator.
        '''</summary>
        Public ReadOnly Property OpenRegulator() As String
            Get
                Return ResourceManager.GetString("OpenRegulator", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optimisation Information.
        '''</summary>
        Public ReadOnly Property OptimisationInformation() As String
            Get
                Return ResourceManager.GetString("OptimisationInformation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optimisation Results.
        '''</summary>
        Public ReadOnly Property OPTIMISATIONRESULTS() As String
            Get
                Return ResourceManager.GetString("OPTIMISATIONRESULTS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optimisation Results.
        '''</summary>
        Public ReadOnly Property OptimisationResultsL() As String
            Get
                Return ResourceManager.GetString("OptimisationResultsL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optimise Airway Size.
        '''</summary>
        Public ReadOnly Property OptimiseAirwaySize() As String
            Get
                Return ResourceManager.GetString("OptimiseAirwaySize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optimised.
        '''</summary>
        Public ReadOnly Property OptimisedL() As String
            Get
                Return ResourceManager.GetString("OptimisedL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Optional Gas.
        '''</summary>
        Public ReadOnly Property OptionalGas() As String
            Get
                Return ResourceManager.GetString("OptionalGas", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Options.
        '''</summary>
        Public ReadOnly Property Options() As String
            Get
                Return ResourceManager.GetString("Options", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to or calendar years (eg. 2005-2006-7 or 2005-2010).
        '''</summary>
        Public ReadOnly Property OrCalendarYearsEg20055200675() As String
            Get
                Return ResourceManager.GetString("OrCalendarYearsEg20055200675", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice.
        '''</summary>
        Public ReadOnly Property Orifice() As String
            Get
                Return ResourceManager.GetString("Orifice", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property Orifice_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Orifice_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice: .
        '''</summary>
        Public ReadOnly Property Orifice1() As String
            Get
                Return ResourceManager.GetString("Orifice1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice Area.
        '''</summary>
        Public ReadOnly Property OrificeArea() As String
            Get
                Return ResourceManager.GetString("OrificeArea", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice Equivalent.
        '''</summary>
        Public ReadOnly Property OrificeEquivalent() As String
            Get
                Return ResourceManager.GetString("OrificeEquivalent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice Losses.
        '''</summary>
        Public ReadOnly Property OrificeLosses() As String
            Get
                Return ResourceManager.GetString("OrificeLosses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifices.
        '''</summary>
        Public ReadOnly Property Orifices() As String
            Get
                Return ResourceManager.GetString("Orifices", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orifice / Regulator.
        '''</summary>
        Public ReadOnly Property OrificeSlashRegulator() As String
            Get
                Return ResourceManager.GetString("OrificeSlashRegulator", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Original Coordinates.
        '''</summary>
        Public ReadOnly Property OriginalCoordinates() As String
            Get
                Return ResourceManager.GetString("OriginalCoordinates", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orig Name:.
        '''</summary>
        Public ReadOnly Property OrigNameLabel() As String
            Get
                Return ResourceManager.GetString("OrigNameLabel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Orig Path:.
        '''</summary>
        Public ReadOnly Property OrigPathLabel() As String
            Get
                Return ResourceManager.GetString("OrigPathLabel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to (or the unit type cannot be simulated).
        '''</summary>
        Public ReadOnly Property OrTheUnitTypeCannotBeSimulated() As String
            Get
                Return ResourceManager.GetString("OrTheUnitTypeCannotBeSimulated", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to other attributes will be set ..
        '''</summary>
        Public ReadOnly Property OtherAttributesWillBeSet() As String
            Get
                Return ResourceManager.GetString("OtherAttributesWillBeSet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Others.
        '''</summary>
        Public ReadOnly Property Others() As String
            Get
                Return ResourceManager.GetString("Others", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outgoing.
        '''</summary>
        Public ReadOnly Property Outgoing() As String
            Get
                Return ResourceManager.GetString("Outgoing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outlet.
        '''</summary>
        Public ReadOnly Property Outlet() As String
            Get
                Return ResourceManager.GetString("Outlet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outlet FLow - fan power determined from FlowRate, but not exceeding MaxFlowRate, and using maximum of InletStaticPressure and outlet static pressure (at airway outlet), and the given pressure.
        '''</summary>
        Public ReadOnly Property OutletFlowFanPowerLength() As String
            Get
                Return ResourceManager.GetString("OutletFlowFanPowerLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outlet FLow - fan quantity determined from FlowRate, but not exceeding MaxFlowRate, and using maximum of InletStaticPressure and outlet static pressure (at airway outlet), and the given pressure, based on the given quantity rating for a single fan.
        '''</summary>
        Public ReadOnly Property OutletFlowInletStaticPLength() As String
            Get
                Return ResourceManager.GetString("OutletFlowInletStaticPLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Out of memory trying smaller reference size ....
        '''</summary>
        Public ReadOnly Property OutOfMemoryTryingSmallerReferenceSize() As String
            Get
                Return ResourceManager.GetString("OutOfMemoryTryingSmallerReferenceSize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Out of order.
        '''</summary>
        Public ReadOnly Property OutOfOrder() As String
            Get
                Return ResourceManager.GetString("OutOfOrder", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Outside of Site.
        '''</summary>
        Public ReadOnly Property outsideoffence() As String
            Get
                Return ResourceManager.GetString("outsideoffence", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Overheat condition in airway.
        '''</summary>
        Public ReadOnly Property OverheatConditionInAirway() As String
            Get
                Return ResourceManager.GetString("OverheatConditionInAirway", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Over Mine Life of %1.
        '''</summary>
        Public ReadOnly Property OverMineLifeOf() As String
            Get
                Return ResourceManager.GetString("OverMineLifeOf", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Overrestriction.
        '''</summary>
        Public ReadOnly Property Overrestriction() As String
            Get
                Return ResourceManager.GetString("Overrestriction", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Overwrite the existing preset?.
        '''</summary>
        Public ReadOnly Property OverwriteTheExistingPreset() As String
            Get
                Return ResourceManager.GetString("OverwriteTheExistingPreset", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Owner:.
        '''</summary>
        Public ReadOnly Property OwnerLabel() As String
            Get
                Return ResourceManager.GetString("OwnerLabel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Oxidisation.
        '''</summary>
        Public ReadOnly Property Oxidisation() As String
            Get
                Return ResourceManager.GetString("Oxidisation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Oxidisation Heat Sources.
        '''</summary>
        Public ReadOnly Property OxidisationHeatSources() As String
            Get
                Return ResourceManager.GetString("OxidisationHeatSources", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to oxidising Heat.
        '''</summary>
        Public ReadOnly Property OxidisingHeat() As String
            Get
                Return ResourceManager.GetString("OxidisingHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Oxygen.
        '''</summary>
        Public ReadOnly Property Oxygen() As String
            Get
                Return ResourceManager.GetString("Oxygen", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Oxygen constrained.
        '''</summary>
        Public ReadOnly Property OxygenConstrained() As String
            Get
                Return ResourceManager.GetString("OxygenConstrained", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Parallel.
        '''</summary>
        Public ReadOnly Property Parallel() As String
            Get
                Return ResourceManager.GetString("Parallel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Parallel Airways.
        '''</summary>
        Public ReadOnly Property ParallelAirways() As String
            Get
                Return ResourceManager.GetString("ParallelAirways", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Select the train where all the selected airway(s) are connected directly to a parallel junction.
        '''</summary>
        Public ReadOnly Property ParallelAirwaysToolTip() As String
            Get
                Return ResourceManager.GetString("ParallelAirwaysToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Partial Name.
        '''</summary>
        Public ReadOnly Property PartialName() As String
            Get
                Return ResourceManager.GetString("PartialName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Particle Size.
        '''</summary>
        Public ReadOnly Property ParticleSize() As String
            Get
                Return ResourceManager.GetString("ParticleSize", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Partly damp.
        '''</summary>
        Public ReadOnly Property PartlyDamp() As String
            Get
                Return ResourceManager.GetString("PartlyDamp", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Partly wet.
        '''</summary>
        Public ReadOnly Property PartlyWet() As String
            Get
                Return ResourceManager.GetString("PartlyWet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to part of a dead end.
        '''</summary>
        Public ReadOnly Property PartOfADeadEnd() As String
            Get
                Return ResourceManager.GetString("PartOfADeadEnd", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password does not match the confirmation password.
        '''</summary>
        Public ReadOnly Property PasswordDoesNotMatchTheConfirmationPassword() As String
            Get
                Return ResourceManager.GetString("PasswordDoesNotMatchTheConfirmationPassword", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password Mismatch.
        '''</summary>
        Public ReadOnly Property PasswordMismatch() As String
            Get
                Return ResourceManager.GetString("PasswordMismatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password Protection.
        '''</summary>
        Public ReadOnly Property PasswordProtection() As String
            Get
                Return ResourceManager.GetString("PasswordProtection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Password Set.
        '''</summary>
        Public ReadOnly Property PasswordSet() As String
            Get
                Return ResourceManager.GetString("PasswordSet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Paste.
        '''</summary>
        Public ReadOnly Property Paste() As String
            Get
                Return ResourceManager.GetString("Paste", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Paste Failed.
        '''</summary>
        Public ReadOnly Property PasteFailed() As String
            Get
                Return ResourceManager.GetString("PasteFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Paste operation cancelled....
        '''</summary>
        Public ReadOnly Property PasteOperationCancelled() As String
            Get
                Return ResourceManager.GetString("PasteOperationCancelled", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Path.
        '''</summary>
        Public ReadOnly Property Path() As String
            Get
                Return ResourceManager.GetString("Path", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pause.
        '''</summary>
        Public ReadOnly Property Pause() As String
            Get
                Return ResourceManager.GetString("Pause", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Peak Capacity.
        '''</summary>
        Public ReadOnly Property PeakCapacity() As String
            Get
                Return ResourceManager.GetString("PeakCapacity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pending.
        '''</summary>
        Public ReadOnly Property PENDING() As String
            Get
                Return ResourceManager.GetString("PENDING", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to People.
        '''</summary>
        Public ReadOnly Property People() As String
            Get
                Return ResourceManager.GetString("People", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Percentage.
        '''</summary>
        Public ReadOnly Property Percentage() As String
            Get
                Return ResourceManager.GetString("Percentage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Percentage Confidence.
        '''</summary>
        Public ReadOnly Property PercentageConfidence() As String
            Get
                Return ResourceManager.GetString("PercentageConfidence", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to percentage (%).
        '''</summary>
        Public ReadOnly Property PercentageParentheses() As String
            Get
                Return ResourceManager.GetString("PercentageParentheses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Perimeter.
        '''</summary>
        Public ReadOnly Property Perimeter() As String
            Get
                Return ResourceManager.GetString("Perimeter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Person.
        '''</summary>
        Public ReadOnly Property Person() As String
            Get
                Return ResourceManager.GetString("Person", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Personnel Present.
        '''</summary>
        Public ReadOnly Property PersonnelPresent() As String
            Get
                Return ResourceManager.GetString("PersonnelPresent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Perspective.
        '''</summary>
        Public ReadOnly Property Perspective() As String
            Get
                Return ResourceManager.GetString("Perspective", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to perspective description .
        '''</summary>
        Public ReadOnly Property PerspectiveDescription() As String
            Get
                Return ResourceManager.GetString("PerspectiveDescription", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to physical properties such as resistance, friction, size, shape.
        '''</summary>
        Public ReadOnly Property PhysicalPropertiesSuchAsResistanceFrictionSizeShape() As String
            Get
                Return ResourceManager.GetString("PhysicalPropertiesSuchAsResistanceFrictionSizeShape", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Pictures.
        '''</summary>
        Public ReadOnly Property Pictures() As String
            Get
                Return ResourceManager.GetString("Pictures", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to piston effect not supported in sequential ....
        '''</summary>
        Public ReadOnly Property PistonEffectNotSupportedInSequential() As String
            Get
                Return ResourceManager.GetString("PistonEffectNotSupportedInSequential", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to place the picture in the background or create a textured surface.
        '''</summary>
        Public ReadOnly Property PlaceThePictureInTheBackgroundOrCreateATexturedSurface() As String
            Get
                Return ResourceManager.GetString("PlaceThePictureInTheBackgroundOrCreateATexturedSurface", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Plan.
        '''</summary>
        Public ReadOnly Property Plan() As String
            Get
                Return ResourceManager.GetString("Plan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please choose another name or location ....
        '''</summary>
        Public ReadOnly Property PleaseChooseAnotherNameOrLocation() As String
            Get
                Return ResourceManager.GetString("PleaseChooseAnotherNameOrLocation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string asking the user to contact the administrator.
        '''</summary>
        Public ReadOnly Property PleaseContactAdminVentsimCom() As String
            Get
                Return ResourceManager.GetString("PleaseContactAdminVentsimCom", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string asking the user to contact the distributor or the administrator, or to visit the website.
        '''</summary>
        Public ReadOnly Property PleaseContactYourDistributorContactAdminVentsimComOrVisitTheWebsiteWwwVentsimComGENERIC() As String
            Get
                Return ResourceManager.GetString("PleaseContactYourDistributorContactAdminVentsimComOrVisitTheWebsiteWwwVentsimComGEN" & _
                        "ERIC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string asking the user to contact the distributor or the administrator, or to visit the website.
        '''</summary>
        Public ReadOnly Property PleaseContactYourDistributorContactAdminVentsimComOrVisitTheWebsiteWwwVentsimComJALRILIN() As String
            Get
                Return ResourceManager.GetString("PleaseContactYourDistributorContactAdminVentsimComOrVisitTheWebsiteWwwVentsimComTIAN" & _
                        "DI", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string asking the user to contact the distributor or the administrator, or to visit the website.
        '''</summary>
        Public ReadOnly Property PleaseContactYourDistributorContactAdminVentsimComOrVisitTheWebsiteWwwVentsimComVALVATEC() As String
            Get
                Return ResourceManager.GetString("PleaseContactYourDistributorContactAdminVentsimComOrVisitTheWebsiteWwwVentsimComTRUET" & _
                        "HING", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please enter a target value....
        '''</summary>
        Public ReadOnly Property PleaseEnterATargetValue() As String
            Get
                Return ResourceManager.GetString("PleaseEnterATargetValue", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please enter contact email.
        '''</summary>
        Public ReadOnly Property PleaseEnterContactEmail() As String
            Get
                Return ResourceManager.GetString("PleaseEnterContactEmail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please Enter Email Address.
        '''</summary>
        Public ReadOnly Property PleaseEnterEmailAddress() As String
            Get
                Return ResourceManager.GetString("PleaseEnterEmailAddress", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string asking the user to enter the setup download link into a browser.
        '''</summary>
        Public ReadOnly Property PleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwVentsimComFilesVvsetupExe() As String
            Get
                Return ResourceManager.GetString("PleaseEnterTheFollowingLinkIntoYourBrowserHttpWwwVentsimComFilesVvsetupExe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please enter the password ....
        '''</summary>
        Public ReadOnly Property PleaseEnterThePassword() As String
            Get
                Return ResourceManager.GetString("PleaseEnterThePassword", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please enter unique name ....
        '''</summary>
        Public ReadOnly Property PleaseEnterUniqueName() As String
            Get
                Return ResourceManager.GetString("PleaseEnterUniqueName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please restart Ventsim after it closes. ... .
        '''</summary>
        Public ReadOnly Property PleaseRestartVentsimAfterItCloses() As String
            Get
                Return ResourceManager.GetString("PleaseRestartVentsimAfterItCloses", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please run the 32 bit Ventsim Visual version ....
        '''</summary>
        Public ReadOnly Property PleaseRunThe32BitVentsimVisualVersion() As String
            Get
                Return ResourceManager.GetString("PleaseRunThe32BitVentsimVisualVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select a fan first ....
        '''</summary>
        Public ReadOnly Property PleaseSelectAFanFirst() As String
            Get
                Return ResourceManager.GetString("PleaseSelectAFanFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select a fan first .....
        '''</summary>
        Public ReadOnly Property PleaseSelectAFanFirst1() As String
            Get
                Return ResourceManager.GetString("PleaseSelectAFanFirst1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select airway first ....
        '''</summary>
        Public ReadOnly Property PleaseSelectAirwayFirst() As String
            Get
                Return ResourceManager.GetString("PleaseSelectAirwayFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select more than one element to perform this command ....
        '''</summary>
        Public ReadOnly Property PleaseSelectMoreThanOneElement() As String
            Get
                Return ResourceManager.GetString("PleaseSelectMoreThanOneElement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select only one target airway ....
        '''</summary>
        Public ReadOnly Property PleaseSelectOnlyOneTargetAirway() As String
            Get
                Return ResourceManager.GetString("PleaseSelectOnlyOneTargetAirway", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select the conveyor first ....
        '''</summary>
        Public ReadOnly Property PleaseSelectTheConveyorFirst() As String
            Get
                Return ResourceManager.GetString("PleaseSelectTheConveyorFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select the duct first ....
        '''</summary>
        Public ReadOnly Property PleaseSelectTheDuctFirst() As String
            Get
                Return ResourceManager.GetString("PleaseSelectTheDuctFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please select the waterway first ....
        '''</summary>
        Public ReadOnly Property PleaseSelectTheWaterwayFirst() As String
            Get
                Return ResourceManager.GetString("PleaseSelectTheWaterwayFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please try a smaller selection....
        '''</summary>
        Public ReadOnly Property PleaseTryASmallerSelection() As String
            Get
                Return ResourceManager.GetString("PleaseTryASmallerSelection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please wait ....
        '''</summary>
        Public ReadOnly Property PleaseWait() As String
            Get
                Return ResourceManager.GetString("PleaseWait", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please wait for simulation to finish cancelling ....
        '''</summary>
        Public ReadOnly Property PleaseWaitForSimulationToFinishCancelling() As String
            Get
                Return ResourceManager.GetString("PleaseWaitForSimulationToFinishCancelling", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to P Loss = .
        '''</summary>
        Public ReadOnly Property PLoss() As String
            Get
                Return ResourceManager.GetString("PLoss", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Enteres heat source in the form of a single point.
        '''</summary>
        Public ReadOnly Property Point_DieselEngineTooltip() As String
            Get
                Return ResourceManager.GetString("Point_DieselEngineTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Represents electrical powered heat source in the form of a single point.
        '''</summary>
        Public ReadOnly Property Point_ElectricVehicleTooltip() As String
            Get
                Return ResourceManager.GetString("Point_ElectricVehicleTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Enters latent heat in the form of a single point.
        '''</summary>
        Public ReadOnly Property Point_HeatLatentTooltip() As String
            Get
                Return ResourceManager.GetString("Point_HeatLatentTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Enters sensible heat in the form of a single point.
        '''</summary>
        Public ReadOnly Property Point_HeatSensibleTooltip() As String
            Get
                Return ResourceManager.GetString("Point_HeatSensibleTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Enters moisture in the form of a single point.
        '''</summary>
        Public ReadOnly Property Point_MoistureTooltip() As String
            Get
                Return ResourceManager.GetString("Point_MoistureTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Enters refrigeration/negative sensible heat.
        '''</summary>
        Public ReadOnly Property Point_RefrigerationTooltip() As String
            Get
                Return ResourceManager.GetString("Point_RefrigerationTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Burn (Moisture).
        '''</summary>
        Public ReadOnly Property PointBurn() As String
            Get
                Return ResourceManager.GetString("PointBurn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Diesel Power.
        '''</summary>
        Public ReadOnly Property PointDieselPower() As String
            Get
                Return ResourceManager.GetString("PointDieselPower", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Latent Heat.
        '''</summary>
        Public ReadOnly Property PointLatentHeat() As String
            Get
                Return ResourceManager.GetString("PointLatentHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Moisture.
        '''</summary>
        Public ReadOnly Property PointMoisture() As String
            Get
                Return ResourceManager.GetString("PointMoisture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point of Focus Cursor.
        '''</summary>
        Public ReadOnly Property PointOfFocusCursor() As String
            Get
                Return ResourceManager.GetString("PointOfFocusCursor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Sensible Heat.
        '''</summary>
        Public ReadOnly Property PointSensibleHeat() As String
            Get
                Return ResourceManager.GetString("PointSensibleHeat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Point Source.
        '''</summary>
        Public ReadOnly Property PointSource() As String
            Get
                Return ResourceManager.GetString("PointSource", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Polish Caution.
        '''</summary>
        Public ReadOnly Property PolishCaution() As String
            Get
                Return ResourceManager.GetString("PolishCaution", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Polypropylene.
        '''</summary>
        Public ReadOnly Property Polypropylene() As String
            Get
                Return ResourceManager.GetString("Polypropylene", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Position.
        '''</summary>
        Public ReadOnly Property Position() As String
            Get
                Return ResourceManager.GetString("Position", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Possible Meshing Problems.
        '''</summary>
        Public ReadOnly Property PossibleMeshingProblems() As String
            Get
                Return ResourceManager.GetString("PossibleMeshingProblems", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Potential Savings.
        '''</summary>
        Public ReadOnly Property PotentialSavings() As String
            Get
                Return ResourceManager.GetString("PotentialSavings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power.
        '''</summary>
        Public ReadOnly Property Power() As String
            Get
                Return ResourceManager.GetString("Power", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power:.
        '''</summary>
        Public ReadOnly Property Power1() As String
            Get
                Return ResourceManager.GetString("Power1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Capacity.
        '''</summary>
        Public ReadOnly Property PowerCapacity() As String
            Get
                Return ResourceManager.GetString("PowerCapacity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power cost.
        '''</summary>
        Public ReadOnly Property PowerCost() As String
            Get
                Return ResourceManager.GetString("PowerCost", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Cost.
        '''</summary>
        Public ReadOnly Property PowerCost1() As String
            Get
                Return ResourceManager.GetString("PowerCost1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Cost /hour.
        '''</summary>
        Public ReadOnly Property PowerCostHourly() As String
            Get
                Return ResourceManager.GetString("PowerCostHourly", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Cost of Friction.
        '''</summary>
        Public ReadOnly Property PowerCostOfFriction() As String
            Get
                Return ResourceManager.GetString("PowerCostOfFriction", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Cost/m/.
        '''</summary>
        Public ReadOnly Property PowerCostPerUnitLength() As String
            Get
                Return ResourceManager.GetString("PowerCostPerUnitLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Cost /year.
        '''</summary>
        Public ReadOnly Property PowerCostYearly() As String
            Get
                Return ResourceManager.GetString("PowerCostYearly", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Input.
        '''</summary>
        Public ReadOnly Property PowerInput() As String
            Get
                Return ResourceManager.GetString("PowerInput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Motor.
        '''</summary>
        Public ReadOnly Property PowerMotor() As String
            Get
                Return ResourceManager.GetString("PowerMotor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Output.
        '''</summary>
        Public ReadOnly Property PowerOutput() As String
            Get
                Return ResourceManager.GetString("PowerOutput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power (P).
        '''</summary>
        Public ReadOnly Property PowerP() As String
            Get
                Return ResourceManager.GetString("PowerP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power Savings.
        '''</summary>
        Public ReadOnly Property PowerSavings() As String
            Get
                Return ResourceManager.GetString("PowerSavings", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Sets the default power to be used for refrigeration units.
        '''</summary>
        Public ReadOnly Property PowerTooltip() As String
            Get
                Return ResourceManager.GetString("PowerTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Power / unit length.
        '''</summary>
        Public ReadOnly Property PowerUnitLength() As String
            Get
                Return ResourceManager.GetString("PowerUnitLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PQ_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PQ_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PQ1_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PQ1_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Public ReadOnly Property PQL_2024_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PQL_2024_512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to PQ Length.
        '''</summary>
        Public ReadOnly Property PQLength() As String
            Get
                Return ResourceManager.GetString("PQLength", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to PQ Survey.
        '''</summary>
        Public ReadOnly Property PQSurvey() As String
            Get
                Return ResourceManager.GetString("PQSurvey", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preferred Escape No Thoroughfare Conflict.
        '''</summary>
        Public ReadOnly Property PreferredEscapeNoThoroughfareConflict() As String
            Get
                Return ResourceManager.GetString("PreferredEscapeNoThoroughfareConflict", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preferred Escape Route.
        '''</summary>
        Public ReadOnly Property PreferredEscapeRoute() As String
            Get
                Return ResourceManager.GetString("PreferredEscapeRoute", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Set this airway as the preferred egress mode, or directions, through the mine. Once this is set to true it cannot be set to true on any antiparallel airway..
        '''</summary>
        Public ReadOnly Property PreferredEscapeRouteTooltip() As String
            Get
                Return ResourceManager.GetString("PreferredEscapeRouteTooltip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset.
        '''</summary>
        Public ReadOnly Property Preset() As String
            Get
                Return ResourceManager.GetString("Preset", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset also found on the following activity tracks ....
        '''</summary>
        Public ReadOnly Property PresetAlsoFoundOnTheFollowingActivityTracks() As String
            Get
                Return ResourceManager.GetString("PresetAlsoFoundOnTheFollowingActivityTracks", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Average Blasted.
        '''</summary>
        Public ReadOnly Property presetAverageBlasted() As String
            Get
                Return ResourceManager.GetString("presetAverageBlasted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to preset Background Colours.
        '''</summary>
        Public ReadOnly Property PresetBackgroundColours() As String
            Get
                Return ResourceManager.GetString("PresetBackgroundColours", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Booster Fan.
        '''</summary>
        Public ReadOnly Property presetBoosterFan() As String
            Get
                Return ResourceManager.GetString("presetBoosterFan", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to A bartition between two ventilation districts with communicating ventilation conditions, that reduces mainstream airflow by at least 50%. The flow direction is defined by a checkpoint..
        '''</summary>
        Public ReadOnly Property presetBrattice() As String
            Get
                Return ResourceManager.GetString("presetBrattice", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Coal.
        '''</summary>
        Public ReadOnly Property presetCoal() As String
            Get
                Return ResourceManager.GetString("presetCoal", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Concrete Lined Airway.
        '''</summary>
        Public ReadOnly Property presetConcreteLinedAirway() As String
            Get
                Return ResourceManager.GetString("presetConcreteLinedAirway", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Concrte Shaft Sets.
        '''</summary>
        Public ReadOnly Property presetConcreteShaftSets() As String
            Get
                Return ResourceManager.GetString("presetConcreteShaftSets", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Concrete Wall.
        '''</summary>
        Public ReadOnly Property presetConcreteWall() As String
            Get
                Return ResourceManager.GetString("presetConcreteWall", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Conveyor Linear 350 kW/m.
        '''</summary>
        Public ReadOnly Property presetConveyorLinear350WM() As String
            Get
                Return ResourceManager.GetString("presetConveyorLinear350WM", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Crusher Station 500kW Electric.
        '''</summary>
        Public ReadOnly Property presetCrusherStation500kWElectric() As String
            Get
                Return ResourceManager.GetString("presetCrusherStation500kWElectric", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Preset Diesel Truck 350kW 50%% Radiation.
        '''</summary>
        Public ReadOnly Property presetDieselTruck350kW50() As String
            Get
                Return ResourceManager.GetString("presetDieselTruck350kW50", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
