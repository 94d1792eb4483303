' Plain data holders with no behaviour of their own: live-view settings, a generic list type, a
' preset base class, spreadsheet column layout, and filter, pump and regulator point records.
' Their members are only read and written by other code. The System.ComponentModel import supplies
' the Browsable attribute used on PresetBase.
Imports System.ComponentModel

''' <summary>
''' Only auto-properties, so a new instance starts with False, 0, DateTime.MinValue, and Nothing for
''' the folder string and the DataTable.
''' </summary>
Public Class LiveViewSettings
  Public Property Active As Boolean
  Public Property SensorAirflowSimulationCheck As Boolean
  Public Property SensorAutoUpdateCheck As Boolean
  Public Property SensorDateLimitLowerCheck As Boolean
  Public Property SensorDateLimitUpperCheck As Boolean
  Public Property SensorGasSimulationCheck As Boolean
  Public Property SensorHeatSimulationCheck As Boolean
  Public Property sensorDUSTSimulationCheck As Boolean
  Public Property SensorDPMSimulationCheck As Boolean
  Public Property SensorOverWriteLogFile As Boolean
  Public Property SensorLogFileOn As Boolean
  Public Property SensorManualUpdateCheck As Boolean
  Public Property SensorSimDynammic As Boolean
  Public Property SensorSimDynaScript As Boolean
  Public Property SensorSimulationManual As Boolean
  Public Property SensorSimulationUpdateAfterSensor As Boolean
  Public Property SensorSimulationUpdatePeriodical As Boolean
  Public Property SensorDatabaseType As Integer
  Public Property SensorDateLimitLower As DateTime
  Public Property SensorDateLimitUpper As DateTime
  Public Property sensorLogFolder As String
  Public Property sensorTable As DataTable
  Public Property alarmSound As Boolean
  Public Property SensorUpdateTime As Integer
  Public Property sensorLogInterval As Integer
  Public Property SensorSimUpdateSeconds As Integer
End Class
''' <summary>
''' The New constraint lets code build elements with New T(). Apart from that constraint it behaves
''' exactly like List(Of T).
''' </summary>
Public Class ModifiedArray(Of T As New)
  Inherits List(Of T)
End Class
''' <summary>
''' MustInherit means only subclasses can be created. Browsable(False) hides Guid, SortOrder and
''' Icon from a PropertyGrid, so only Name shows there.
''' </summary>
Public MustInherit Class PresetBase
  <Browsable(True)> Public Property Name As String
  <Browsable(False)> Public Property Guid As Guid
  <Browsable(False)> Public Property SortOrder As Short
  <Browsable(False)> Public Property Icon As Integer
End Class
''' <summary>
''' As a Structure it is copied on assignment, so changing a copy's Width leaves the stored column
''' unchanged.
''' </summary>
Public Structure SpreadSheetColumn
  Public Property Width As Integer
  Public Property DataTypeIndex As Integer
  Public Property Multiposition As Integer
  Public Property GroupIndex As Integer
  Public Property FilterString As String
  Public Property SortIndex As Integer
  Public Property SortOrder As Integer
End Structure

''' <summary>
''' Serializable covers public fields and auto-property backing fields alike.
''' </summary>
<Serializable()> Public Class v_FilterAirway
  Public Property Clogging As Integer
  Public Property numberOfParallelUnits As Integer
  Public Property MaxVelocityExceeded As Boolean
  Public efficiencyDust As Double
  Public efficiencySmoke As Double
  Public efficiencyCO As Double
  Public efficiencyNOx As Double
  Public efficiencyDPM As Double
  Public OptionalGas01 As gasNames
  Public efficiencyGas01 As Double
  Public OptionalGas02 As gasNames
  Public efficiencyGas02 As Double

End Class

Public Class PumpPointType
  Public PressureHead As Single
  Public totalEfficiency As Single
  Public absorbedPower As Single
  Public NPSHr As Single
  Public QuantityHead As Single
  Public QuantityNPSHr As Single
  Public QuantityEff As Single
  Public QuantityPower As Single
  Public simPressure As Single
  Public simQuantity As Single
End Class

<Serializable()> Public Class RegulatorPointType
  Public opening As Double
  Public shockFactor As Double
End Class
