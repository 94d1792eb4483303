''' <summary>
''' One gas row: a name, two property page references for value and fixed settings, and a template
''' value.
''' </summary>
Public Class GasProperty

    ''' <summary>
    ''' The constructor writes these fields through the properties rather than directly, so any
    ''' logic later added to a setter also runs at construction.
    ''' </summary>
    Private _Name As String
    Private _ValueProperty As SyncGasPropertyPage.GasPropertyPage
    Private _FixedProperty As SyncGasPropertyPage.GasPropertyPage
    Private _TemplateValue As Single

    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(ByVal value As String)
            ' Any string, including Nothing or an empty one, is stored unchanged, since the setter
            ' does no validation.
            _Name = value
        End Set
    End Property
    Public Property ValueProperty() As SyncGasPropertyPage.GasPropertyPage
        Get
            Return Me._ValueProperty
        End Get
        Set(ByVal value As SyncGasPropertyPage.GasPropertyPage)
            Me._ValueProperty = value
        End Set
    End Property
    Public Property FixedProperty() As SyncGasPropertyPage.GasPropertyPage
        Get
            Return Me._FixedProperty
        End Get
        Set(ByVal value As SyncGasPropertyPage.GasPropertyPage)
            Me._FixedProperty = value
        End Set
    End Property
    Public Property TemplateValue() As Single
        Get
            Return Me._TemplateValue
        End Get
        Set(ByVal value As Single)
            ' A Double assigned here must be narrowed to Single, so it can lose precision.
            Me._TemplateValue = value
        End Set
    End Property

    ''' <summary>
    ''' Both pages are stored as given without a null check, so either may be Nothing, and one page
    ''' may serve as both value and fixed property.
    ''' </summary>
    Public Sub New(ByVal valueProp As SyncGasPropertyPage.GasPropertyPage, ByVal fixedProp As SyncGasPropertyPage.GasPropertyPage, ByVal gasName As String)

        Me.ValueProperty = valueProp
        Me.FixedProperty = fixedProp
        Me.Name = gasName
        ' TemplateValue always starts at 0, whatever pages are passed in.
        Me.TemplateValue = 0.0F

    End Sub

End Class
