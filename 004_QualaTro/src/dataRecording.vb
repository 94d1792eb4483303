Option Explicit On

Imports System.Drawing.Color
Imports O2S.Components.PDFRender4NET
Imports System.Drawing.Imaging
Public Class eventRecordingType
    ' class holds masterRecordingType data for single point in time for general cataloging and output
    Public time As Single '                              Master time collector for all recording
    Public airflow As Single '                           Electronic traverse
    Public smoothFactor As Integer '                     Electronic traverse
    Public velocity As Single '                          Electronic traverse
    Public wb As Single '                                wetbulb temperature
    Public db As Single '                                drybulb temperature
    Public rockHeat As Single '                          vertical rock heat flux
    Public sigmakJkg As Single '                         ideal specific heat
    Public HeatChangekW As Single '                      heat flux added by ideal specific heat
    Public pressure As Single '                          barometric pressure
    Public fireHRR_kW As Single '                        designed heat release rate
    Public density As Single '                           air film density
    Public visibility As Single ' in feet
    Public contaminant As Single '                       incoming air contaminant
    Public blastPressureSustained As Single '            created by blast or explosive environments
    Public blastPressurePeak As Single '                 created by blast or explosive environments
    Public dpm As Single '                               diesel particulate
    Public radon As Single '                             radon gas
    Public radonProgeny As Single '                      radon decay products
    Public dust As Single '                              electronic dust gauge
    Public gas As TypeGasManager 'inherit class to hold gas diagnostics
    Public FTP As Single '                               Ultra trapped gas concentrations 
    Public Shared Operator +(rl As eventRecordingType, dl As eventRecordingType) As eventRecordingType
        Dim result As eventRecordingType
        Return result
    End Operator
    Public Shared Operator *(rl As eventRecordingType, d As Single) As eventRecordingType
        Return Nothing
    End Operator
End Class

''' <summary>
''' Serializers that honour this attribute write the private m fields, so renaming or retyping them
''' breaks data saved earlier.
''' </summary>
<Serializable()>
Public Class FanPointType
    Implements ICloneable
    Private mStaticPressure As Single
    Private mTotalPressure As Single
    Private mTotalEfficiency As Single
    Private mAbsorbedPower As Single
    Private mQuantityTotal As Single
    Private mQuantityStatic As Single
    Private mQuantityEff As Single
    Private mQuantityPower As Single
    Private mSimPressure As Single
    Private mSimQuantity As Single
    ' A curve point as the fan library holds it: flow, pressure, the speed it was measured at and
    ' how the pressure is read.
    Public volume_m3ps As Single
    Public pressure_kPa As Single
    Public frequency_hz As Single
    Public fanEfficiency As Single
    Public pressureType As PressureConvert
    Public Property StaticPressure As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property TotalPressure As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property TotalEfficiency As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property AbsorbedPower As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property QuantityTotal As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property QuantityStatic As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property QuantityEff As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property QuantityPower As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property SimPressure As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    Public Property SimQuantity As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property
    ''' <summary>
    ''' These flags have no setter, so callers can read them but never change them.
    ''' </summary>
    Public ReadOnly Property UseTotalPressure As Boolean
        Get
            Return True
        End Get
    End Property
    Public ReadOnly Property UseStaticPressure As Boolean
        Get
            Return True
        End Get
    End Property
    Public ReadOnly Property UseEfficiency As Boolean
        Get
            Return True
        End Get
    End Property
    Public ReadOnly Property UsePower As Boolean
        Get
            Return True
        End Get
    End Property
    Public ReadOnly Property UseSim As Boolean
        Get
            Return True
        End Get
    End Property
    ''' <summary>
    ''' Returning Nothing for a PointF gives the empty point (0, 0), not a null reference.
    ''' </summary>
    Public Function QTP() As PointF
        Return Nothing
    End Function
    Public Function QSP() As PointF
        Return Nothing
    End Function
    Public Function QEF() As PointF
        Return Nothing
    End Function
    Public Function QPW() As PointF
        Return Nothing
    End Function
    Public Function QSIM() As PointF
        Return Nothing
    End Function
    ''' <summary>
    ''' Each series keeps its own quantity, so one point can place static pressure, total pressure,
    ''' efficiency and power at different flows. This constructor sets all four to the same quantity
    ''' and leaves the Sim pair unassigned.
    ''' </summary>
    Public Sub New(quantity As Single, staticp As Single, totalp As Single, eff As Single, power As Single)
        StaticPressure = staticp
        QuantityStatic = quantity
        TotalPressure = totalp
        QuantityTotal = quantity
        TotalEfficiency = eff
        QuantityEff = quantity
        AbsorbedPower = power
        QuantityPower = quantity
    End Sub
    ''' <summary>
    ''' Zeroes the four value and quantity pairs; SimPressure and SimQuantity are not assigned here.
    ''' </summary>
    Public Sub New()
        StaticPressure = 0
        QuantityStatic = 0
        TotalPressure = 0
        QuantityTotal = 0
        TotalEfficiency = 0
        QuantityEff = 0
        AbsorbedPower = 0
        QuantityPower = 0
    End Sub
    Public Sub Clear()
    End Sub
    Public Overrides Function ToString() As String
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns Object as ICloneable requires, so callers must cast the result back to FanPointType.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return Nothing
    End Function
End Class

''' <summary>
''' How a fan curve point's pressure is read.
''' </summary>
Public Enum PressureConvert
    vacuum
End Enum
