' Exposes a set of mining cost values, per area and per metre for Horiz, Vert and Shaft, as
' property-grid entries persisted through App_Globals.AppGlobal settings. Every cost is held as a
' string, so text typed in the grid goes straight to SaveSetting without numeric checks. Each
' getter's fallback matches its DefaultValue. RESETME and CALCULATOR are auto-properties that live
' only on the instance and are not saved.
Imports System.ComponentModel
Imports ZalnorexGraphicTypeConverter.NewConverters

'===========================================================================================
Namespace GlobalizedPropertyGrid
    ''' <summary>
    ''' Uses the same class-level converter and GlobalizedObject base as clsSimDynamic.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimMining
        Inherits GlobalizedObject

        ''' <summary>
        ''' The constructor is empty; values are read from the settings store on each property get.
        ''' </summary>
        Sub New()

        End Sub
        <Category("Mining")>
        <Description("CostPerAreaHoriz")>
        <DefaultValue("130")>
        <Browsable(True)>
        Public Property CostPerAreaHoriz As String
            Get
                ' The key matches the property name, and the fallback "130" equals the
                ' DefaultValue, so an unsaved entry shows as default.
                Return App_Globals.AppGlobal.GetSetting("CostPerAreaHoriz", "130")
            End Get
            Set(ByVal value As String)
                App_Globals.AppGlobal.SaveSetting("CostPerAreaHoriz", value)
            End Set
        End Property
        <Browsable(True)>
        <Category("Mining")>
        <Description("CostPerMetreHoriz")>
        <DefaultValue("800")>
        Public Property CostPerMetreHoriz As String
            Get
                Return App_Globals.AppGlobal.GetSetting("CostPerMetreHoriz", "800")
            End Get
            Set(ByVal value As String)
                App_Globals.AppGlobal.SaveSetting("CostPerMetreHoriz", value)
            End Set
        End Property
        <DefaultValue("0")>
        <Browsable(True)>
        <Category("Mining")>
        <Description("CostPerAreaVert")>
        Public Property CostPerAreaVert As String
            Get
                ' Both Vert entries use "0" for the attribute and the fallback alike.
                Return App_Globals.AppGlobal.GetSetting("CostPerAreaVert", "0")
            End Get
            Set(ByVal value As String)
                App_Globals.AppGlobal.SaveSetting("CostPerAreaVert", value)
            End Set
        End Property
        <Description("CostPerMetreVert")>
        <DefaultValue("0")>
        <Browsable(True)>
        <Category("Mining")>
        Public Property CostPerMetreVert As String
            Get
                Return App_Globals.AppGlobal.GetSetting("CostPerMetreVert", "0")
            End Get
            Set(ByVal value As String)
                App_Globals.AppGlobal.SaveSetting("CostPerMetreVert", value)
            End Set
        End Property
        <Category("Mining")>
        <DefaultValue("250")>
        <Description("CostPerAreaShaft")>
        <Browsable(True)>
        Public Property CostPerAreaShaft As String
            Get
                ' The cost properties in this class all follow one pattern, with the key equal to
                ' the property name; keep the getter key, the setter key and the DefaultValue in
                ' step when editing one.
                Return App_Globals.AppGlobal.GetSetting("CostPerAreaShaft", "250")
            End Get
            Set(ByVal value As String)
                App_Globals.AppGlobal.SaveSetting("CostPerAreaShaft", value)
            End Set
        End Property
        <Category("Mining")>
        <DefaultValue("1600")>
        <Browsable(True)>
        <Description("CostPerMetreShaft")>
        Public Property CostPerMetreShaft As String
            Get
                Return App_Globals.AppGlobal.GetSetting("CostPerMetreShaft", "1600")
            End Get
            Set(ByVal value As String)
                App_Globals.AppGlobal.SaveSetting("CostPerMetreShaft", value)
            End Set
        End Property

        ''' <summary>
        ''' Auto-property with no settings key: it resets to False on every new instance and is not
        ''' saved.
        ''' </summary>
        <Browsable(True)>
        <Description("RESETME")>
        <DefaultValue(False)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME As Boolean
        ''' <summary>
        ''' Like RESETME, this property has no Category, so the grid places both under its default
        ''' group.
        ''' </summary>
        <DefaultValue(False)>
        <Browsable(True)>
        <TypeConverter(GetType(YesNoTypeConverter))>
        <Description("CALCULATOR")>
        Public Property CALCULATOR As Boolean


    End Class

End Namespace
