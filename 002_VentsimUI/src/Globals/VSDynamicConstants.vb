''' <summary>
''' Names of the time-based simulation settings in the application settings store.
''' </summary>
Public NotInheritable Class VSDynamicConstants
    ''' <summary>
    ''' Every key begins with Dynamic, and some reorder or drop words of the constant's name
    ''' (SettingSmoothDynamicGraphs is DynamicSmoothGraphs), so always refer to the constant rather
    ''' than retyping the key.
    ''' </summary>
    Public Const SettingRunInitialGasSimulation As String = "DynamicRunInitialGasSimulation"
    Public Const SettingAlwaysResetNetwork As String = "DynamicAlwaysResetNetwork"
    Public Const SettingDynamicLogLimit As String = "DynamicLogLimit"
    Public Const SettingSmoothDynamicGraphs As String = "DynamicSmoothGraphs"
    Public Const SettingAllowReplay As String = "DynamicAllowReplay"
    Public Const SettingUseIsentropicCompressionForCavingBlast As String = "DynamicUseIsentropicCompressionForCavingBlast"
    Public Const SettingSaveDynamicDataFile As String = "DynamicSaveDataFile"
End Class
