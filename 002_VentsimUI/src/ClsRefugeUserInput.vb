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
    Public Sub New()
        ' Question numbering starts from 1. The fifteen section builders below define 54 questions
        ' under 15 titles.
        questionindexcount = 1

    End Sub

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

    ''' <summary>
    ''' Two questions. The first takes whatever the helper gives with no arguments, but it still
    ''' counts as an entry in this section.
    ''' </summary>
    Function populate_Capacity() As Sections

        Dim Section1 As Sections

        Section1.Title = "Capacity"
        Section1.questions = New List(Of Questions)

        Section1.questions.Add(populate_question_helper)


        ' The literal 2 is also passed for Number of Main Scrubbers; the other questions use named
        ' unit constants.
        Section1.questions.Add(populate_question_helper(
              "Maximum Number of Occupants",
              2))


        Return Section1

    End Function

    ''' <summary>
    ''' Length, width and height, all in XlftM.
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

    ''' <summary>
    ''' The same three dimensions for the utility room. Its height label marks it as the input to
    ''' the CO2 absorbed calculation.
    ''' </summary>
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

    ''' <summary>
    ''' Opening height and width, then wall thickness, all in XlftM.
    ''' </summary>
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
    ''' The flowrate uses XflowM; the scrubber count uses the same literal 2 as the occupant count.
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

    ''' <summary>
    ''' Seven questions: scrubber moisture capacity, then per-occupant heat, CO2 and O2, the
    ''' unitless coefficients b and a, and sweating surface area.
    ''' </summary>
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

    ''' <summary>
    ''' Concentrations and humidity here use Xunityless; only the temperature carries a unit.
    ''' </summary>
    Function Populate_Initial_Conditions_Inside_the_RA() As Sections

        Dim Section7 As Sections

        Section7.Title = "Initial Conditions Inside the RA "
        Section7.questions = New List(Of Questions)


        Section7.questions.Add(
            populate_question_helper(
                "Initial Maximum CO2 Concentration",
                Xunityless))

        ' The doubled quote marks put literal quotes around :off: in the label.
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

    ''' <summary>
    ''' Outside temperature, humidity and methane concentration; only the temperature carries a
    ''' unit.
    ''' </summary>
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


    ''' <summary>
    ''' Duct resistivity, emissivity and two temperatures.
    ''' </summary>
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

    ''' <summary>
    ''' Conductivity, thickness and heat capacity per volume, in that order. The roof, floor and
    ''' under-occupant sections repeat these units.
    ''' </summary>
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

    ''' <summary>
    ''' The same three questions and units as the side wall section.
    ''' </summary>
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


    ''' <summary>
    ''' The same three questions and units as the side wall section.
    ''' </summary>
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


    ''' <summary>
    ''' The same pattern again, for the floor directly beneath the occupants.
    ''' </summary>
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

        ' XEnergyDensity differs from XenergyDensity only in case, which Visual Basic ignores, so
        ' both name the same member.
        Section14.questions.Add(
            populate_question_helper("clothing weight per area",
                XEnergyDensity))

        Return Section14
    End Function

    ''' <summary>
    ''' Eight questions, the largest section: flows, a ppm concentration and several coefficients
    ''' for immersed scrubbers.
    ''' </summary>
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


    Public Function FileLoadTemplateOK(ByRef sr As StringReader, count As Integer, Sep As String) As Boolean
        Return True

    End Function
End Class
