''' <summary>
''' A class containing the model corner coordinates
''' </summary>
Public Class clsCoordinates
    ''' <summary>
    ''' Header handed to the constructor and kept for the lifetime of this instance.
    ''' </summary>
    Private _fileHeader As TypeVentsimFileHeader


    ''' <summary>
    ''' ByRef lets the caller pass its own variable, but the constructor only reads it and stores
    ''' its value in _fileHeader, never reassigning the argument.
    ''' </summary>
    Public Sub New(ByRef fileHeader As TypeVentsimFileHeader)
        _fileHeader = fileHeader
    End Sub


    Public Function _CoordCenter() As vectordbl3

    End Function

    Public Function _ModelSize() As vectordbl3

    End Function
    ''' <summary>
    ''' These System.ComponentModel attributes group the property under "Graphics" in a property
    ''' grid; DefaultValue("10") is only the value a grid treats as unchanged or resets to, so the
    ''' property still starts as Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Graphics"),
     System.ComponentModel.Description("LevelRange"),
     System.ComponentModel.DefaultValue("10")>
    Public Property LevelRange As String

    ''' <summary>
    ''' Unlike the attributed properties, AutoGrid gets its starting value, True, from this
    ''' declaration and carries no category or description for a property grid.
    ''' </summary>
    Public Property AutoGrid As Boolean = True

    ''' <summary>
    ''' The coordinate centre and range values are held as strings, so numeric use needs parsing;
    ''' DefaultValue("0") is grid metadata only.
    ''' </summary>
    <System.ComponentModel.Category("ModelCoordinates"),
    System.ComponentModel.DefaultValue("0"),
    System.ComponentModel.Description("CoordinateCentreEasting")>
    Public Property CoordinateCentreEasting As String


    <System.ComponentModel.Category("ModelCoordinates"),
     System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Description("CoordinateCentreNorthing")>
    Public Property CoordinateCentreNorthing As String

    <System.ComponentModel.Category("ModelCoordinates"),
     System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Description("CoordinateCentreElevation")>
    Public Property CoordinateCentreElevation As String

    <System.ComponentModel.Category("ModelCoordinates"),
     System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Description("CoordinateRangeElevation")>
    Public Property CoordinateRangeElevation As String

    <System.ComponentModel.Category("ModelCoordinates"),
     System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Description("CoordinateRangeNorthing")>
    Public Property CoordinateRangeNorthing As String

    <System.ComponentModel.Category("ModelCoordinates"),
     System.ComponentModel.DefaultValue("0"),
     System.ComponentModel.Description("CoordinateRangeEasting")>
    Public Property CoordinateRangeEasting As String

    ''' <summary>
    ''' SpacingGrid shares LevelRange's "10" reset value while starting as Nothing.
    ''' </summary>
    <System.ComponentModel.Category("ModelCoordinates"),
     System.ComponentModel.DefaultValue("10"),
     System.ComponentModel.Description("SpacingGrid")>
    Public Property SpacingGrid As String


    Public Sub InheritFromCommonCopy(loadedCommonVariables As CommonCopy)
    End Sub
End Class
