' Holds the refuge input form as data: a list of titled sections, each a list of numbered
' questions with a description and a numeric result, plus the holder types used for saving and
' loading. Fifteen builder functions each return one section, and populateStructrueInit puts them
' in a fixed order in InitSectionslist. FileExportMultiflux walks that list into text: a version
' line, then a header line per section and a line per question. FileLoadMultiFlux reads such text
' back and replaces InitSectionslist with what it finds. The loader accepts a question line only
' when its number equals a running count from 1, so exported numbers must run 1, 2, 3 and so on in
' list order.
Imports System.IO
Imports System.IO.StringReader
''' <summary>
''' Holds save/load pairs and templates; template rows keep every value, positions and multipliers
''' included, as strings, so any numeric use needs a conversion.
''' </summary>
Public Class SaveLoadClassRefuge
    Public Structure SaveLoadStructure
        Dim Save As String
        Dim Load As String
    End Structure

    ''' <summary>
    ''' Both lists are created here so callers can Add to Saveloadstruct and
    ''' SaveTemplateStructureList straight after New; SaveTempStructure keeps its default, with its
    ''' own lists left Nothing.
    ''' </summary>
    Public Sub New()
        Saveloadstruct = New List(Of SaveLoadStructure)
        SaveTemplateStructureList = New List(Of SaveTemplateStructure)

    End Sub
    ''' <summary>
    ''' One named template: StaticVars is a single string, while tablestruct and tablestructScrub
    ''' hold one entry per row, and both lists are Nothing in a freshly declared value.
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
    ''' Questions is a value type, so reading InitSectionslist(i).questions(j) gives a copy; to
    ''' change a Result, copy the item, set the field and assign it back into the list.
    ''' </summary>
    Public Structure Questions
        'From the developers point of view every section must have a number which can not change
        'so that the question can be found during loading and saving.
        Public Index As Integer
        Public Description As String
        Public Result As Double
    End Structure
    ''' <summary>
    ''' Copying a Sections copies Title, but both copies share the same questions list, so adding to
    ''' one adds to the other.
    ''' </summary>
    Public Structure Sections
        'Sections
        Public Title As String  '- needs to be localized
        Public questions As List(Of Questions)
    End Structure

    ''' <summary>
    ''' Running question number: New and FileLoadMultiFlux set it to 1, and the loader adds one for
    ''' each question line it reads, whether the line matched or not.
    ''' </summary>
    Public questionindexcount As Integer
    Public SaveLoad As SaveLoadClassRefuge.SaveLoadStructure

    Public Sub New()
        questionindexcount = 1

    End Sub

    ''' <summary>
    ''' Each builder follows the same steps: it declares a local Sections, sets Title, creates the
    ''' questions list, then adds questions in the order they should appear in the export. The first
    ''' question here comes from populate_question_helper called with no arguments.
    ''' </summary>
    Function populate_Capacity() As Sections

        Dim Section1 As Sections

        Section1.Title = "Capacity"
        Section1.questions = New List(Of Questions)

        Section1.questions.Add(populate_question_helper)


        Section1.questions.Add(populate_question_helper(
              "Maximum Number of Occupants",
              2))


        Return Section1

    End Function

    ''' <summary>
    ''' Title text goes into the export's header line as-is, so a title must not hold the separator;
    ''' a tab inside it would make the header three fields long, and it would be read back as a
    ''' question.
    ''' </summary>
    Function populate_Main_Shelter_Room_Dimensions() As Sections

        Dim Section2 As Sections

        Section2.Title = "Main Shelter Room Dimensions"
        Section2.questions = New List(Of Questions)


        Section2.questions.Add(populate_question_helper(
                               "Main Shelter Room Length",
                               XlftM))


        Section2.questions.Add(populate_question_helper(
                         "Main Shelter Room Width",
                          XlftM))

        Section2.questions.Add(populate_question_helper(
            "Main Shelter Room Height",
            XlftM))

        Return Section2

    End Function

    Function populate_Utility_Purging_Main_Scrubber_Room_Dimensions() As Sections

        Dim Section3 As Sections

        Section3.Title = "Utility/Purging/Main Scrubber Room Dimensions"
        Section3.questions = New List(Of Questions)

        Section3.questions.Add(populate_question_helper("Average Utility/Purging/Main Scrubber Room Length",
            XlftM))

        Section3.questions.Add(populate_question_helper("Average Utility/Purging/Main Scrubber Room Width",
            XlftM))

        Section3.questions.Add(populate_question_helper(
            "Average Utility/Purging/Main Scrubber Room Height (for CO2 Absorbed Calculation)",
            XlftM))

        Return Section3

    End Function

    Function populate_Connection_between_Utility_Purging_Main_Scrubber_Room_and_Main_Shelter_Room() As Sections

        Dim Section4 As Sections

        Section4.Title = "Connection between Utility/Purging/Main Scrubber Room and Main Shelter Room"
        Section4.questions = New List(Of Questions)

        Section4.questions.Add(populate_question_helper("Exposed door/Opening/Airlock height",
            XlftM))

        Section4.questions.Add(populate_question_helper("Exposed door/Opening/Airlock width",
            XlftM))

        Section4.questions.Add(populate_question_helper("Wall Thickness",
            XlftM))


        Return Section4

    End Function


    ''' <summary>
    ''' Only two questions; the order of the Adds is the order of their lines under this section's
    ''' header.
    ''' </summary>
    Function populate_Main_Scrubber_Data() As Sections
        Dim Section5 As Sections
        Section5.Title = "Main Scrubber Data"
        Section5.questions = New List(Of Questions)

        Section5.questions.Add(populate_question_helper("Main Scubber flowrate at steady state",
            XflowM))
        Section5.questions.Add(populate_question_helper("Number of Main Scrubbers",
            2))

        Return Section5
    End Function

    Function populate_General_Human_Scrubber_Equipment_Data() As Sections

        Dim Section6 As Sections

        Section6.Title = "General Human Scrubber Equipment Data"
        Section6.questions = New List(Of Questions)

        Section6.questions.Add(populate_question_helper("Total moisture carrying capacity of Main Scrubbers",
            XhumiditycapM))

        Section6.questions.Add(
            populate_question_helper("Heat Generated by an Average Occupant",
                XheatperpersonM))

        Section6.questions.Add(
            populate_question_helper("CO2 Generated by an average Occupant excreting through respiratory system",
                XCO2PersonM))


        Section6.questions.Add(populate_question_helper("Average Occupant O2 Consumption",
            XO2Person))

        Section6.questions.Add(
            populate_question_helper(
                "Radiative Heat Loss parameter for Average Occupant, sensible heat (b). Constant heat input into shelter determined by convective heat input into shelter.",
                Xunityless))

        Section6.questions.Add(
            populate_question_helper(
                "Heat Transfer Coefficient ratio (a). Convective part of heat loss proportional to difference between temperature of shelter and occupants.",
                Xunityless))

        Section6.questions.Add(
            populate_question_helper("Occupant's Surface Area Sweating",
                XSquareMetre))


        Return Section6

    End Function

    Function Populate_Initial_Conditions_Inside_the_RA() As Sections

        Dim Section7 As Sections

        ' The trailing space is part of the title, so the export writes it and the loader keeps it
        ' in the title it reads back; the later titles that end in a space behave the same way.
        Section7.Title = "Initial Conditions Inside the RA "
        Section7.questions = New List(Of Questions)


        Section7.questions.Add(
            populate_question_helper(
                "Initial Maximum CO2 Concentration",
                Xunityless))

        Section7.questions.Add(
            populate_question_helper(
                "Initial CO2 Concentration (only used if the main scrubbers are "":off:"")",
                Xunityless))


        Section7.questions.Add(populate_question_helper("Initial Temperature",
            XdegC))

        Section7.questions.Add(
            populate_question_helper("Initial Relative Humidity",
                Xunityless))


        Section7.questions.Add(
            populate_question_helper("Initial O2 concentration",
                Xunityless))


        Return Section7

    End Function

    Function Populate_Initial_Conditions_Outside_the_RA() As Sections

        Dim Section8 As Sections

        Section8.Title = "Initial Conditions Outside the RA "
        Section8.questions = New List(Of Questions)

        Section8.questions.Add(
            populate_question_helper(
                "Outside Air Temperature",
                XdegC))


        Section8.questions.Add(
            populate_question_helper("Relative Humidity Outside of the RA",
                Xunityless))

        Section8.questions.Add(
            populate_question_helper("Methane concentration Outside of the RA",
                Xunityless))


        Return Section8

    End Function


    Function Populate_Data_for_Outside_Environment() As Sections

        Dim Section9 As Sections

        Section9.Title = "Data for Outside Environment "
        Section9.questions = New List(Of Questions)

        Section9.questions.Add(
            populate_question_helper("Thermal Resistivity of Ventilation Air Duct",
                XResistivityRaw))


        Section9.questions.Add(
            populate_question_helper("effective emmissivity of the mining area",
                Xunityless))

        Section9.questions.Add(
            populate_question_helper("Surface Temperature of Host Rock or Back of Airway (CO2 Residence Time)",
                XdegC))

        Section9.questions.Add(
            populate_question_helper("Water temperature storage (if immersed)",
                XdegC))


        Return Section9

    End Function

    Function Populate_RA_Side_Wall_Thermal_RA_Insulation() As Sections

        Dim Section10 As Sections

        Section10.Title = "RA Side Wall Thermal RA Insulation "
        Section10.questions = New List(Of Questions)

        Section10.questions.Add(
            populate_question_helper("RA Side wall equivalent insulation thermal conductivity",
                XwPerMK))

        Section10.questions.Add(
            populate_question_helper("Thickness of Equivalent RA Side Insulation",
                XlftM))

        Section10.questions.Add(
            populate_question_helper("RA Side Insulation Heat Capacity Per Volume",
                XenergyDensity))

        Return Section10

    End Function

    Function Populate_RA_Roof_Thermal_Insulation() As Sections

        Dim Section11 As Sections

        Section11.Title = "RA Roof Thermal Insulation "
        Section11.questions = New List(Of Questions)

        Section11.questions.Add(
            populate_question_helper("Thermal Conductivity of RA Roof Insulation",
                XwPerMK))

        Section11.questions.Add(
            populate_question_helper("Thickness of RA Roof Insulation",
                XlftM))

        Section11.questions.Add(
            populate_question_helper("Heat Capacity per unit volume of RA Roof Insulation",
                XenergyDensity))

        Return Section11

    End Function


    Function Populate_RA_Floor_Thermal_Insulation() As Sections

        Dim Section12 As Sections

        Section12.Title = "RA Floor Thermal Insulation "
        Section12.questions = New List(Of Questions)

        Section12.questions.Add(
            populate_question_helper("Thermal Conductivity of RA Floor Insulation",
                XwPerMK))

        Section12.questions.Add(
            populate_question_helper(
                "Thickness of RA Floor Insulation",
                XlftM))

        Section12.questions.Add(
            populate_question_helper("Heat Capacity Per Volume of RA Floor Insulation",
                XenergyDensity))

        Return Section12

    End Function


    Function Populate_RA_Floor_Thermal_Insulation_Under_Occupants() As Sections

        Dim Section13 As Sections

        Section13.Title = "RA Floor Thermal Insulation under the Occupants "
        Section13.questions = New List(Of Questions)

        Section13.questions.Add(
            populate_question_helper(
                "Thermal Conductivity of RA Floor Insulation under Occupants",
                XwPerMK))

        Section13.questions.Add(
            populate_question_helper(
                "Thickness of RA Floor Insulation under Occupants",
                XlftM))

        Section13.questions.Add(
            populate_question_helper(
                "Heat Capacity Per Volume of RA Floor Insulation under Occupants (typically 10 times the capacity of concrete)",
                XenergyDensity))

        Return Section13

    End Function

    Function Populate_Thermal_Personal_Insulation_under_Occupants() As Sections

        Dim Section14 As Sections
        Section14.Title = "Thermal Personal Insulation under Occupants (beds inside RA)"
        Section14.questions = New List(Of Questions)

        Section14.questions.Add(
            populate_question_helper(
                "Thermal Resistance of Temporary Personal Insulation (beds covering the occupantsunder the occupants)",
                XresistanceM))

        Section14.questions.Add(
            populate_question_helper("clothing weight per area",
                XEnergyDensity))

        Return Section14
    End Function

    Function Populate_Miscellaneous_Data() As Sections

        Dim Section15 As Sections
        Section15.Title = "Miscellaneous Data"
        Section15.questions = New List(Of Questions)


        Section15.questions.Add(
            populate_question_helper("Screw Pump Flowrate (gallon/min)",
                XflowM))


        Section15.questions.Add(
            populate_question_helper("Net Vent Flow through Utility/Purging/Main Scrubber Room",
                Xfc))

        Section15.questions.Add(
            populate_question_helper(
                "CO2 Concentration in Utility/Purging/Main Scrubber Room at the inflow to the system",
                Xppm))

        Section15.questions.Add(
            populate_question_helper(
                "Volume of Soda lime used per mass of water vapor absorbed (swimmers float on water for the Main Scrubbers) This is NOT carbon dioxide absorbed, but water vapor absorbed",
                XDensity))

        Section15.questions.Add(
            populate_question_helper(
                "Thermal Energy required to evaporate Water for 100% RH Mixture Ratio (for use with immersed scrubbers)",
                XenergyDensity))

        Section15.questions.Add(
            populate_question_helper(
                "Mixture Ratio, 100% RH (for use with immersed scrubbers)",
                Xunityless))

        Section15.questions.Add(
            populate_question_helper(
                "base temperature for CDD Calculation",
                XdegC))

        Section15.questions.Add(
            populate_question_helper(
                "Volume Flow Rate of CO2 by Average Occupant at Standard Temperature and Pressure",
                XcfmPerPerson))


        Return Section15

    End Function
    'This Sections variable is what should be widely used to create report.
    Public InitSectionslist As List(Of Sections)

    ''' <summary>
    ''' Rebuilds the form from scratch: a new list replaces InitSectionslist, dropping any loaded
    ''' answers, and the order of the fifteen Adds below is the order of sections in an export.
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

    ''' <summary>
    ''' Passes a tab as the separator, so the text can be split by the same tab that
    ''' FileLoadMultiFlux splits each line on.
    ''' </summary>
    Public Function FileExportMultiflexComma() As String
        Return FileExportMultiflux(vbTab)
    End Function
    ''' <summary>
    ''' Builds the whole text in memory. InitSectionslist must already be set, by
    ''' populateStructrueInit or a load, because its Count is read directly. With a tab separator, a
    ''' section titled Capacity holding a question with Index 1 and Result 12 gives the lines
    ''' "Capacity&lt;tab&gt;Section" and "1&lt;tab&gt;text&lt;tab&gt;12".
    ''' </summary>
    Public Function FileExportMultiflux(sep As String) As String
        Dim sb As New System.Text.StringBuilder

        ' This line has two fields, so if the loader is handed it first, it treats it like a
        ' section header: it opens a section titled Version that closes with no questions at the
        ' next header.
        sb.AppendLine("Version" + sep + "Version 2")


        For i = 0 To InitSectionslist.Count - 1 Step 1
            ' The title line is written once per section, before its questions.
            sb.AppendLine(InitSectionslist(i).Title + sep + "Section")
            For j = 0 To InitSectionslist(i).questions.Count - 1
                ' Index and Result become text through concatenation; a Description that holds the
                ' separator adds fields, and the loader then keeps only the first three.
                sb.AppendLine(InitSectionslist(i).questions(j).Index & sep & InitSectionslist(i).questions(j).Description & sep & InitSectionslist(i).questions(j).Result)


            Next

        Next

        Return sb.ToString
    End Function
    ''' <summary>
    ''' Reads header and question lines from sr in GoTo loops: START opens a section from a header
    ''' line, and STARTINSIDE adds question lines to it until a line with two or fewer fields or the
    ''' end of data. For example, "Capacity&lt;tab&gt;Section" opens Capacity;
    ''' "1&lt;tab&gt;d&lt;tab&gt;12", with the counter at 1, becomes question 1 with Result 12 and
    ''' the counter moves to 2; the next header closes Capacity, and numbering goes on at 3.
    ''' </summary>
    Public Function FileLoadMultiFlux(ByRef sr As StreamReader, sep As String) As Boolean

        Dim l As String
        Dim lst() As String
        ' A first line must exist: START splits l without checking for Nothing, so an empty stream
        ' throws there.
        l = sr.ReadLine() 'expect to be section


        Dim count As Integer
        Dim linesplit() As String
        Dim Section1 As Sections
        Dim question1 As Questions

        Dim SectionList As List(Of Sections)
        'register all questions
        SectionList = New List(Of Sections)

        ' Question lines are matched by their number, counted from 1 across the sections as the
        ' section builders and the export number them. The field is public and keeps the next
        ' number after loading.
        questionindexcount = 1

' Re-entered after a tabless line is skipped, so leading lines without tabs are passed over until
' a header appears.
FileLoadMultiFluxLast:
        'assume that the correct version types and correct
        'START PROCESSING A SECTION-----------------------------------------------------------------------
START:  'assume that a line exists as previously confirmed.
        'verify if section
        'start a section.
        lst = l.Split(vbTab)

        ' Two or more fields mark a header, and only the first field becomes the title, so
        ' "Capacity<tab>Section" gives the title Capacity.
        If lst.Count > 1 Then


            count = 0
            Section1 = New Sections
            Section1.Title = lst(0)
            Section1.questions = New List(Of Questions)

            'REGISTER ALL QUESTIONS
            'add all answers

            l = sr.ReadLine()

            'FIND EACH ANSWER AND STORE
STARTINSIDE:
            ' In Visual Basic, a string compared = Nothing is also true for an empty string, so a
            ' blank line ends the load just as the end of the stream does; either way the reader
            ' is closed here and the open section is kept.
            If l = Nothing Then
                sr.Close()
                'add last section
                SectionList.Add(Section1)
                GoTo ENDA
            Else
                'loop through each question in each section and add non question answers
                linesplit = l.Split(vbTab)
                ' A line of three tab-separated fields is a question line. A header such as
                ' "Capacity<tab>Section", a tabless line or the end of data closes the section.
                If linesplit.Count > 2 Then

                    'line must be answer and not a question. startprocess a question
                    question1 = New Questions

                    ' IsNumeric is checked first so the string-to-number comparison below cannot
                    ' throw on text. The first field must equal the question's number.
                    If IsNumeric(linesplit(0)) Then
                        If linesplit(0) = questionindexcount Then

                            question1.Index = questionindexcount
                            question1.Description = linesplit(1)
                            ' The third field's text is converted to Double here; text that does
                            ' not parse as a number makes this conversion throw.
                            question1.Result = linesplit(2)


                        Else
                            'order may be different
                        End If
                    Else
                        'they are not following the provided format
                    End If

                    ' The question is added even when the number check fails, then with Index 0,
                    ' Description Nothing and Result 0, and the counter still advances. If a file
                    ' lacks question 3, the line numbered 4 meets a counter of 3 and is stored
                    ' empty, and every later line is off by one as well.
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
                    ' The header line already in l is reused by START without a new read, so it
                    ' becomes the title of the next section.
                    GoTo START

                End If
            End If
        Else
            ' A tabless line where a header is expected is skipped, and reading continues with the
            ' next line.
            l = sr.ReadLine
            GoTo FileLoadMultiFluxLast
        End If

ENDA:

        ' The loaded list replaces the built form outright: titles, descriptions and the number of
        ' questions all come from the file, not from the section builders.
        InitSectionslist = SectionList

        ' Every path that reaches here returns True; bad input shows up as an exception or as
        ' empty questions, not as False.
        Return True


    End Function
    Public Function FileRevertCancel(ByRef sr As StringReader, count As Integer) As Boolean
        Return True
    End Function

#Region "Load Template Data"

    Public Function FileLoadTemplate(ByRef sr As StringReader, count As Integer) As Boolean
        Return True
    End Function
    Public Function FileLoadTemplateOK(ByRef sr As StringReader, count As Integer, Sep As String) As Boolean
        Return True

    End Function

#End Region

End Class
