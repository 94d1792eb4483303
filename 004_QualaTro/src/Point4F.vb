#Region "Point4F.vb"
''' <summary>
''' Only X, Y, Z, W, Value, Dimension and Point keep a value. These auto properties are what binary
''' serialization stores.
''' </summary>
<Serializable> Public Structure Point4F

	Public Property X As Single
	Public Property Y As Single
	Public Property Z As Single
	Public Property W As Single

	''' <summary>
	''' The value a point carries, and the dimension (series) it belongs to: the keys the
	''' SortPoint4F comparers order by.
	''' </summary>
	Public Property Value As Single
	Public Property Dimension As Integer
	''' <summary>
	''' The position of the point along its series (SortCustom.SortPoint5F orders by it).
	''' </summary>
	Public Property Point As Single

	''' <summary>
	''' This and the properties below always read 0 and discard any value written to them.
	''' </summary>
	Public Property dX As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property dY As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property Q As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property P As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property E As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property PW As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property A As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property B As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property C As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	Public Property D As Single
		Get
			Return 0
		End Get
		Set(value As Single)
		End Set
	End Property

	''' <summary>
	''' The arguments are not stored, so every property reads 0 after this constructor.
	''' </summary>
	Public Sub New(_x As Single, _y As Single, _mx As Single, _my As Single)

	End Sub

End Structure

#End Region
