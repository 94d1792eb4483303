''' <summary>
''' This is a Structure, so copies are independent of one another.
''' </summary>
Public Structure TypeVentsimCalcAir


#Region "Trivial Properties"

    Public lineData As String

#End Region


#Region "Inherited"


    ' ******************************************************************************************
    ' Purpose: Make sure airways can copy this calcAir to its memory
    ' ******************************************************************************************
    Public Function copyToAirway(ByRef airway As TypeVentsimAirway) As TypeVentsimAirway

        ' Return
        Return airway

    End Function

    ' ******************************************************************************************
    ' Purpose: Make sure the calcAir is copied to the airway
    ' ******************************************************************************************
    Public Sub copyFromAirway(airway As TypeVentsimAirway)

    End Sub

#End Region

End Structure
