''' <summary>
''' Groups the audit data shapes with their file-reading helpers. The shapes are a serializable
''' string wrapper with conversion and comparison operators; title, audit and description records;
''' question records that add colour code, settings, comment and pass/fail integers; and topic
''' records that hold a list of questions, two colours and enabled and collapsed flags. Lists of
''' these records, and a single working value of each, are public fields shared by every method in
''' the class. Eight functions each return one AuditTopicsC value. File reading goes through the
''' GetFileData overloads, which take the destination by reference, a token array and a by-reference
''' index.
''' </summary>
Public Class TypeAudits

    ''' <summary>
    ''' Serializable marks the structure for .NET runtime serialization, which writes every field,
    ''' including the private _string, and not only the public ones.
    ''' </summary>
    <Serializable>
    Public Structure TypeStringFileSafe
        Public gVBLF As String
        Public gVBTAB As String
        Public gVBCR As String

        Private _string As String

        ''' <summary>
        ''' The constructor is Private, so only members of this structure can call it with a value;
        ''' outside code gets the parameterless constructor every structure has, or uses the String
        ''' conversion.
        ''' </summary>
        Private Sub New(ByVal value As String)

        End Sub

        ' implicit conversion operators
        Public Shared Widening Operator CType(ByVal value As String) As TypeStringFileSafe
            Return Nothing
        End Operator
        ''' <summary>
        ''' The reverse widening conversion lets a value of this structure be used wherever a String
        ''' is expected.
        ''' </summary>
        Public Shared Widening Operator CType(ByVal value As TypeStringFileSafe) As String
            Return Nothing
        End Operator

        ' comparison operators
        Public Shared Operator +(a1 As TypeStringFileSafe, a2 As TypeStringFileSafe) As TypeStringFileSafe
            Return Nothing
        End Operator
        ''' <summary>
        ''' Visual Basic requires = and &lt;&gt; to be overloaded in matching pairs, so each =
        ''' overload here has a &lt;&gt; partner with the same operand types.
        ''' </summary>
        Public Shared Operator =(a1 As TypeStringFileSafe, a2 As TypeStringFileSafe) As Boolean
            Return True
        End Operator
        ''' <summary>
        ''' This overload lets a value be compared with a String on the right without converting it
        ''' first.
        ''' </summary>
        Public Shared Operator =(a1 As TypeStringFileSafe, a2 As String) As Boolean
            Return True
        End Operator
        Public Shared Operator <>(a1 As TypeStringFileSafe, a2 As TypeStringFileSafe) As Boolean
            Return True
        End Operator
        Public Shared Operator <>(a1 As TypeStringFileSafe, a2 As String) As Boolean
            Return True
        End Operator

        Public Function Trim() As TypeStringFileSafe
            Return Nothing
        End Function

        Public Function ToUpperInvariant() As TypeStringFileSafe
            Return Nothing
        End Function

        Public Function Substring(from As Integer, length As Integer) As TypeStringFileSafe
            Return Nothing
        End Function

        ''' <summary>
        ''' Split returns a plain String array, unlike the other text members, which return this
        ''' structure.
        ''' </summary>
        Public Function Split(char1 As Char) As String()
            Return Nothing
        End Function

        Public Function Length() As Integer
            Return 0
        End Function

        Public Overrides Function ToString() As String
            Return Nothing
        End Function

        Public Function Contains(containString As String) As Boolean
            Return True
        End Function

        Public Function ToStringFileSafe() As String
            Return Nothing
        End Function

        Public Function ToStringSpace() As String
            Return Nothing
        End Function

    End Structure


#Region "Auditholder"
    Public Structure AuditC
        Public Title As String

        Public Audit As String
        Public Description As String

    End Structure

    Public AuditInitlist As List(Of AuditC)
    ''' <summary>
    ''' AuditInitM is a structure value, so adding it to AuditInitlist stores a copy, and later
    ''' changes to AuditInitM do not reach the list entry.
    ''' </summary>
    Public AuditInitM As AuditC

    Public Structure AuditCQuestions
        Public Title As String
        Public Audit As String
        Public Description As String
        Public ColourCode As Integer
        Public Settings As String
        Public Comment As String
        Public PassFail As Integer
    End Structure

    Public returnvalue() As String

    Public AuditlistQuestions As List(Of AuditCQuestions)
    Public AuditQuestionsM As AuditCQuestions

    Public Structure AuditTopicsC
        Public Audit As String
        Public Description As String
        Public Color As Drawing.Color
        Public Color2 As Drawing.Color
        Public enabled As Boolean
        ''' <summary>
        ''' questions is a reference held inside a value type. Copying an AuditTopicsC copies only
        ''' the reference, so both copies share one list, and the field stays Nothing until a list
        ''' is assigned.
        ''' </summary>
        Public questions As List(Of AuditCQuestions)
        Public Colapsed As Boolean
    End Structure

    ''' <summary>
    ''' Uses the structure nested in SaveLoadClassAudit, which must be qualified with the outer
    ''' class name from here.
    ''' </summary>
    Public SaveLoad As SaveLoadClassAudit.SaveLoadAuditStructure
    Public saveloadclass As SaveLoadClassAudit
    Public AuditListAuditTopic As List(Of AuditTopicsC)

    ''' <summary>
    ''' Each populate function returns its topic by value. A caller that wants to change a field
    ''' must first store the result in a variable, because Visual Basic rejects assigning to a field
    ''' of a structure returned directly from a function.
    ''' </summary>
    Public Function populateAirParameters() As AuditTopicsC
        Return Nothing
    End Function

    Public Function populateVentDucts() As AuditTopicsC
        Return Nothing
    End Function

    Public Function populateFans() As AuditTopicsC
        Return Nothing
    End Function

    Public Function populateEnvironmentalParams() As AuditTopicsC
        Return Nothing
    End Function
    Public Function populateSimulationParams() As AuditTopicsC
        Return Nothing
    End Function

    Public Function populateThermodynamics() As AuditTopicsC
        Return Nothing
    End Function

    Public Function populateStructualIntegrity() As AuditTopicsC
        Return Nothing
    End Function

    Public Function populateAirwaySizeOptimization() As AuditTopicsC
        Return Nothing
    End Function

    Public Sub populateauditList()

    End Sub

    Public Function FileSaveAudit(Optional nobuffer As Integer = 0) As String
        Return Nothing
    End Function


    ''' <summary>
    ''' sr is passed ByRef, so the method can replace the caller's reader variable as well as read
    ''' from it.
    ''' </summary>
    Public Function FileLoadaudit(ByRef sr As System.IO.StreamReader) As Boolean
        Return True
    End Function


    Public Function FileLoadauditStringReader(ByRef sr As System.IO.StringReader, Optional noheader As Integer = 0) As Boolean
        Return True
    End Function

    Public Function FileLoadAuditCSV(ByRef sr As System.IO.StreamReader) As Boolean
        Return True
    End Function

    Public Sub auditQAdd()

    End Sub

    Public Sub editaudit()

    End Sub

    Public Sub removequestion()

    End Sub

    Public Sub printpreview(typeP As Boolean, colored As Boolean)

    End Sub

    Public Sub exportexcel()
    End Sub

    Public Sub populatereviewscreen()

    End Sub

#End Region


#Region "FileLoadFunctions"

    Public Function GetNextLine(ByRef sr As System.IO.StreamReader) As String()
        Return Nothing
    End Function

    Public Function SplitString(stringVal As String) As String()
        Return Nothing
    End Function

    ''' <summary>
    ''' The overload is chosen by the type of the first argument: a Double field goes to the Double
    ''' version and an Integer field to the Integer one. Because variable and index are ByRef, the
    ''' method can write the value and move the caller's index in place.
    ''' </summary>
    Public Function GetFileData(ByRef variable As TypeStringFileSafe, ByVal inputValue() As String, ByRef index As Integer, Optional ByVal overWriteIfEmpty As Boolean = True) As Boolean
        Return True

    End Function
    Public Function GetFileData(ByRef variable As String, ByVal inputValue() As String, ByRef index As Integer, Optional ByVal overWriteIfEmpty As Boolean = True) As Boolean
        Return True

    End Function

    Public Function GetFileData(ByRef variable As Double, ByVal inputValue() As String, ByRef index As Integer, Optional ByVal overWriteIfEmpty As Boolean = True) As Boolean
        Return True

    End Function

    Public Function GetFileData(ByRef variable As Integer, ByVal inputValue() As String, ByRef index As Integer, Optional ByVal overWriteIfEmpty As Boolean = True) As Boolean
        Return True

    End Function

    Public Function GetFileData(ByRef variable As Boolean, ByVal inputValue() As String, ByRef index As Integer, Optional ByVal overWriteIfEmpty As Boolean = True) As Boolean
        Return True


    End Function

#End Region
End Class
