Option Explicit On
''' <summary>
'''holds the name information (also key info) for each airway
''' </summary>
<Serializable()> Public Structure v_name

    Public from As TypeStringFileSafe
    Public too As TypeStringFileSafe
    Public branch As TypeStringFileSafe
    Public survey As TypeStringFileSafe
    Public surveyIconNumber As Integer

    Public logName As String
    Public logData As String
    Public logComment As String


    ''' <summary>
    ''' The number of bytes for the structure.
    ''' </summary>
    Public Function structureSize() As Integer
        ' Characters of the four names and three log strings plus 12; names "A", "B", "C", "D" and
        ' logs "x", "", "" give 4 + 12 + 1 = 17. The log strings must not be Nothing, while
        ' Nothing names count as 0.
        Return from.Length + too.length + branch.length + survey.length + 12 + logName.Length + logData.Length + logComment.Length
    End Function


    ''' <summary>
    ''' Create a String Version out of the structure
    ''' </summary>
    ''' <returns>String</returns>
    ''' <remarks>used for the CSV file.
    ''' </remarks>
    Public Function ToStringFile(ByVal header As Boolean, ByVal compareonly As Boolean) As String
        Dim myreturn As String
        ' Header and data rows both end with a delimiter, so they keep the same column count;
        ' compareonly changes nothing here.
        If header Then
            myreturn += "From" + v_file.delimiter
            myreturn += "Too" + v_file.delimiter
            myreturn += "Branch" + v_file.delimiter
            myreturn += "Survey" + v_file.delimiter
            myreturn += "SurveyIcon" + v_file.delimiter

            myreturn += "logName" + v_file.delimiter
            myreturn += "logData" + v_file.delimiter
            myreturn += "logComment" + v_file.delimiter

        Else
            ' Nothing names are written as "<null>".
            myreturn += from.ToString + v_file.delimiter
            myreturn += too.ToString + v_file.delimiter
            myreturn += branch.ToString + v_file.delimiter
            myreturn += survey.ToString + v_file.delimiter
            myreturn += surveyIconNumber.ToString + v_file.delimiter

            myreturn += logName.ToString + v_file.delimiter
            myreturn += logData.ToString + v_file.delimiter
            myreturn += logComment.ToString + v_file.delimiter

        End If
        Return myreturn

    End Function

End Structure
