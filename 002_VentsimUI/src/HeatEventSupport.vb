''' <summary>
''' The gas components a fuel is made of.
''' </summary>
Public Enum eGasComponents
    CH4
End Enum

''' <summary>
''' The order of the fixed flow list in frmHeatEvent: mass flow first, volume flow second.
''' </summary>
Public Enum eFlowConstantType
    mass_flow_constant
    volume_flow_constant
End Enum

''' <summary>
''' The fuels the burn lists offer, each with the share of every gas component it holds.
''' </summary>
Public Class FuelTable
    Public ReadOnly Shares As New Dictionary(Of Integer, Dictionary(Of eGasComponents, Double))

    ''' <summary>
    ''' The share of the component in the fuel with this number; 0 for a fuel or component not in
    ''' the table.
    ''' </summary>
    Public Function getFuelShare(fuel As Double, component As eGasComponents) As Double
        Dim mix As Dictionary(Of eGasComponents, Double) = Nothing
        Dim share As Double
        If Shares.TryGetValue(CInt(fuel), mix) AndAlso mix.TryGetValue(component, share) Then Return share
        Return 0
    End Function
End Class

''' <summary>
''' Whether the model shows metric units.
''' </summary>
Public Class Old_UnitsConversion
    Public Shared metricUnits As Boolean = True
End Class

Public Class UnitConversion
    ''' <summary>
    ''' Power entered in imperial units (BTU/min) in kW.
    ''' </summary>
    Public Shared Function PowerToKelvin(power As Double) As Double
        Return power * 0.0175842642
    End Function
End Class

''' <summary>
''' Unit names and input limits of the fixed flow boxes, in the units the model shows.
''' </summary>
Public Class UserUnit
    Public Shared ReadOnly Property MassFlowUnit As String
        Get
            Return If(Old_UnitsConversion.metricUnits, "kg/s", "lb/s")
        End Get
    End Property

    Public Shared ReadOnly Property VolumeFlowUnit As String
        Get
            Return If(Old_UnitsConversion.metricUnits, "m3/s", "cfm")
        End Get
    End Property

    Public Shared maxMassFlowConst As Decimal = 1000000
    Public Shared maxFPconst As Decimal = 1000000
    Public Shared maxPressure As Decimal = 100000
End Class

''' <summary>
''' Settings every dialog takes when it loads: the busy indicator of the main window and the
''' dialog font.
''' </summary>
Public Class BaseSettings
    Public Shared cWork As New System.Windows.Forms.Control
    Public Shared DialogFont As Font = System.Windows.Forms.Control.DefaultFont

    Public Shared Sub SetFonts(frm As System.Windows.Forms.Control)
        frm.Font = DialogFont
    End Sub
End Class

Public Module HeatEventSupport
    Public fobj As New FuelTable
End Module
