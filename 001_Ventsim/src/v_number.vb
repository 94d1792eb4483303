Option Explicit On
''' <summary>
''' holds the number based information for each airway
''' </summary>
<Serializable> Public Structure v_number
    Public unique As Integer
    Public vlNumber As Integer
    Public iterations As Integer
    Public warningKey As Integer
    Public guidID As TypeGUID

    ''' <summary>
    ''' Create the structure with a new GUID
    ''' </summary>
    ''' <param name="generateNewID">Used to distinguish between the two types of constuctors</param>
    Public Sub New(ByVal generateNewID As Boolean)
        ' The argument is never read; passing either True or False assigns a new GUID.
        guidID = CreateNewGUID()
    End Sub

    ''' <summary>
    ''' used for the CSV file.
    ''' </summary>
    Public Function ToStringFile(ByVal header As Boolean, ByVal compareOnly As Boolean) As String
        Dim myreturn As String
        If header Then
            myreturn = "Unique" + v_file.delimiter
            myreturn += "VL Number" + v_file.delimiter
            ' compareOnly drops Iterations and Warning Key from header and row alike so the
            ' columns still line up; GUID ends the line with no trailing delimiter.
            If Not compareOnly Then
                myreturn += "Iterations" + v_file.delimiter
                myreturn += "Warning Key" + v_file.delimiter
            End If
            myreturn += "GUID"

        Else
            If compareOnly Then
                myreturn = unique.ToString + v_file.delimiter
                myreturn += vlNumber.ToString + v_file.delimiter
            Else
                myreturn = unique.ToString + v_file.delimiter
                myreturn += vlNumber.ToString + v_file.delimiter
                myreturn += iterations.ToString + v_file.delimiter
                myreturn += warningKey.ToString + v_file.delimiter
            End If
            myreturn += guidID.ToString
        End If
        Return myreturn

    End Function


End Structure
