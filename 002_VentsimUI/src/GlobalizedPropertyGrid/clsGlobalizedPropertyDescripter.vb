' Provides the plumbing that lets settings objects be edited in a property grid. GlobalizedObject
' implements ICustomTypeDescriptor by forwarding each query to TypeDescriptor, so the grid sees
' the subclass's own attributed properties. The type converters change how single values are
' shown: Boolean as Yes/No, and strings as a pick-list of installed font names. The two settings
' classes inherit GlobalizedObject, group their properties with Category attributes, and use
' ConnectStringPropertiesConverter so they expand when nested inside another object's grid.
Imports System.ComponentModel
Imports System.Globalization


Namespace GlobalizedPropertyGrid

    Public Class GlobalizedObject
        Implements ICustomTypeDescriptor

        ''' <summary>
        ''' Caches the collection most recently built by GetProperties and is overwritten on every
        ''' call; nothing shown here reads it back.
        ''' </summary>
        Private mGlobalizedProperties As PropertyDescriptorCollection

        ' ICustomTypeDescriptor
        Public Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName
            ' Passing True as noCustomTypeDesc makes TypeDescriptor use reflected metadata instead
            ' of calling back into this ICustomTypeDescriptor, which would recurse without end.
            ' Every forwarding member below passes the same flag for the same reason.
            Return TypeDescriptor.GetClassName(Me, True)
        End Function

        Public Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes
            Return TypeDescriptor.GetAttributes(Me, True)
        End Function

        Public Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName
            Return TypeDescriptor.GetComponentName(Me, True)
        End Function

        Public Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter
            Return TypeDescriptor.GetConverter(Me, True)
        End Function

        Public Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent
            Return TypeDescriptor.GetDefaultEvent(Me, True)
        End Function

        Public Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty
            Return TypeDescriptor.GetDefaultProperty(Me, True)
        End Function

        Public Function GetEditor(ByVal editorBaseType As Type) As Object Implements ICustomTypeDescriptor.GetEditor
            Return TypeDescriptor.GetEditor(Me, editorBaseType, True)
        End Function

        Public Function GetEvents(ByVal attributes() As Attribute) As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(Me, attributes, True)
        End Function

        Public Function GetEvents() As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(Me, True)
        End Function

        ''' <summary>
        ''' The class's own properties, filtered by the attributes the grid passes (Browsable).
        ''' </summary>
        Public Function GetProperties(ByVal attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
            ' Because of the True flag, the collection holds the runtime subclass's reflected
            ' properties, e.g. CycleTime on clsSimFlywheelDiurnal, and not descriptors supplied by
            ' this class.
            mGlobalizedProperties = TypeDescriptor.GetProperties(Me, attributes, True)
            Return mGlobalizedProperties
        End Function

        Public Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
            ' Passing Nothing for the attributes means no filtering, so every public property is
            ' returned; this call also refreshes mGlobalizedProperties.
            Return GetProperties(Nothing)
        End Function

        ''' <summary>
        ''' All descriptors come from this instance, so the grid's GetValue and SetValue calls read
        ''' and write this object directly.
        ''' </summary>
        Public Function GetPropertyOwner(ByVal pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner
            Return Me
        End Function
    End Class


    Public Class GlobalizedPropertyAttribute
        Inherits Attribute

        Private mName As String
        Private mDescription As String
        Private mCategory As String
        Private mTable As String
        Private mValue As String

        Public Sub New(ByVal name As String)

        End Sub

        ''' <summary>
        ''' These are auto-implemented, so values can be given as named arguments where the
        ''' attribute is applied, for example Description:="...".
        ''' </summary>
        Public Property Name() As String

        Public Property Description() As String

        Public Property Catagory() As String

        Public Property Table() As String

        Public Property Value() As String

    End Class


    ''' <summary>
    ''' Shows a Boolean property as Yes/No text and offers a two-item drop-down.
    ''' </summary>
    Public Class YesNoTypeConverter
        Inherits TypeConverter

        ''' <summary>
        ''' Accepts any source type; ConvertFrom treats strings specially and passes every other
        ''' value to CBool.
        ''' </summary>
        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return True
        End Function

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As System.Type) As Boolean
            Return True
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is String Then
                ' The comparison ignores case, so "YES" or "yes" gives True, while "No" or any
                ' other text gives False instead of throwing.
                Return String.Equals(CStr(value), "Yes", StringComparison.OrdinalIgnoreCase)
            End If
            ' Non-string input goes through CBool: 1 gives True, 0 or Nothing gives False, and a
            ' type CBool cannot handle raises InvalidCastException.
            Return CBool(value)
        End Function


        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
            If destinationType Is GetType(String) Then
                ' This is the text the grid shows, so True is displayed as "Yes" and False as
                ' "No".
                Return If(CBool(value), "Yes", "No")
            End If
            ' For any destination other than String, the value is returned as a Boolean and not
            ' converted to that type.
            Return CBool(value)
        End Function

        Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
            Return True
        End Function

        Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
            ' The list holds True then False; the grid renders each entry through ConvertTo, so
            ' users see Yes and No. Exclusivity is not overridden, so typed text is also allowed
            ' and goes through ConvertFrom.
            Return New StandardValuesCollection(New Boolean() {True, False})
        End Function

    End Class


    Public Class YesNoAskTypeConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return True
        End Function

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As System.Type) As Boolean
            Return True
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            Return Nothing
        End Function


        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
            Return Nothing
        End Function

        Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
            Return True
        End Function

        Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
            Return Nothing
        End Function

    End Class


    Public Class FontListConverter
        Inherits StringConverter

        Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As TypeConverter.StandardValuesCollection
            ' Fills the list from the font families installed on the machine, taking each family's
            ' display name as the string value.
            Return New StandardValuesCollection(FontFamily.Families.Select(Function(f) f.Name).ToArray())
        End Function

        Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            ' Returning True makes the grid show a fixed drop-down list with no free-text entry,
            ' so users can only pick an installed family name.
            Return True
        End Function

        Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function

    End Class


    ''' <summary>
    ''' Inheriting ExpandableObjectConverter gives a nested instance an expander in the parent grid
    ''' that lists the instance's own properties.
    ''' </summary>
    Public Class ConnectStringPropertiesConverter
        Inherits ExpandableObjectConverter

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return True
        End Function

        Public Overrides Function ConvertTo(context As System.ComponentModel.ITypeDescriptorContext, culture As System.Globalization.CultureInfo, value As Object, destinationType As Type) As Object
            Return Nothing
        End Function

        Public Overrides Function CanConvertTo(context As ITypeDescriptorContext, destinationType As Type) As Boolean
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Thermal flywheel settings edited in the grid. Bound values are held as strings and carry
    ''' string defaults, while the cycle length is a Single.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimFlywheelDiurnal
        Inherits GlobalizedObject

        ''' <summary>
        ''' The default is a Single to match the property type; the grid compares the current value
        ''' with DefaultValue to decide whether to show it in bold and to enable Reset.
        ''' </summary>
        <Description("CycleTime"), DefaultValueAttribute(24.0F), Category("ThermalFlywheel")>
        Public Property CycleTime() As Single
        Public Function flyDBMin() As Single

        End Function
        Public Function flyWBMin() As Single

        End Function
        Public Function flyDBMax() As Single

        End Function
        Public Function flyWBMax() As Single

        End Function
        Private Sub RESETCycleFlyDiurnal()

        End Sub

        ''' <summary>
        ''' String defaults such as "10" match the String property type, so an unchanged value
        ''' counts as default. A numeric default on a String property would never compare equal.
        ''' </summary>
        <Category("ThermalFlywheel"), Description("AutoVariance"), DefaultValue("10")>
        Public Property AutoVariance() As String

        <DefaultValue("0"), Description("DryBulbMinimum"), Category("ThermalFlywheel")>
        Public Property DryBulbMinimum() As String

        <Description("WetBulbMinimum"), Category("ThermalFlywheel"), DefaultValue("0")>
        Public Property WetBulbMinimum() As String

        <Description("DryBulbMaximum"), Category("ThermalFlywheel"), DefaultValue("0")>
        Public Property DryBulbMaximum() As String

        <Category("ThermalFlywheel"), DefaultValue("0"), Description("WetBulbMaximum")>
        Public Property WetBulbMaximum() As String

        ''' <summary>
        ''' This property has no Category attribute, so the grid files it under its general group
        ''' and not under ThermalFlywheel. YesNoTypeConverter shows it as Yes/No, with No as the
        ''' default.
        ''' </summary>
        <DefaultValue(False), Description("RESETME"), TypeConverter(GetType(YesNoTypeConverter))>
        Public Property RESETME() As Boolean

        ''' <summary>
        ''' Like RESETME, this property has no Category attribute and uses the Yes/No converter,
        ''' with False as its default.
        ''' </summary>
        <TypeConverter(GetType(YesNoTypeConverter)), DefaultValue(False), Description("CopyToStandard")>
        Public Property CopyToStandard() As Boolean

    End Class

    ''' <summary>
    ''' Settings for ventilation air methane, all grouped under the Methane category. Two properties
    ''' are Single values with Single defaults, and the rest are strings with string defaults.
    ''' </summary>
    <TypeConverter(GetType(ConnectStringPropertiesConverter))>
    Public Class clsSimVentilationAirMethane
        Inherits GlobalizedObject

        ''' <summary>
        ''' A default of 100000.0F matches the Single property type, so the grid treats 100000 as
        ''' unchanged.
        ''' </summary>
        <Category("Methane"), Description("BaselineCO2eEmissions"), DefaultValue(100000.0F)>
        Public Property BaselineCO2eEmissions() As Single

        <Description("CO2ePricePerTonExceedance"), Category("Methane"), DefaultValue("35")>
        Public Property CO2ePricePerTonExceedance() As String

        ''' <summary>
        ''' A Single default for a Single property; typing 28 leaves the value shown as default and
        ''' not bold.
        ''' </summary>
        <DefaultValue(28.0F), Category("Methane"), Description("CO2eToCH4Ratio")>
        Public Property CO2eToCH4Ratio() As Single

        <DefaultValue("70"), Description("RegenerativeThermalOxidizerEfficiency"), Category("Methane")>
        Public Property RegenerativeThermalOxidizerEfficiency() As String

        ''' <summary>
        ''' Minimum and maximum concentrations are separate strings, e.g. "0.3" and "1.25". Nothing
        ''' here checks that the minimum stays below the maximum.
        ''' </summary>
        <Category("Methane"), DefaultValue("0.3"), Description("RegenerativeThermalOxidizerMinimumCH4Concentration")>
        Public Property RegenerativeThermalOxidizerMinimumCH4Concentration() As String

        <Description("RegenerativeThermalOxidizerMaximumCH4Concentration"), Category("Methane"), DefaultValue("1.25")>
        Public Property RegenerativeThermalOxidizerMaximumCH4Concentration() As String

        <DefaultValue("95"), Category("Methane"), Description("FlaringEfficiency")>
        Public Property FlaringEfficiency() As String

        ''' <summary>
        ''' The flaring bounds default to "15" and "100". Like the other string settings, they are
        ''' stored as typed, and any numeric parsing happens elsewhere.
        ''' </summary>
        <DefaultValue("15"), Category("Methane"), Description("FlaringMinimumCH4Concentration")>
        Public Property FlaringMinimumCH4Concentration() As String

        <Category("Methane"), DefaultValue("100"), Description("FlaringMaximumCH4Concentration")>
        Public Property FlaringMaximumCH4Concentration() As String

        <Category("Methane"), DefaultValue("95"), Description("StorageEfficiency")>
        Public Property StorageEfficiency() As String

    End Class
End Namespace
