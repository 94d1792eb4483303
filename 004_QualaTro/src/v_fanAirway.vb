' Stores the settings of a fan placed in an airway, with rpm kept in a private field that is
' exposed read-only. The settings cover its count, static part, pressure curves, configuration,
' evase, jet-fan and reversal options, and ramping state. The = and <> operators compare only
' Numbers, Config, simIndex, Evase, EvaseArea, UseAsJetFan and the two curves. Other fields, such
' as Type, StaticPart, TurnedOff or Ramping, never affect equality. Being a structure, it is
' copied on assignment, but copies still share the class instance held in Ramping.
Option Strict On
Imports System.Runtime.CompilerServices

<Serializable()>
Public Structure v_fanAirway

    Property [Type] As Integer

    Property Numbers As Integer   ''' The number of fans or the number that need to operate to deliver the quoted fan curve.  For ease of use and interfacing with other Ventilation System models there is the option of either providing 2 values (tested quantity and total number of identical fans) or simply entering 1 to indicate that the quoted curve is/was determined by a test with the only fan in service or a single value.

    Property StaticPart As Single

    Property Curve As fanPressureCurve

    ''' <summary>
    ''' A second curve, separate from Curve. The equality operators check it the same way and treat
    ''' two Nothing values as equal.
    ''' </summary>
    Public simCurve As fanPressureCurve

    Property Config As fanConfig

    Property TurnedOff As Boolean

    Property SelfClosing As Boolean

    Property Evase As Boolean

    Property EvaseArea As Single

    Property PrimarySecondary As Integer

    Property FanIdentifierID As Integer

    Property CustomFanVariationValue As Single

    Property Ramping As dynamicRampUpDown

    Private _rpm As Single

    Public ReadOnly Property Rpm As Single
        Get
            Return _rpm
        End Get
    End Property

    ''' <summary>
    ''' This field takes part in equality, so two fans with identical settings but different
    ''' simIndex values compare as unequal.
    ''' </summary>
    Public simIndex As Integer

    Public Sub SetRpm(value As Single, Optional force As Boolean = True)
    End Sub

    Public Function IncrementRamping(thisTime As Single) As Boolean
        Return True
    End Function

    Public Sub OverrideRamping()
    End Sub

    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property GetRpm As Single
        Get
            Return 0
        End Get
    End Property

    Property AirFlowReversed As Boolean

    Property RunInReverse As Boolean

    Property UseAsJetFan As Boolean

    Property CustomJetFanInstallationFactor As Single

    ''' <summary>
    ''' Returns True when any compared field differs. For each curve, exactly one side being Nothing
    ''' counts as different. When both sides are set, the curve type's own &lt;&gt; decides, and
    ''' AndAlso guards it so it is never called on Nothing.
    ''' </summary>
    Public Shared Operator <>(c As v_fanAirway, d As v_fanAirway) As Boolean
        If c.Numbers <> d.Numbers OrElse c.Config <> d.Config OrElse c.simIndex <> d.simIndex OrElse c.Evase <> d.Evase OrElse c.EvaseArea <> d.EvaseArea OrElse c.UseAsJetFan <> d.UseAsJetFan OrElse ((c.simCurve IsNot Nothing And d.simCurve Is Nothing) Or (c.simCurve Is Nothing And d.simCurve IsNot Nothing) Or ((c.simCurve IsNot Nothing And d.simCurve IsNot Nothing) AndAlso c.simCurve <> d.simCurve)) OrElse ((c.Curve IsNot Nothing And d.Curve Is Nothing) Or (c.Curve Is Nothing And d.Curve IsNot Nothing) Or ((c.Curve IsNot Nothing And d.Curve IsNot Nothing) AndAlso c.Curve <> d.Curve)) Then
            Return True
        End If

        Return False
    End Operator

    Public Shared Operator =(c As v_fanAirway, d As v_fanAirway) As Boolean
        If c.Numbers = d.Numbers AndAlso c.Config = d.Config AndAlso c.simIndex = d.simIndex AndAlso c.Evase = d.Evase AndAlso c.EvaseArea = d.EvaseArea AndAlso c.UseAsJetFan = d.UseAsJetFan AndAlso (((c.simCurve IsNot Nothing And d.simCurve IsNot Nothing) AndAlso c.simCurve = d.simCurve) Or (c.simCurve Is Nothing And d.simCurve Is Nothing)) AndAlso (((c.Curve IsNot Nothing And d.Curve IsNot Nothing) AndAlso c.Curve = d.Curve) Or (c.Curve Is Nothing And d.Curve Is Nothing)) Then
            Return True
        End If

        Return False
    End Operator

    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property turnedOn As Boolean
        Get
            Return True
        End Get
    End Property

    Public Function ParallelFans() As Integer
        Return 0
    End Function

    Public Function active() As Boolean
        Return True
    End Function

    Public Function ToStringFile(header As Boolean, compareOnly As Boolean) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' Because this is a class, after a v_fanAirway is copied both copies point at the same ramp
    ''' object, and a change made through one shows in the other.
    ''' </summary>
    Public Class dynamicRampUpDown
        Public Property dynamicTargetRPM As Single
        Public Property timeStart As Single
        Public Property timeEnd As Single
        Public Property dynamicStartRPM As Single
        Public Property dynamicRampUpTime As Single
        Public Property savedRPM As Single
        Public Property modified As Boolean
    End Class
End Structure
