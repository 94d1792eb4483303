Imports VentsimObjects
Imports VentsimData
Imports VentsimGraph

''' <summary>
''' Fills its info tab through UpdateInfo. UpdateInfo reads one simulation object and one data index
''' for the Room it is given, then passes that index to roomInfoEditControl. RoomIndices can hold
''' several rooms, but UpdateInfo works only on the single Room argument. It does not read or write
''' RoomIndices, roomIndex or the r0 field, so a caller that relies on those must set them itself.
''' </summary>
Public Class dlgEditRoom
    ''' <summary>
    ''' Indices of the rooms this dialog edits. The dialog can act on several rooms at once.
    ''' </summary>
    Public RoomIndices() As Integer

    Private RoomIndexK As Long

    Private roomIndex As Integer
    ''' <summary>
    ''' UpdateInfo declares a local r0 that hides this field, so the field is not assigned there.
    ''' </summary>
    Private r0 As Integer

    Private insert As Boolean
    Private ignoreChange As Boolean
    Private DataGridSelected As Boolean
    ''' <summary>
    ''' While this is True, SetStage returns before doing anything. Set it before a batch of stage
    ''' updates that should not feed back into SetStage, and clear it afterwards. If it is left
    ''' True, every later SetStage call is skipped.
    ''' </summary>
    Private stageChange As Boolean
    Private gasChange As Boolean

    ''' <summary>
    ''' Each EditField below pairs with a Value property of the same type and a write-only Color
    ''' property in the properties region. Keep the field's type and the property's type the same
    ''' when adding or changing one.
    ''' </summary>
    Private ObjectChanged As EditField(Of String)
    ''' <summary>
    ''' Double, like TotalHeatSource and MetabolicRateS. HkwuValue and RoomEditValues.Hkwu use the
    ''' same type, and it has no AsDouble setter because the value is already a Double.
    ''' </summary>
    Private Hkwu As EditField(Of Double)
    Private TotalHeatSource As EditField(Of Double)
    ''' <summary>
    ''' Double, whereas MetabolicRateL further down is Single. The two are not interchangeable, so a
    ''' value copied from one to the other changes type and, going to Single, keeps only about 7
    ''' significant digits.
    ''' </summary>
    Private MetabolicRateS As EditField(Of Double)
    ''' <summary>
    ''' One of only four Single fields with an AsDouble setter; the others are rse, rsl and Nst. The
    ''' rest of the Single fields have only Value and Color.
    ''' </summary>
    Private ContaminantSource As EditField(Of Single)
    ''' <summary>
    ''' Short, so it holds whole numbers from -32768 to 32767 only. DustDensity, Dust and
    ''' DynamicConc are the Short fields that have an AsDouble setter.
    ''' </summary>
    Private DustDensity As EditField(Of Short)
    Private Dust As EditField(Of Short)
    Private DynamicConc As EditField(Of Short)
    Private GasSource As EditField(Of Boolean)
    ''' <summary>
    ''' Short like the dust fields, but there is no GasCAsDouble property, only GasCValue and
    ''' GasCColor. The property and the RoomEditValues member capitalise the name as GasC.
    ''' </summary>
    Private gasC As EditField(Of Short)
    ''' <summary>
    ''' The lower-case name becomes Rse in RseValue, RseAsDouble, RseColor and RoomEditValues.Rse.
    ''' The same holds for rsl below.
    ''' </summary>
    Private rse As EditField(Of Single)
    Private rsl As EditField(Of Single)
    Private Nst As EditField(Of Single)
    ''' <summary>
    ''' Integer, as are Activity, FireEvent and ExtendedData. None of the Integer fields has an
    ''' AsDouble setter.
    ''' </summary>
    Private NumberOfPeople As EditField(Of Integer)
    Private Activity As EditField(Of Integer)
    ''' <summary>
    ''' GHeight, Sgr, SgrL2, MetabolicRateL, SgrL, TempFixed, RHFixed and ReleaseDelay are Single
    ''' but have no AsDouble setter. A Double reaching them through their Value property is narrowed
    ''' by the usual Single conversion.
    ''' </summary>
    Private GHeight As EditField(Of Single)
    Private Sgr As EditField(Of Single)
    Private SgrL2 As EditField(Of Single)
    Private MetabolicRateL As EditField(Of Single)
    Private ReportSmoke As EditField(Of Boolean)
    Private SgrL As EditField(Of Single)
    Private TempFixed As EditField(Of Single)
    Private FireEvent As EditField(Of Integer)
    Private RHFixed As EditField(Of Single)
    Private ReleaseDelay As EditField(Of Single)
    Private ReportFresh As EditField(Of Boolean)
    ''' <summary>
    ''' Short with no AsDouble setter. It sits before SmokeType and SmokeTime here but after them in
    ''' the properties region and in RoomEditValues, so match by name, not by position, when
    ''' comparing the lists.
    ''' </summary>
    Private HeatPreset As EditField(Of Short)
    Private SmokeType As EditField(Of Boolean)
    Private SmokeTime As EditField(Of Boolean)
    ''' <summary>
    ''' Lower-case field name; its property is SetFromTypeValue and its RoomEditValues member is
    ''' SetFromType.
    ''' </summary>
    Private setFromType As EditField(Of Boolean)
    Private DynamicMonitor As EditField(Of Boolean)
    ''' <summary>
    ''' Last EditField in the list. ExtendedDataValue, ExtendedDataColor and
    ''' RoomEditValues.ExtendedData are also the last entries of their lists.
    ''' </summary>
    Private ExtendedData As EditField(Of Integer)

    Private Sub HeatSource_Validated(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Needs a room that is not Nothing and a simulation from ActiveOrRunningGenericSimulation that
    ''' is not Nothing. Otherwise CurrentDataIndex or GetRoomInfoValue throws NullReferenceException
    ''' before any box changes. From the Room itself it reads only the data index and ObjectName;
    ''' every figure shown comes from the simulation at that index. It fills the boxes in this
    ''' order: swatches, info text, index box, then the hosted control.
    ''' </summary>
    Public Sub UpdateInfo(ByVal room As Room)
        ' Read once so that every lookup below comes from the same simulation object.
        Dim activeOrRunningGenericSimulation = SimulationHelper.ActiveOrRunningGenericSimulation
        ' This local hides the class field r0. Every value on the info tab is keyed by this data
        ' index, not by the room object itself.
        Dim r0 = room.CurrentDataIndex()



        ' The 24 swatches are passed in order st1 to st24. Reordering the arguments changes which
        ' picture lands in which box.
        ThisDocument.GetPictures(st1, st2, st3, st4, st5, st6, st7, st8, st9,
                                 st10, st11, st12, st13, st14, st15, st16,
                                 st17, st18, st19, st20, st21, st22, st23, st24)


        'Info tab
        Dim InfoObject = activeOrRunningGenericSimulation.GetRoomInfoValue(r0)
        ' Overwrites whatever is in the name box on every call, including text the user has typed
        ' but not applied.
        txtName.Text = room.ObjectName
        ' CStr formats with the current culture, so the decimal separator follows the user's
        ' regional settings.
        txtInfoAirChange.Text = CStr(InfoObject.AirChange)
        ' Elevation comes from the simulation's current data for ZF, not from InfoObject.
        HZ1.Text = CStr(activeOrRunningGenericSimulation.GetCurrentDataValue(r0, Data.ZF))
        ' Plain CStr gives the full default string of the stored number, with no rounding or unit
        ' change. For example, 25.5 shows as 25.5. HDBOut and HWBOut below go through the S
        ' formatters instead.
        HDBIn.Text = CStr(InfoObject.DryBulb)
        HWBIn.Text = CStr(InfoObject.WetBulb)
        ' dq and P go through CStr as well. They get neither the temperature unit switch nor the
        ' KWperSecond switch used by the heat strings below.
        txtInfoQ.Text = CStr(InfoObject.dq)
        txtInfoP.Text = CStr(InfoObject.P)

        ' The temperature strings follow the document's metric or imperial setting. The raw
        ' DryBulb and WetBulb inputs above are shown unconverted.
        HDBOut.Text = InfoObject.DryBulbS(ThisDocument.MetricTemperatures)
        HWBOut.Text = InfoObject.WetBulbS(ThisDocument.MetricTemperatures)
        ' RH is the only box in this output group filled with CStr instead of an S formatter. It
        ' takes no document setting into account.
        HRHOut.Text = CStr(InfoObject.RH)
        ' SensibleHeatS, LatentHeatS and TotalPowerS take the same four arguments in the same
        ' order. If the formatter signature changes, all three lines need the same edit, or the
        ' three boxes stop agreeing in units.
        HSSOut.Text = InfoObject.SensibleHeatS("", "", False, ThisDocument.KWperSecond) ' conversion and units taken care of by caller
        HSLOut.Text = InfoObject.LatentHeatS("", "", False, ThisDocument.KWperSecond) ' conversion and units taken care of by caller
        txtTotalPower.Text = InfoObject.TotalPowerS("", "", False, ThisDocument.KWperSecond) ' conversion and units taken care of by caller


        ' The designer creates this box hidden. It is shown and locked here every time the info is
        ' refreshed.
        txtIndexMain.Visible = True
        ' With ReadOnly set, the user can select and copy the index but not type into it. Code can
        ' still assign Text, which the next line does.
        txtIndexMain.ReadOnly = True

        ' Shows the simulation data index. This is not the room's position in RoomIndices.
        txtIndexMain.Text = CStr(r0)

        ' Runs after the text fields are filled, so the hosted control is refreshed with the same
        ' data index.
        Me.roomInfoEditControl.UpdateControl(r0)
    End Sub

    Private Sub SelectModelsInStage()

    End Sub

    Private Sub SelectModelIfInStage()

    End Sub

    Private Sub UpdateStageList()

    End Sub

    Private Sub ClearStageSelection()

    End Sub

    ''' <summary>
    ''' Returns True for every stageIndex, including negative or out-of-range values, so a caller
    ''' that branches on it always takes the "in stage" path.
    ''' </summary>
    Public Function IsInStage(ByVal stageIndex As Integer) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' With stageChange False, the body that follows makes no use of stageNumber or Include. Only
    ''' the guard line has any effect.
    ''' </summary>
    Public Sub SetStage(ByVal stageNumber As Integer, ByVal Include As Boolean)
        If stageChange Then Return
    End Sub

    Private Sub ImageBrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PrimaryLayerCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#Region " Outline List "

    ''' <summary>
    ''' Returns True whatever the outline, so any check that rejects self-intersecting outlines by
    ''' calling it never rejects one.
    ''' </summary>
    Public Function IsSimplePolygon() As Boolean
        Return True
    End Function

    Private Sub pctOutline_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Do Nothing
    End Sub

#End Region

#Region " Data Points grid "
    Private Sub Seconds4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    'Event handler for the Points CellValueChanged of the PointsGrid
    Private Sub PointsGrid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

#End Region

#Region " Room Height Themes "
    Private Sub ValueCheck_GotFocus(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

    Private Sub SecondaryLayerCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub cmdPrimaryLayer_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub cmdSecondaryLayer_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub cmdAirType_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub cmdRoomActivity_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub cmbRoomActivity_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CmdHeat2_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub cmbHeatPreset_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub chkHeatActive_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub HeatPresetSet(ByVal index As Integer)

    End Sub

    Private Sub RoomActivitySet(ByVal index As Integer)

    End Sub

    Private Sub chkSmokeRel_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

    Private Sub DataGridGas_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)

    End Sub

#Region " Gas Grid "

    Public Sub GasInitialise(ByVal initialSelect As Integer)


    End Sub


    Public Sub GasTableClear()


    End Sub

    Public Sub GasTablePreset(ByVal presetItem As Integer)


    End Sub

    Private Sub cmdGas2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub txtMOUT_GotFocus(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs)

    End Sub

    Public Sub GasSet(ByVal index As Integer)

    End Sub


#End Region

#Region " Events "
    Private Sub cmdHeatEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub VentFireRadioButton_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

    Private Sub EventList_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs)

    End Sub

    Public Sub VentFireOnOff()

    End Sub

    Private Sub btnAddVentfire_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub btnDeleteVentFire_Click(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

    Private Sub DeleteEvent(ByVal index As Integer)

    End Sub

    Private Sub EditFire(ByVal sender As Object, ByVal e As EventArgs, Optional ByVal eventIndex As Integer = -1)

    End Sub

    Private Sub CmdExtended_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AirTypeCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Insert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HRHOut_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DS(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Do Nothing
    End Sub

    Private Sub ListEvent_GotFocus(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub HDBOut_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub lblPic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub lblPic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub GasType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub OnObjectChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

#End Region

#Region "properties"

    ''' <summary>
    ''' Each EditField above has a Value property typed like the field and a write-only Color
    ''' setter. Single- and Short-typed fields also have a write-only AsDouble setter that takes a
    ''' Double.
    ''' </summary>
    Private Property ObjectChangedValue As String
        Get
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Write-only, so the colour cannot be read back through this property. Code that needs to
    ''' compare against the current colour must keep its own copy. Every Color and AsDouble property
    ''' in this region follows the same rule.
    ''' </summary>
    Private WriteOnly Property ObjectChangedColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    ''' <summary>
    ''' Same Double type as the Hkwu field. Changing one without the other makes assignments between
    ''' them widen or narrow silently under Option Strict Off, or fail to compile under Option
    ''' Strict On.
    ''' </summary>
    Private Property HkwuValue As Double
        Get
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property HkwuColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property TotalHeatSourceValue As Double
        Get
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property TotalHeatSourceColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property MetabolicRateSValue As Double
        Get
        End Get
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property MetabolicRateSColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property ContaminantSourceValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Accepts a Double, while ContaminantSourceValue is Single. Narrowing to Single keeps about 7
    ''' significant digits, so CSng(0.123456789) gives about 0.1234568.
    ''' </summary>
    Private WriteOnly Property ContaminantSourceAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property ContaminantSourceColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property DustDensityValue As Short
        Get
        End Get
        Set(ByVal value As Short)
        End Set
    End Property

    ''' <summary>
    ''' Takes a Double for a Short field. If narrowed with CShort, the value rounds to nearest with
    ''' ties to even: 2.5 becomes 2 and 3.5 becomes 4. Values outside -32768 to 32767 raise
    ''' OverflowException.
    ''' </summary>
    Private WriteOnly Property DustDensityAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property DustDensityColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property DustValue As Short
        Get
        End Get
        Set(ByVal value As Short)
        End Set
    End Property

    Private WriteOnly Property DustAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property DustColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property DynamicConcValue As Short
        Get
        End Get
        Set(ByVal value As Short)
        End Set
    End Property

    Private WriteOnly Property DynamicConcAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property DynamicConcColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property GasSourceValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property GasSourceColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    ''' <summary>
    ''' No GasCAsDouble property follows, unlike the other Short properties above. A Double value
    ''' for this field has to be narrowed to Short by the caller.
    ''' </summary>
    Private Property GasCValue As Short
        Get
        End Get
        Set(ByVal value As Short)
        End Set
    End Property

    Private WriteOnly Property GasCColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property RseValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    ''' <summary>
    ''' Same Double-to-Single pairing as ContaminantSourceAsDouble; RslAsDouble and NstAsDouble
    ''' below follow the same pattern.
    ''' </summary>
    Private WriteOnly Property RseAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property RseColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property RslValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property RslAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property RslColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property NstValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property NstAsDouble As Double
        Set(ByVal value As Double)
        End Set
    End Property

    Private WriteOnly Property NstColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property NumberOfPeopleValue As Integer
        Get
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    Private WriteOnly Property NumberOfPeopleColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property ActivityValue As Integer
        Get
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    Private WriteOnly Property ActivityColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    ''' <summary>
    ''' First of the Single properties with no AsDouble partner. For example, passing 1.23456789 as
    ''' a Double here narrows to about 1.234568.
    ''' </summary>
    Private Property GHeightValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property GHeightColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property SgrValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property SgrColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property SgrL2Value As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property SgrL2Color As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property MetabolicRateLValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property MetabolicRateLColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property ReportSmokeValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property ReportSmokeColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property SgrLValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property SgrLColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property TempFixedValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property TempFixedColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property FireEventValue As Integer
        Get
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    Private WriteOnly Property FireEventColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property RHFixedValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property RHFixedColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property ReleaseDelayValue As Single
        Get
        End Get
        Set(ByVal value As Single)
        End Set
    End Property

    Private WriteOnly Property ReleaseDelayColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property ReportFreshValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property ReportFreshColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property SmokeTypeValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property SmokeTypeColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property SmokeTimeValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property SmokeTimeColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    ''' <summary>
    ''' Appears after SmokeType and SmokeTime in this region even though its field is declared
    ''' before them. RoomEditValues follows this region's order, not the field order.
    ''' </summary>
    Private Property HeatPresetValue As Short
        Get
        End Get
        Set(ByVal value As Short)
        End Set
    End Property

    Private WriteOnly Property HeatPresetColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    ''' <summary>
    ''' Name capitalised from the field setFromType. VB names are case-insensitive, but keeping the
    ''' spelling consistent makes the pairs easier to find by search.
    ''' </summary>
    Private Property SetFromTypeValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property SetFromTypeColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property DynamicMonitorValue As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Private WriteOnly Property DynamicMonitorColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

    Private Property ExtendedDataValue As Integer
        Get
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    ''' <summary>
    ''' Closes the list of Value and Color pairs. A new EditField needs its pair added here and a
    ''' matching property in RoomEditValues.
    ''' </summary>
    Private WriteOnly Property ExtendedDataColor As Color
        Set(ByVal value As Color)
        End Set
    End Property

#End Region

    ''' <summary>
    ''' One property per EditField member of the dialog, with the same names and types. Keep the two
    ''' lists aligned when a field is added or removed.
    ''' </summary>
    Friend NotInheritable Class RoomEditValues

        ''' <summary>
        ''' Declaring this constructor removes the implicit parameterless New, so every New
        ''' RoomEditValues call must pass a source argument. The class is NotInheritable, so no
        ''' subclass can add another constructor.
        ''' </summary>
        Public Sub New(ByVal source As RoomEditValues)
        End Sub

        ''' <summary>
        ''' Friend members are visible across the assembly. Inside this nested class, a bare name
        ''' such as ObjectChanged resolves to this property first, not to the dialog's field of the
        ''' same name; reaching the field needs a dialog instance.
        ''' </summary>
        Friend Property ObjectChanged As String
            Get
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' Double to match the dialog's Hkwu field and HkwuValue. Copying between them needs no
        ''' conversion only while all three keep the same type.
        ''' </summary>
        Friend Property Hkwu As Double
            Get
            End Get
            Set(ByVal value As Double)
            End Set
        End Property

        Friend Property TotalHeatSource As Double
            Get
            End Get
            Set(ByVal value As Double)
            End Set
        End Property

        ''' <summary>
        ''' Double, unlike MetabolicRateL below, which is Single, matching the dialog's fields.
        ''' </summary>
        Friend Property MetabolicRateS As Double
            Get
            End Get
            Set(ByVal value As Double)
            End Set
        End Property

        Friend Property ContaminantSource As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        ''' <summary>
        ''' Short, like the dialog's DustDensity field. There is no AsDouble member in this class,
        ''' so a Double must be narrowed before assigning.
        ''' </summary>
        Friend Property DustDensity As Short
            Get
            End Get
            Set(ByVal value As Short)
            End Set
        End Property

        Friend Property Dust As Short
            Get
            End Get
            Set(ByVal value As Short)
            End Set
        End Property

        Friend Property DynamicConc As Short
            Get
            End Get
            Set(ByVal value As Short)
            End Set
        End Property

        Friend Property GasSource As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Capitalised GasC matches the dialog's GasCValue. Because VB is case-insensitive, gasC
        ''' inside this class also binds to this property.
        ''' </summary>
        Friend Property GasC As Short
            Get
            End Get
            Set(ByVal value As Short)
            End Set
        End Property

        Friend Property Rse As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property Rsl As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property Nst As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property NumberOfPeople As Integer
            Get
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        Friend Property Activity As Integer
            Get
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' Single like the dialog field; this class has no AsDouble counterparts for any member.
        ''' </summary>
        Friend Property GHeight As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property Sgr As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property SgrL2 As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property MetabolicRateL As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property ReportSmoke As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Friend Property SgrL As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property TempFixed As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property FireEvent As Integer
            Get
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        Friend Property RHFixed As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property ReleaseDelay As Single
            Get
            End Get
            Set(ByVal value As Single)
            End Set
        End Property

        Friend Property ReportFresh As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' SmokeType, SmokeTime and then HeatPreset follow the properties region's order, not the
        ''' order of the dialog's field declarations.
        ''' </summary>
        Friend Property SmokeType As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Friend Property SmokeTime As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Friend Property HeatPreset As Short
            Get
            End Get
            Set(ByVal value As Short)
            End Set
        End Property

        Friend Property SetFromType As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Friend Property DynamicMonitor As Boolean
            Get
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Last member. It lines up with the last EditField, ExtendedData, and its
        ''' ExtendedDataValue property, all typed Integer.
        ''' </summary>
        Friend Property ExtendedData As Integer
            Get
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

    End Class

End Class
