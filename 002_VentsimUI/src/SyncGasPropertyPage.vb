' Implements IVPropertyPage for the gas page of the airway property editor, keeping the
' AirwayProperties, PropertyGridControl and expanded-row dictionary it is given and returning them
' through the interface properties. It also exposes a gas-property list through GasFields and a
' public list of grid rows. GetPropertiesDefinition returns Nothing. The loading, tick-filling,
' saving, marking and change-handling methods have empty bodies, so none of them alters the page
' or the airways passed in.
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects
Imports VentsimObjects.Presets
Imports VentsimObjects.Presets.IPreset

Public Class SyncGasPropertyPage
    Implements IVPropertyPage

    ''' <summary>
    ''' Members are numbered from zero in declaration order. The twenty gases run from O2 at 7 to
    ''' H2O at 26, and their _Fixed twins run from O2_Fixed at 27 to H2O_Fixed at 46, each 20 above
    ''' its gas. AirflowQuantity is 47, and the _Volume members run from O2_Volume at 48 to
    ''' HCL_Volume at 66, each 41 above its gas. Inserting a member breaks these offsets.
    ''' </summary>
    Public Enum GasPropertyPage
        GasStatus
        GasMixturePreset
        UseLinearEmission
        LinearEmission
        UseInjectionRate
        InjectionRate
        MethaneAbatement
        O2
        CO2
        N2
        CO
        NO
        NO2
        NOx
        SO2
        CH4
        H2
        H2S
        NH3
        HCN
        DPM
        SIL
        DUST
        SMOKE
        HF
        HCL
        H2O
        O2_Fixed
        CO2_Fixed
        N2_Fixed
        CO_Fixed
        NO_Fixed
        NO2_Fixed
        NOx_Fixed
        SO2_Fixed
        CH4_Fixed
        H2_Fixed
        H2S_Fixed
        NH3_Fixed
        HCN_Fixed
        DPM_Fixed
        SIL_Fixed
        DUST_Fixed
        SMOKE_Fixed
        HF_Fixed
        HCL_Fixed
        H2O_Fixed
        AirflowQuantity
        O2_Volume
        CO2_Volume
        N2_Volume
        CO_Volume
        NO_Volume
        NO2_Volume
        NOx_Volume
        SO2_Volume
        CH4_Volume
        H2_Volume
        H2S_Volume
        NH3_Volume
        HCN_Volume
        DPM_Volume
        SIL_Volume
        DUST_Volume
        SMOKE_Volume
        HF_Volume
        HCL_Volume
    End Enum

    Private abstractProperties As AirwayProperties

    Private gridProperties As DevExpress.XtraVerticalGrid.PropertyGridControl

    ''' <summary>
    ''' Private list read through GasFields; it is Nothing unless assigned.
    ''' </summary>
    Private gasFieldList As List(Of GasProperty)

    Public Property AirwayProperties() As AirwayProperties Implements IVPropertyPage.AirwayProperties
        Set(value As AirwayProperties)
            abstractProperties = Value
        End Set

        Get
            Return abstractProperties
        End Get
    End Property
    Public Property PropertyGridControl() As DevExpress.XtraVerticalGrid.PropertyGridControl _
    Implements IVPropertyPage.PropertyGridControl
        Set(value As DevExpress.XtraVerticalGrid.PropertyGridControl)
            gridProperties = Value
        End Set

        Get
            Return gridProperties
        End Get
    End Property

    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection _
        Implements IVPropertyPage.GetPropertiesDefinition
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the field itself rather than a new list, so a caller that modifies the returned list
    ''' changes the page's own list.
    ''' </summary>
    Public ReadOnly Property GasFields As List(Of GasProperty)
        Get
            Return gasFieldList
        End Get
    End Property

    ''' <summary>
    ''' Public field, so any code can replace or alter it; it starts as Nothing.
    ''' </summary>
    Public listOfGasMultiRows As List(Of BaseRow)

    Private Sub LoadProperties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties

    End Sub

    Private Sub FillTickItems(propertiesGrid As PropertyGridAirwayPropertyCollection)

    End Sub

    ''' <summary>
    ''' gasRow is typed as a GasPropertyPage member, so which row it names depends on the enum
    ''' numbering above.
    ''' </summary>
    Private Sub AddGasTickItems(propertiesGrid As PropertyGridAirwayPropertyCollection, gasRow As GasPropertyPage,
                                firstTick As Double, secondTick As Double, thirdTick As Double)

    End Sub

    Dim listexpandedpropertiesForAirgas As Dictionary(Of String, Boolean)

    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties
    End Sub

    Public Sub LoadGas(ByRef properties As PropertyGridAirwayPropertyCollection, update As Boolean, presetIndex As Integer)

    End Sub

    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Set(value As Dictionary(Of String, Boolean))
            listexpandedpropertiesForAirgas = value
        End Set

        Get
            Return listexpandedpropertiesForAirgas
        End Get
    End Property

    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows

    End Sub
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
    End Sub

    Public Sub SavePropertiesToStages(ByRef airways As List(Of Airway))

    End Sub

    Private Sub completeGasStageSave(ByRef airways As List(Of Airway))

    End Sub

    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)
    End Sub

    ''' <summary>
    ''' Runs when certain properties are changed in the gas page.
    ''' </summary>
    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)
    End Sub

    ''' <summary>
    ''' Omitting the argument passes PresetType.None.
    ''' </summary>
    Public Sub UpdatePresetCollections(Optional presetType As PresetType = PresetType.None)
    End Sub
End Class
