''' <summary>
''' Holds the app-wide on/off state of display elements: icon kinds, text labels, section and room
''' render styles, layers and ribbon toggles. IconSet and IconReset switch the same seventeen icon
''' flags together, from nodeT through ReferencesT, to all True or all False. Text, section, level,
''' layer and window-only flags are left unchanged by both. Serializable lets a formatter that
''' honours the attribute save all fields, including the hidden backing fields of the
''' auto-properties.
''' </summary>
<Serializable()>
Public Class displayGlobalStructure

    ' ICONS
    Public nodeT As Boolean
    Public trackT As Boolean
    Public arrowsT As Boolean
    Public gridT As Boolean
    Public iconContaminantT As Boolean
    Public iconradonT As Boolean
    Public iconPQSurveyT As Boolean
    Public iconNotesT As Boolean
    Public iconFanT As Boolean
    ''' <summary>
    ''' Unlike its neighbours, it has no T suffix, but IconSet and IconReset still treat it as one
    ''' of the icon group.
    ''' </summary>
    Public fence As Boolean
    Public iconGasT As Boolean
    Public iconHeatT As Boolean
    Public iconOrificeT As Boolean
    Public iconOtherT As Boolean
    Public iconResistanceT As Boolean
    Public iconShockT As Boolean
    Public ReferencesT As Boolean

    ' Levels
    Public AllLevelsT As Boolean

    ' Text
    Public textDataT As Boolean
    Public textNodeT As Boolean
    Public textGridT As Boolean
    Public textBoxLogT As Boolean
    Public textBoxLiveT As Boolean
    Public textBoxDataT As Boolean
    Public textBoxMessageT As Boolean
    Public textAirwayNameT As Boolean
    Public textAirwayNoteT As Boolean

    ' Sections
    Public solidT As Boolean
    Public wireT As Boolean
    Public SolidRoomsT As Boolean
    Public WireRoomsT As Boolean
    Public FloorPlanRoomsT As Boolean
    Public TransparentRoomsT As Boolean

    Public LayersPT As Boolean
    Public LayersST As Boolean

    Public airTypeT As Boolean

    ' RibbonMenu
    Public LevelsT As Boolean
    Public ZeroFlow As Boolean

    Public Excluded As Boolean

    ' window only State        (maintained only in window/section of use)
    Public guide3D As Boolean
    Public opaque As Boolean
    Public background As Boolean
    Public section As Boolean
    Public menuExclude As Boolean

    ''' <summary>
    ''' The mirror of IconReset. Any new icon flag must be added to both, or showing and hiding all
    ''' icons will disagree.
    ''' </summary>
    Public Sub IconSet()
        nodeT = True
        trackT = True
        arrowsT = True
        gridT = True

        iconContaminantT = True
        iconFanT = True
        iconradonT = True
        iconPQSurveyT = True
        iconNotesT = True
        fence = True
        iconGasT = True
        iconHeatT = True
        iconOrificeT = True
        iconOtherT = True
        iconResistanceT = True
        iconShockT = True
        ReferencesT = True
    End Sub

    Public Sub IconReset()
        nodeT = False
        trackT = False
        arrowsT = False
        gridT = False

        iconContaminantT = False
        iconFanT = False
        iconradonT = False
        iconPQSurveyT = False
        iconNotesT = False
        fence = False
        iconGasT = False
        iconHeatT = False
        iconOrificeT = False
        iconOtherT = False
        iconResistanceT = False
        iconShockT = False
        ReferencesT = False
    End Sub

#Region "2-state RibbonItems"
    Public Property verticalLock As Boolean = True
    ''' <summary>
    ''' Nothing on an Int32 is 0, so lockState starts at 0.
    ''' </summary>
    Public Property lockState As Int32 = Nothing       ' was bool toggle
    Public Property menuLockTargetR As Boolean = True
    Public Property menuInterceptR As Boolean = True
    Public Property menuSelectTransparencyR As Boolean = True
    Public Property menuReferenceLockR As Boolean = True
    Public Property menuNoFlowR As Boolean = True
    ''' <summary>
    ''' Starts at 0, which the trailing note lists as centre. Values 1 and 2 select the other
    ''' positions named there.
    ''' </summary>
    Public Property menuDataPos As Int32 = Nothing                    ' was bool toggle (0=centre,1=top but  2 = position.data
#End Region

End Class
