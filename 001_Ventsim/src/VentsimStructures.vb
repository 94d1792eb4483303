' Three independent value types. DTSchema holds one Integer per sensor data column, such as name,
' raw and true data, coordinates, time stamp and units. VentsimResult pairs a success flag with an
' error message. TypeLevelManager tracks which elevation levels are shown, plus custom ranges held
' as Points. It keeps its level flags, active count and range list private, so callers reach them
' only through its show, hide, value and range methods.
Imports System.Runtime.InteropServices
Imports QualaTro
<Serializable()>
Public Structure DTSchema
    Public SENSORNAME As Integer
    Public RAWDATA As Integer
    Public TRUEDATA As Integer
    Public X As Integer
    Public Y As Integer
    Public Z As Integer
    Public TIMESTAMP As Integer
    Public UNITS As Integer
    Public VSLOCATION As Integer
    Public SENSORTYPE As Integer
    Public EQUIPMENTTYPE As Integer
    Public SIMULATE As Integer
    Public DESCRIPTION As Integer
    Public COMMENT As Integer

    ''' <summary>
    ''' A structure also keeps its parameterless form, and New DTSchema() leaves every column field
    ''' at 0.
    ''' </summary>
    Public Sub New(ByVal initialValue As Integer)

    End Sub

End Structure

<Serializable()> Public Structure VentsimResult
    Public result As Boolean
    Public errorMessage As String

    ''' <summary>
    ''' messageID defaults to an empty string when only the result is given.
    ''' </summary>
    Public Sub New(resultID As Boolean, Optional messageID As String = "")
    End Sub

End Structure








''' <summary>
''' Copying this structure copies activeRangeIndex and activeLevel, but the levelOn and activeRange
''' arrays are references, so the copy and the original share them.
''' </summary>
Public Structure TypeLevelManager

    ''' <summary>
    ''' Array fields start as Nothing in a new instance, until something assigns them.
    ''' </summary>
    Private levelOn() As Boolean
    Private activeLevels As Integer
    Private activeRange() As Point
    Public activeRangeIndex As Integer
    Public activeLevel As Integer


    Public Function LevelRangeToArray() As Point()
        Return Nothing
    End Function

    ''' <summary>
    ''' levelSet is passed ByRef, so the method may replace the caller's array reference and not
    ''' just its contents.
    ''' </summary>
    Public Function ShowLevels(ByRef levelSet As Boolean()) As Integer
        Return 0
    End Function

    Public Sub ShowCustomRanges()

    End Sub

    Public Function ReturnCustomRange() As Point
        Return Nothing
    End Function

    Public Function ReturnCustomRangeString() As String
        Return Nothing
    End Function

    Public Function ReturnCustomRange(ByVal index As Integer) As Point
        Return Nothing
    End Function

    Public Sub SetCustomUpperRange(value As Single)


    End Sub

    Public Sub SetCustomLowerRange(value As Single)

    End Sub

    Public Sub SetCustomLevelRange(index As Integer, X As Single, Y As Single)
    End Sub

    Public Sub SetCustomLevelRange(X As Single, Y As Single)


    End Sub


    Public Sub hideElevation(ByVal value As Integer)


    End Sub

    Public Sub show(ByVal value As Integer)
    End Sub

    ''' <summary>
    ''' value is overloaded on Integer and Single. A Single argument binds to the Single overload
    ''' without conversion, and both overloads return True.
    ''' </summary>
    Public Function value(ByVal level As Integer) As Boolean
        Return True
    End Function

    Public Function value(ByVal level As Single) As Boolean
        Return True
    End Function


    Public Sub show(ByVal fromLevel As Integer, ByVal toLevel As Integer)


    End Sub

    Public Sub hide(ByVal fromLevel As Integer, ByVal toLevel As Integer)

    End Sub


    Public Sub hideFormLevels()

    End Sub

    Public Sub show()

    End Sub


    Public Sub initialise(ByVal size As Integer)

    End Sub


End Structure
