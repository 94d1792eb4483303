' Shows the gas-related settings of the shared gSimEnvironment object in a property grid under the
' "Gas" category. Each property forwards its value directly to gSimEnvironment, with no validation
' and no recalculation. The RESETME trigger calls the same RESET method as the one on the
' environment grid.
Imports VentsimDatabase
Imports VentsimSimulation
Imports VentsimUI.GlobalizedPropertyGrid

Namespace GlobalizedPropertyGrid
''' <summary>
''' The instance holds no fields, so everything it edits lives in gSimEnvironment.
''' </summary>
<System.ComponentModel.TypeConverter(GetType(ConnectStringPropertiesConverter))>
Public Class clsSimGas
    Inherits GlobalizedObject

    Public sub New()
    End Sub

    <System.ComponentModel.DefaultValue(False),
     System.ComponentModel.Category("Gas"),
     System.ComponentModel.Description("UseGasDensities"),
     System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter))>
    Public Property UseGasDensities() As Boolean
        Get
            ' The flag is read from and written to gSimEnvironment directly.
            Return gSimEnvironment.gasDensities
        End Get
        Set(ByVal Value As Boolean)
            gSimEnvironment.gasDensities = Value
        End Set
    End Property

    <System.ComponentModel.Category("Gas"),
     System.ComponentModel.Description("DynamicDiffusion"),
     System.ComponentModel.DefaultValue("0")>
    Public Property DynamicDiffusion() As String
        Get
            ' The diffusion text is stored unchanged, with no numeric check.
            Return gSimEnvironment.gasDiffusion
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.gasDiffusion = Value
        End Set
    End Property

    <System.ComponentModel.Category("Gas"),
     System.ComponentModel.Description("DryAirGasBalance"),
     System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter)),
     System.ComponentModel.DefaultValue(True)>
    Public Property DryAirGasBalance() As Boolean
        Get
            Return gSimEnvironment.gasDryAirBalance
        End Get
        Set(ByVal Value As Boolean)
            gSimEnvironment.gasDryAirBalance = Value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(""),
     System.ComponentModel.Category("Gas"),
     System.ComponentModel.Description("CustomisableGasName_SIL")>
    Public Property CustomisableGasName_SIL() As String
        Get
            ' The default is an empty string, and any text, including an empty one, is stored as
            ' the gas name.
            Return gSimEnvironment.CustomisableGasNameSIL
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.CustomisableGasNameSIL = Value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(""),
     System.ComponentModel.Category("Gas"),
     System.ComponentModel.Description("CustomisableGasName_HCN")>
    Public Property CustomisableGasName_HCN() As String
        Get
            Return gSimEnvironment.CustomisableGasNameHCN
        End Get
        Set(ByVal Value As String)
            gSimEnvironment.CustomisableGasNameHCN = Value
        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(YesNoTypeConverter)),
     System.ComponentModel.DefaultValue(False),
     System.ComponentModel.Description("RESETME")>
    Public Property RESETME() As Boolean
        Get
            ' Always reads False, so the setting returns to its unset state after each use.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Calls the same gSimEnvironment.RESET as the environment grid's RESETME, so either
            ' trigger runs the same reset on the shared object.
            If Value Then gSimEnvironment.RESET()
        End Set
    End Property

End Class
End Namespace
