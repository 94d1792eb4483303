''' <summary>
''' The simulation's regulator table, as dlgSuggestRegulator reads it: Regulators(ITEM_NONE) is the
''' first regulator, and an empty orifice area there means the project has none.
''' </summary>
Public Class RegulatorRecord
    Public orifice_area As String
End Class

Public Class SimulationDataStore
    Public Regulators As New List(Of RegulatorRecord) From {New RegulatorRecord()}
End Class

Public Class vSimConst
    Public Const ITEM_NONE As Integer = 0
End Class

Public Module FansSupport
    Public SimData As New SimulationDataStore

    ''' <summary>
    ''' Keeps what a number box may hold (digits, one decimal separator and a leading minus sign)
    ''' and returns the caret moved back past the characters dropped before it. finish writes the
    ''' result back to the box itself, as a box that is left passes no place for it.
    ''' </summary>
    Public Sub FormatDigits(sender As Object, text As String, selectionStart As Integer, finish As Boolean,
                            ByRef formattedText As String, ByRef cursorPosition As Integer, Optional direction As Integer = 0)
        Dim separator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim kept As New Text.StringBuilder
        Dim caret As Integer = 0
        For i As Integer = 0 To If(text, "").Length - 1
            Dim c As Char = text(i)
            Dim keep As Boolean = Char.IsDigit(c) OrElse (c = "-"c AndAlso kept.Length = 0) OrElse
                (c = separator(0) AndAlso Not kept.ToString().Contains(separator))
            If keep Then kept.Append(c)
            If keep AndAlso i < selectionStart Then caret += 1
        Next
        formattedText = kept.ToString()
        cursorPosition = caret
        If finish AndAlso TypeOf sender Is TextBox Then CType(sender, TextBox).Text = formattedText
    End Sub

    ''' <summary>
    ''' No language tables ship with the program, so the form keeps its designer text.
    ''' </summary>
    Public Sub LoadLanguage()
    End Sub
End Module

''' <summary>
''' disProperty is True while a caller rebinds the list.
''' </summary>
Partial Public Class ComboBoxSeperator
    Public Property disProperty As Boolean
End Class

''' <summary>
''' The current database's fan library, as the fan import places and numbers a new fan.
''' </summary>
Public Module FanDatabaseState
    Public gDatabase As New VentsimData.clsVentsimDatabase

    ''' <summary>One more than the highest fan number in the library; 1 for an empty library.</summary>
    Public ReadOnly Property nextFanID As Integer
        Get
            Dim fans = VentsimObjects.FanDatabaseCreatorUI.GetDatabase(gDatabase).fans
            Return If(fans.Count = 0, 1, fans.Max(Function(f) f.fanID) + 1)
        End Get
    End Property

    ''' <summary>The length unit the model shows.</summary>
    Public ReadOnly Property visibleUnitLength As QualaTro.AllUnitType
        Get
            Return If(Old_UnitsConversion.metricUnits, QualaTro.AllUnitType.Length_m, QualaTro.AllUnitType.Length_ft)
        End Get
    End Property

    ''' <summary>A length in metres or feet in the other unit (or the same).</summary>
    Public Function ConvertUnitsAndGet(value As Single, fromUnit As QualaTro.AllUnitType, toUnit As QualaTro.AllUnitType) As Single
        If fromUnit = toUnit Then Return value
        If fromUnit = QualaTro.AllUnitType.Length_m AndAlso toUnit = QualaTro.AllUnitType.Length_ft Then Return CSng(value / 0.3048)
        If fromUnit = QualaTro.AllUnitType.Length_ft AndAlso toUnit = QualaTro.AllUnitType.Length_m Then Return CSng(value * 0.3048)
        Throw New ArgumentException("Cannot convert " & fromUnit.ToString() & " to " & toUnit.ToString() & ".")
    End Function

    ''' <summary>A fan from the service starts from empty fan data, as a new fan of the library.</summary>
    Public Sub ApiFanUpdateWithDB(fan As VentsimObjects.Fan)
        fan.fanData = New VentsimObjects.FanData
    End Sub

    ''' <summary>The fan details the library keeps: its number and its description (the model).</summary>
    Public Function packet(apiFan As RecommendFan.ApiFan, fanID As Integer) As Object
        Dim table As New Hashtable
        table("ID") = fanID
        table("DESCRIPTION") = If(apiFan.FanDatabase Is Nothing, "", apiFan.FanDatabase.Model)
        Return table
    End Function
End Module

''' <summary>
''' Where the fan library puts a new fan.
''' </summary>
Public Module FanLibraryUI
    Private Const Spacing As Double = 10

    ''' <summary>The first place along x, a spacing apart, that no fan of the library stands on.</summary>
    Public Function GetOpenSpace() As QualaTro.VectorType
        Dim fans = VentsimObjects.FanDatabaseCreatorUI.GetDatabase(gDatabase).fans
        Dim x As Double = 0
        While fans.Any(Function(f) f.location.x = x AndAlso f.location.y = 0 AndAlso f.location.z = 0)
            x += Spacing
        End While
        Return New QualaTro.VectorType(x, 0, 0)
    End Function
End Module

Partial Public Class ComboBoxSeperator
    ''' <summary>What the list keeps apart.</summary>
    Public Enum AddItem
        SeperateFan
    End Enum

    Public Property Type As AddItem
End Class

Partial Public Class ApiFanImportUtility
    ''' <summary>Whether the fan library already holds a fan imported for this model.</summary>
    Public Function IsExistingImportedFolder(model As String) As Boolean
        Dim fans = VentsimObjects.FanDatabaseCreatorUI.GetDatabase(gDatabase).fans
        Return fans.Any(Function(f) f.fanData IsNot Nothing AndAlso f.fanData.description = model)
    End Function
End Class
