Imports System.IO
Imports NLog


''' <summary>
''' This list defines the questions, the title, their summary
''' the answers and the format of the answers.
''' </summary>
Public Class ClsRefugeUserInput
    ''' <summary>
    ''' One entry per section; each section carries its own questions in the order they were added.
    ''' </summary>
    Public InitSectionslist As List(Of Sections)
    Public questionindexcount As Integer
    Public SaveLoad As SaveLoadClassRefuge.SaveLoadStructure
    Private Shared logger As Logger = LogManager.GetCurrentClassLogger()

    Private myparent As frmRefugeMF
    'NOTES: to determine ID, take the questionindexcount and add 1 for every title. For every question add 1, to questionindexcount, then add this value to questionindexcount. Therefore, if we have a maximum of 23 questions then, 23*1 + number of titles + 1 from the initial value
    'KEY TO UNDERSTANDING this code: Every new title that is introduced does not affect the ID of a question. The ID represent the question number. So if we have a title added, then there must be an ID for the title but not an ID for each question. To get around this we increment the ID by just one and not addthis by the total number of questions.
    Structure Questions
        ''' <summary>
        ''' This will be automatically incremented
        ''' </summary>
        ''' <remarks></remarks>
        Dim Index As Integer

        Dim Description As String
        ''' <summary>
        ''' Answers are held as Double, counts included.
        ''' </summary>
        Dim Result As Double
    End Structure

    ''' <summary>
    ''' A section title with its questions; the list keeps insertion order, which is the order of
    ''' the calls below.
    ''' </summary>
    Structure Sections
        Dim Title As String
        Dim questions As List(Of Questions)
    End Structure

    'Capacity
    Public Function populate_Capacity() As Sections
        ' Each populate_ function returns a new section whose questions carry only their fixed
        ' Index, unique from 1 to 48 across all sections. Description stays Nothing and Result 0
        ' until a file is loaded. count and BasicID stay local.
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Capacity"
        primesection.questions = New List(Of Questions)

        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 1


        'make questionprime
        questionprime = New Questions
        questionprime.Index = 1

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'make questionprime
        questionprime = New Questions
        questionprime.Index = 2

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1
        Return primesection
    End Function

    Public Function populate_Main_Shelter_Room_Dimensions() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim BasicID As Integer = 2

        primesection.Title = "Main_Shelter_Room_Dimensions"
        primesection.questions = New List(Of Questions)


        Dim count = 0


        '--------------------------------------------------------------------

        'Main Shelter Room Width
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 3

        primesection.questions.Add(questionprime)
        count += 1


        '----------------------------------------------------------

        'Main Shelter Room Length
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 4

        primesection.questions.Add(questionprime)
        count += 1

        '----------------------------------------------------------

        'Main Shelter Room Height
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 5

        ' Return back to the function
        primesection.questions.Add(questionprime)
        count += 1
        Return primesection


    End Function
    Public Function populate_Utility_Purging_Main_Scrubber_Room_Dimensions() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Utility_Purging_Main_Scrubber_Room_Dimensions"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 3

        'Utility/Purging/Main Scrubber Room Width
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 6

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1


        'Utility/Purging/Main Scrubber Room Length
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 7

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Utility/Purging/Main Scrubber Room Height
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 8

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function
    Public Function populate_Connection_between_Utility_Purging_Main_Scrubber_Room_and_Main_Shelter_Room() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Connection_between_Utility/Purging/Main_Scrubber_Room_and_Main_Shelter_Room"
        primesection.questions = New List(Of Questions)

        Dim count As Integer = 0
        Dim BasicID As Integer = 4


        Dim questionprime As Questions 'declare temp variable for the structure 


        'Locked Door Thickness
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 9

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'RA Outer Air Purging Entrance Opening Area
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 10

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'RA Outer Air Purging Exit Opening Area
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 11

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection

    End Function
    Public Function populate_Main_Scrubber_Data() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Main_Scrubber_Data"
        primesection.questions = New List(Of Questions)

        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 5

        'Main Scrubber Collection Efficiency at Design Flowrate
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 12

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1


        'Nominal and/or Design Main Scrubber System Static Pressure (Pa)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 13


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Nominal and/or Design Main Scrubber System Fan Flowrate (m3/s)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 14


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Main Scrubber Collection Efficiency at Highest Flowrate
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 15


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Main Scrubber system Static Pressure at Highest Flowrate (Pa)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 16

        primesection.questions.Add(questionprime)
        count += 1

        'Highest Flowrate across the Main Scrubber Room (m3/s)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 17

        primesection.questions.Add(questionprime)
        count += 1

        'Main Scrubber Collection Efficiency at Lowest Flowrate
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 18

        primesection.questions.Add(questionprime)
        count += 1

        'Main Scrubber System Static Pressure at Lowest Flowrate (Pa)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 19

        primesection.questions.Add(questionprime)
        count += 1

        'Lowest Flowrate across the Main Scrubber Room (m3/s)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 20

        primesection.questions.Add(questionprime)
        count += 1
        Return primesection
    End Function
    Public Function populate_General_Human_Scrubber_Equipment_Data() As Sections
        'General Human/Scrubber Equipment Data
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "General_Human/Scrubber_Equipment_Data"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 6


        'Main Scrubber Equipment Surface Multiplier
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 21

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Main Scrubber Equipment Heat Dissipation Multiplier
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 22


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Main Scrubber Equipment Moisture Dissipation Multiplier
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 23

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection

    End Function
    Public Function Populate_Initial_Conditions_Inside_the_RA() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Initial_Conditions_Inside_the_RA"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 7


        'Initial Ambient Temperature (C)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 24

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Initial Ambient Pressure (kPa)(Velocity)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 25

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Initial Average relative humidity (%)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 26


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function
    Public Function Populate_Initial_Conditions_Outside_the_RA() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Initial_Conditions_Outside_the_RA"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 8


        'Initial Ambient Temperature (C)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 27

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Initial Ambient Pressure (kPa)(Velocity)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 28

        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Initial Average relative humidity (%)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 29


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function
    Public Function Populate_Data_for_Outside_Environment() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Data_for_Outside_Environment"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 9


        'Thermal Resistance of Outside Air Heat Transfer (m2.K / W)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 30


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Specific heat of outside air (kJ / kg.K)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 31


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Outside Heat generated by people (W)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 32


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Outside Heat generated by equipment (W)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 33


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Outside Heat generated by electronic equipment (W)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 34


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Moisture generated by people (kg moisture / hr person)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 35


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Outside Moisture generated by equipment (kg moisture)  
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 36


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1
        Return primesection
    End Function
    Public Function Populate_RA_Side_Wall_Thermal_RA_Insulation() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "RA_Side_Wall_Thermal_RA_Insulation"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 10

        'Total RA side wall surface (m2)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 37


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'make questionprime
        questionprime = New Questions
        questionprime.Index = 38


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'make questionprime
        questionprime = New Questions
        questionprime.Index = 39


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function

    Public Function Populate_RA_Roof_Thermal_Insulation() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "RA_Roof_Thermal_Insulation"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 11


        'Total RA Roof surface (m2)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 40


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function

    Public Function Populate_RA_Floor_Thermal_Insulation() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "RA_Floor_Thermal_Insulation"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 12


        'Total RA Floor area (m2)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 41


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Total RA Floor surface that is in contact with outside air (m2)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 42


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function

    Public Function Populate_RA_Floor_Thermal_Insulation_Under_Occupants() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "RA_Floor_Thermal_Insulation_Under_Occupants"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 13


        'Personal Insulation Thermal Resistance (m2.K / W)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 43


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Total RA Floor area covered by personal insulation (%)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 44


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        Return primesection
    End Function

    Public Function Populate_Thermal_Personal_Insulation_under_Occupants() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Thermal_Personal_Insulation_under_Occupants"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 14


        'Personal Insulation Thermal Resistance (m2.K / W)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 45


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Total personal insulation area under an occupant (m2)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 46


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1
        Return primesection
    End Function

    Public Function Populate_Miscellaneous_Data() As Sections
        Dim primesection As New ClsRefugeUserInput.Sections
        primesection.Title = "Miscellaneous_Data"
        primesection.questions = New List(Of Questions)


        Dim questionprime As Questions 'declare temp variable for the structure 
        Dim count As Integer = 0
        Dim BasicID As Integer = 15

        'Personal Insulation Heat Production (W/person)
        questionprime = New Questions
        questionprime.Index = 47


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1

        'Personal Insulation Moisture Production  (kg moisture/hr.person)
        'make questionprime
        questionprime = New Questions
        questionprime.Index = 48


        'add the question to the structure
        primesection.questions.Add(questionprime)
        count += 1
        Return primesection
    End Function


    Public Sub populateStructrueInit()

    End Sub

    Public Function FileExportMultiflexComma() As String

    End Function
    ''' <summary>
    ''' Exports information to Multiflux by Arranging information in a commma separated values to be loaded by excel
    ''' sets values that have been loaded and generates a multiflux document for export.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function FileExportMultiflux(sep As String) As String

    End Function

    Public Function FileLoadMultiFlux(ByRef sr As StreamReader, sep As String) As Boolean

        Return True
    End Function

    Public Function FileRevertCancel(ByRef sr As StringReader, count As Integer) As Boolean

        Return True
    End Function

    Public Function FileLoadTemplate(ByRef sr As StringReader, count As Integer) As Boolean

        Return True
    End Function


    ''' <summary>
    ''' Only a block tagged "RefugePositionTemplate" is added; any other tag adds nothing and still
    ''' returns True.
    ''' </summary>
    Public Function FileLoadTemplateOK(ByRef sr As StringReader, count As Integer, Sep As String) As Boolean
        'VsVersion has already been read once and at this point skipped by find template
        Dim VsVersion As VsFileReader = New VsFileReader(sr, Sep)
        Dim SaveTemplateSTruct As New SaveLoadClassRefuge.SaveTemplateStructure
        If VsVersion.VersionNumber = "RefugePositionTemplate" Then
            ' TemplateName is always this fixed tag, so it cannot tell templates apart.
            SaveTemplateSTruct.TemplateName = VsVersion.VersionNumber
            ' The blocks are read in this order with these end tags: static variables, then the
            ' scrubber table, then the other table.
            SaveTemplateSTruct.StaticVars = VsVersion.LoadVariablesEndTag("EndTempLight")
            SaveTemplateSTruct.tablestructScrub = VsVersion.LoadStructureList(Of SaveLoadClassRefuge.SaveTemplateTableStructureScrubber)("EndTableScrubber")
            SaveTemplateSTruct.tablestruct = VsVersion.LoadStructureList(Of SaveLoadClassRefuge.SaveTemplateTableStructure)("EndTable")

            ' Each call appends, so loading the same template twice leaves two entries.
            saveloadcls.SaveTemplateStructureList.Add(SaveTemplateSTruct)
        End If

        Return True

    End Function
End Class
