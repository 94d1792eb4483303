''' <summary>
''' Holds refuge save and load data as plain structures: pairs of Save and Load strings, and named
''' templates whose static variables and two row tables are all kept as strings. No constructor is
''' declared, so both lists stay Nothing until assigned.
''' </summary>
Public Class SaveLoadClassRefuge
    Public Saveloadstruct As List(Of SaveLoadStructure)
    Public SaveTemplateStructureList As List(Of SaveTemplateStructure)
    Public SaveTempStructure As SaveTemplateStructure
    Public Structure SaveLoadStructure
        Dim Save As String
        Dim Load As String
    End Structure
    Public Structure SaveTemplateStructure
        Dim TemplateName As String
        Dim StaticVars As String
        Dim tablestruct As List(Of SaveTemplateTableStructure)
        Dim tablestructScrub As List(Of SaveTemplateTableStructureScrubber)
    End Structure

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

End Class
