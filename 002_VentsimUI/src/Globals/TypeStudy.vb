''' <summary>
''' The simulation settings of the open study that the heat, radon and recirculation settings
''' pages show and change (through GStudy).
''' </summary>
<Serializable()>
Public Class TypeStudy

    Public HeatSim As New TypeHeatSimSettings
    Public EnvirData As New TypeEnvironmentData
    Public Diesel As New TypeEngineSettings With {.Efficiency = 0.35}
    Public ElectricVehicle As New TypeEngineSettings With {.Efficiency = 0.95, .LatentHeatFactor = 0.5}

    Public EquilibriumFactor As Single = 0
    Public IncludeRnDecay As Boolean = True
    Public MaxRecirculatingAirPaths As Integer = 500
    Public MaxRecirculatingAirPathsVolume As Single = 1

End Class

''' <summary>
''' Heat simulation settings of a study.
''' </summary>
<Serializable()>
Public Class TypeHeatSimSettings
    Public HeatTransferFactor As Single = 0.5
    Public Divisions As Integer
    Public MotorFactor As Single = 1
    Public Segment As Single
    Public MultiHeatIterations As Integer = 1
    Public RefrigerationCOP As Single = 4
    Public HeatIterations As Single
    Public DieselWaterFactor As Single
    Public AirHeaterTolerance As Single = 1
    Public ClothingThermalRes As Single = 0.55
    Public ClothingVaporResistance As Single = 0.45
    Public FogCarryingMax As Single = 1000
    Public LimitingWBT As Single = 28.5
    Public MaxFlowLimit As Single
    Public MaxHeat As Single
    Public MinimumTemperatureLimit As Single
    Public TemperatureAcc As Single
    Public TemperatureLimit As Single
    Public IncludeAirwayToDuctHeatTransfer As Boolean = True
    Public IncludeConveyorToAirwayHeatTransfer As Boolean = True
    Public IncludeWaterToAirwayHeatTransfer As Boolean = True
    Public RestartFromZero As Boolean
    Public SensitivityMaxTrials As Integer = 20
    Public TWLCoreTempMax As Single = 39.5
    Public TWLCoreTempMin As Single = 37.6
    Public TWLUseAlternateMethod As Boolean
    Public UseWetnessFractionNonSplitMethod As Boolean
End Class

''' <summary>
''' Radon dose settings of a study.
''' </summary>
<Serializable()>
Public Class TypeEnvironmentData
    Public Ventsim_Parameters As New TypeRadonParameters
    Public DCFRatioMethod As Integer
    Public UseGDLDRatio As Integer
    Public DCF_errorN As Single = 0.003
    Public RadonDCF As Single = 9
    Public RadonDCFPerM3pWLM As Single = 3
    Public Worksp_hours As Integer = 2040
End Class

<Serializable()>
Public Class TypeRadonParameters
    Public Final_Concentration_Time_Calculation As Integer
End Class

''' <summary>
''' Efficiency of the vehicle engines of a study (diesel and electric).
''' </summary>
<Serializable()>
Public Class TypeEngineSettings
    Public Efficiency As Single
    Public LatentHeatFactor As Single
End Class
