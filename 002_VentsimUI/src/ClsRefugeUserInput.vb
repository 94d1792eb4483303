Imports System.IO
Imports System.IO.StringReader
''' <summary>
''' All fields are held as strings; this class does no numeric conversion.
''' </summary>
Public Class SaveLoadClassRefuge
    Public Structure SaveLoadStructure
        Dim Save As String
        Dim Load As String
    End Structure

    ''' <summary>
    ''' Both lists are created here so callers can Add at once.
    ''' </summary>
    Public Sub New()
        Saveloadstruct = New List(Of SaveLoadStructure)
        SaveTemplateStructureList = New List(Of SaveTemplateStructure)

    End Sub
    ''' <summary>
    ''' A template holds a block of static variables and two Xpos/Ypos tables, the second for
    ''' scrubbers.
    ''' </summary>
    Public Structure SaveTemplateStructure
        Dim TemplateName As String
        Dim StaticVars As String
        Dim tablestruct As List(Of SaveTemplateTableStructure)
        Dim tablestructScrub As List(Of SaveTemplateTableStructureScrubber)
    End Structure
    Public Saveloadstruct As List(Of SaveLoadStructure)

    Public SaveTemplateStructureList As List(Of SaveTemplateStructure)
    Public Structure SaveTemplateTableStructure
        Dim Index As String
        Dim Xpos As String
        Dim Ypos As String
        Dim SurfaceMultiplier As String
        Dim HeatDissipationMultiplier As String
        Dim MoistureDissipationMultiplier As String
    End Structure

    Public Structure SaveTemplateTableStructureScrubber
        Dim IndexScrubber As String
        Dim XposScrubber As String
        Dim YposScrubber As String
        Dim SurfaceMultiplier As String
    End Structure
    Public SaveTempStructure As SaveTemplateStructure
End Class


Public Class ClsRefugeUserInput

    ''' <summary>
    ''' Questions and Sections are structures, so an element read from a List is a copy. To change a
    ''' Result, modify a local copy and assign it back to the list slot. Copies of a Sections still
    ''' share one questions list.
    ''' </summary>
    Public Structure Questions
        'From the developers point of view every section must have a number which can not change
        'so that the question can be found during loading and saving.
        Public Index As Integer
        Public Description As String
        Public Result As Double
    End Structure
    Public Structure Sections
        'Sections
        Public Title As String  '- needs to be localized
        Public questions As List(Of Questions)
    End Structure

    Public questionindexcount As Integer
    Public SaveLoad As SaveLoadClassRefuge.SaveLoadStructure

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
    'This Sections variable is what should be widely used to create report.
    Public InitSectionslist As List(Of Sections)

    ''' <summary>
    ''' The order of these Add calls is a contract. typerefuge1 reads sections by position, for
    ''' example Item(1) for the main shelter room, so moving a section changes what the view reads.
    ''' </summary>
    Public Sub populateStructrueInit()

        InitSectionslist = New List(Of Sections)
        InitSectionslist.Add(populate_Capacity())
        InitSectionslist.Add(populate_Main_Shelter_Room_Dimensions())
        InitSectionslist.Add(populate_Utility_Purging_Main_Scrubber_Room_Dimensions())
        InitSectionslist.Add(populate_Connection_between_Utility_Purging_Main_Scrubber_Room_and_Main_Shelter_Room())
        InitSectionslist.Add(populate_Main_Scrubber_Data())
        InitSectionslist.Add(populate_General_Human_Scrubber_Equipment_Data())
        InitSectionslist.Add(Populate_Initial_Conditions_Inside_the_RA())
        InitSectionslist.Add(Populate_Initial_Conditions_Outside_the_RA())
        InitSectionslist.Add(Populate_Data_for_Outside_Environment())
        InitSectionslist.Add(Populate_RA_Side_Wall_Thermal_RA_Insulation())
        InitSectionslist.Add(Populate_RA_Roof_Thermal_Insulation())
        InitSectionslist.Add(Populate_RA_Floor_Thermal_Insulation())
        InitSectionslist.Add(Populate_RA_Floor_Thermal_Insulation_Under_Occupants())
        InitSectionslist.Add(Populate_Thermal_Personal_Insulation_under_Occupants())
        InitSectionslist.Add(Populate_Miscellaneous_Data())

    End Sub

    Public Function FileExportMultiflexComma() As String
        ' This passes vbTab, so the output is tab-separated, which is also the only separator the
        ' loader splits on.
        Return FileExportMultiflux(vbTab)
    End Function
    Public Function FileExportMultiflux(sep As String) As String
        Dim sb As New System.Text.StringBuilder

        ' The first line holds the version, e.g. "Version<tab>Version 2"; the loader does not
        ' check it.
        sb.AppendLine("Version" + sep + "Version 2")


        For i = 0 To InitSectionslist.Count - 1 Step 1
            For j = 0 To InitSectionslist(i).questions.Count - 1
                ' The title line is written before every question, not once per section. A section
                ' with three questions gets three identical header lines, and a section with no
                ' questions writes nothing.
                sb.AppendLine(InitSectionslist(i).Title + sep + "Section")
                ' Result is formatted by & with the current culture. An unanswered room width is
                ' written as "3<tab><tab>0". A Description containing a tab would shift the fields
                ' on reload.
                sb.AppendLine(InitSectionslist(i).questions(j).Index & sep & InitSectionslist(i).questions(j).Description & sep & InitSectionslist(i).questions(j).Result)


            Next

        Next

        Return sb.ToString
    End Function
    Public Function FileLoadMultiFlux(ByRef sr As StreamReader, sep As String) As Boolean

        Dim l As String
        Dim lst() As String
        ' The first line read must already be a header. If the caller has not consumed the version
        ' line, it becomes a section titled "Version".
        l = sr.ReadLine() 'expect to be section


        Dim count As Integer
        Dim linesplit() As String
        Dim Section1 As Sections
        Dim question1 As Questions

        Dim SectionList As List(Of Sections)
        'register all questions
        SectionList = New List(Of Sections)

        Dim storedcount As Integer = 1
        Dim storedline As String

FileLoadMultiFluxLast:
        'assume that the correct version types and correct
        'START PROCESSING A SECTION-----------------------------------------------------------------------
START:  'assume that a line exists as previously confirmed.
        'verify if section
        'start a section.
        lst = l.Split(vbTab)

        ' A line counts as a section header only when it contains a tab; its first field becomes
        ' the title and the rest is ignored. Splitting always uses vbTab, so the sep argument has
        ' no effect on loading.
        If lst.Count > 1 Then


            count = 0
            ' Reset for each section because question lines are matched by their position counted
            ' from 0. The field is public and keeps the last section's line count after loading.
            questionindexcount = 0
            Section1 = New Sections
            Section1.Title = lst(0)
            Section1.questions = New List(Of Questions)

            'REGISTER ALL QUESTIONS
            'add all answers

            l = sr.ReadLine()

            'FIND EACH ANSWER AND STORE
STARTINSIDE:
            ' `l = Nothing` on a String is also True for an empty string, so a blank line ends the
            ' load just as the end of the stream does. The open section is kept, and the reader is
            ' closed only on this path.
            If l = Nothing Then
                sr.Close()
                'add last section
                SectionList.Add(Section1)
                GoTo ENDA
            Else
                'loop through each question in each section and add non question answers
                linesplit = l.Split(vbTab)
                ' Every line containing a tab is taken as a question line here, including a
                ' repeated header such as "Capacity<tab>Section". Only a tabless line or the end
                ' of data closes the section.
                If linesplit.Count > 1 Then

                    'line must be answer and not a question. startprocess a question
                    question1 = New Questions

                    ' IsNumeric is checked first so the string-to-number comparison below cannot
                    ' throw on text. The first field must equal the line's 0-based position within
                    ' the current section.
                    If IsNumeric(linesplit(0)) Then
                        If linesplit(0) = questionindexcount Then

                            question1.Index = questionindexcount
                            question1.Description = linesplit(1)
                            ' A matching line needs a third field that converts to Double, or this
                            ' assignment throws.
                            question1.Result = linesplit(2)


                        Else
                            'order may be different
                        End If
                    Else
                        'they are not following the provided format
                    End If

                    ' The question is added even when the index did not match, as a default value
                    ' with Index 0 and Result 0. The list therefore keeps one entry per question
                    ' line.
                    Section1.questions.Add(question1)

                    ' autoincrement the important value 
                    questionindexcount = questionindexcount + 1
                    l = sr.ReadLine()
                    GoTo STARTINSIDE

                Else
                    'line is a section
                    'end section above
                    'begin new section
                    SectionList.Add(Section1)
                    If storedcount = 0 Then GoTo ENDA
                    l = storedline
                    storedcount = 0
                    GoTo START

                End If
            End If
        Else
            ' A tabless line where a header is expected is remembered in storedline and skipped,
            ' and reading continues with the next line.
            storedline = l
            l = sr.ReadLine
            storedcount = 1
            GoTo FileLoadMultiFluxLast
        End If

ENDA:

        ' The whole list is replaced by what the file held, in file order. Sections missing from
        ' the file are gone. typerefuge1 reads Item(1), Item(3) and Item(5) by position, so it
        ' gets whatever landed there, or throws if the list is shorter.
        InitSectionslist = SectionList

        ' Always True; a malformed stream shows up as an exception, not as False.
        Return True


    End Function
    ''' <summary>
    ''' Reads nothing from sr and always returns True, as does FileLoadTemplate.
    ''' </summary>
    Public Function FileRevertCancel(ByRef sr As StringReader, count As Integer) As Boolean
        Return True
    End Function

#Region "Load Template Data"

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

#End Region

End Class
