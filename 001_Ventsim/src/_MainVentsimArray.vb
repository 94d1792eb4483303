Imports SlimDX


''' <summary>
''' This is a Structure, so assigning it or passing it ByVal copies every field, and changes made to
''' a copy leave the original untouched.
''' </summary>
Public Structure _MainVentsimArray


#Region "Global Properties"
    ''' <summary>
    ''' This auto-property starts at 0 in any default instance.
    ''' </summary>
    Public Property countAll As Integer
#End Region

#Region "Actions"

    ' ******************************************************************************************
    ' Purpose: Get the data from VentsimArray and copy to Ventsim
    ' ******************************************************************************************
    Public Function CopyToSim() As Boolean


        ' Return
        Return True

    End Function

    ''' <summary>
    ''' This always returns True, so callers cannot use the result to detect a failed copy.
    ''' </summary>
    Public Function CopyFromSim() As Boolean


        ' Return
        Return True

    End Function

    ''' <summary>
    ''' Index, dataType and extension are passed on unchanged to ReturnData0.
    ''' </summary>
    Public Function ReturnData(index As Integer,
                            dataType As Integer,
                            Optional extension As Boolean = False,
                            Optional positionOveridge As Integer = -1) As dataValue
        ' Return our data
        Return Me.ReturnData0(index, dataType, extension)

    End Function

    ''' <summary>
    ''' This returns a freshly constructed dataValue for every index and dataType.
    ''' </summary>
    Public Function ReturnData0(index As Integer, dataType As Integer, Optional extension As Boolean = False) As dataValue
        ' Declare variables
        Dim emptyData As New dataValue

        ' Return
        Return emptyData

    End Function

    Public Function ReturnData1(index As Integer, dataType As Integer, Optional extension As Boolean = False) As dataValue
        ' Declare variables
        Dim emptyData As New dataValue

        ' Return
        Return emptyData

    End Function

    Public Function ReturnData2(index As Integer, dataType As Integer, Optional extension As Boolean = False) As dataValue
        ' Declare variables
        Dim emptyData As New dataValue

        ' Return
        Return emptyData

    End Function

    Public Function ReturnData3(index As Integer, dataType As Integer, Optional extension As Boolean = False) As dataValue
        ' Declare variables
        Dim emptyData As New dataValue

        ' Return
        Return emptyData

    End Function

    Public Function ReturnData4(index As Integer, dataType As Integer, Optional extension As Boolean = False) As dataValue
        ' Declare variables
        Dim emptyData As New dataValue

        ' Return
        Return emptyData

    End Function

    ''' <summary>
    ''' The array length comes from SelectedAirwayCount, so both must apply the same
    ''' selectAllIfNoneSelect rule.
    ''' </summary>
    Public Function GetSelectedAirways(selectAllIfNoneSelect As Boolean, Optional visibleOnly As Boolean = False) As Integer()
        ' Declare variables
        Dim count As Integer = Me.SelectedAirwayCount(selectAllIfNoneSelect)
        ' VB arrays are declared by upper bound. A count of 0 gives airways(-1), which is an empty
        ' array rather than Nothing, so callers can loop over it without a null check.
        Dim airways(count - 1) As Integer

        ' Return
        Return airways

    End Function

    ' ******************************************************************************************
    ' Purpose: Get the total number of airways selected. If no airways selected then return 0 or
    ' all if selectAllIfNoneSelect argument is true.
    ' Return: Count integer
    ' ******************************************************************************************
    Public Function SelectedAirwayCount(selectAllIfNoneSelect As Boolean) As Integer
        ' Declare variables
        Dim count As Integer = 0

        ' Return
        Return count

    End Function

    ''' <summary>
    ''' This is Friend, so it is reachable only within this assembly. It always returns True.
    ''' </summary>
    Friend Function CreateTextureFront() As Boolean
        Return True

    End Function

    ''' <summary>
    ''' Element 0 of the result is the minimum corner and element 1 is the maximum corner.
    ''' </summary>
    Public Function GetBoundingBox(getTransparentAsWell As Boolean) As Vector3()
        ' Declare variables
        Const bigNumber As Single = 999999999999.0
        ' Each array holds three entries, with indices 0, 1 and 2 for X, Y and Z.
        Dim Min(2) As Single
        Dim Max(2) As Single

        ' Initialise the Min and Max values
        Min(0) = -bigNumber
        ' A Single keeps about seven significant digits, so bigNumber is stored close to
        ' 999999999999 but not exactly.
        Min(1) = -bigNumber
        Min(2) = -bigNumber
        Max(0) = bigNumber
        Max(1) = bigNumber
        Max(2) = bigNumber

        ' Create return
        Dim returner(1) As Vector3

        ' Set values
        returner(0).X = Min(0)
        returner(0).Y = Min(1)
        returner(0).Z = Min(2)
        returner(1).X = Max(0)
        returner(1).Y = Max(1)
        returner(1).Z = Max(2)

        ' Return our Min Max values
        Return returner

    End Function

    Public Sub ApplyAllPresets()

    End Sub


#End Region

#Region "Trivial Properties"

    ' The name of this airway (EP, PA etc)
    Friend Property name() As String

    Friend Property comments() As String

    Friend Property extra() As String

    Friend Property extraNumber() As String

    Friend Property orificeNumber() As String
#End Region

#Region "Calculation"

    Public Sub CalculateTruncation()

    End Sub

    Public Function calcCentre() As lineSegmentDbl3

        Dim returner As lineSegmentDbl3

        Return returner

    End Function


#End Region

#Region "DXF Functionality"

    ' ******************************************************************************************
    ' Purpose: Update the airway and DXF references
    ' ******************************************************************************************
    Public Sub UpdateDXFReferences()

    End Sub
#End Region


#Region "Translator"

    ' ******************************************************************************************
    ' Purpose: convert true to Vector. Make sure this is added before and after settings model
    ' for value changes.
    ' ******************************************************************************************
    Public Sub ConvertTrueToVector()

    End Sub

    ' ******************************************************************************************
    ' Purpose: convert true to Vector. Make sure this is added before and after settings model
    ' for value changes.
    ' ******************************************************************************************
    Public Function ConvertTrueToVector(positioner As vectordbl3) As Vector3
        Dim returner As Vector3

        ' Return result
        Return returner

    End Function

    ' ******************************************************************************************
    ' Purpose: convert Vector to true. Make sure this is added before and after settings model
    ' for value changes.
    ' ******************************************************************************************
    Public Sub ConvertVectorToTrue()

    End Sub

    ' ******************************************************************************************
    ' Purpose: convert Vector to true. Make sure this is added before and after settings model
    ' for value changes.
    ' ******************************************************************************************
    Public Function ConvertVectorToTrue(position As Vector3) As vectordbl3
        Dim returner As vectordbl3

        ' Return
        Return returner

    End Function
#End Region


#Region "Inherited Functions"

    ' ******************************************************************************************
    ' Purpose: Make sure easy data functions can show data - used for debugging
    ' ******************************************************************************************
    Public Overrides Function ToString() As String

        ' Return
        Return ""

    End Function

#End Region

End Structure
