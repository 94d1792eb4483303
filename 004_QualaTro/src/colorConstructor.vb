''' <summary>
''' Describes a colour scale: measurand ranges matched with colour arrays, display flags, and low
''' and high bounds clamped so they never go negative. Clone copies shallowly, so the clone shares
''' the ranges and colors arrays with the original.
''' </summary>
Public Structure colorConstructor
    Public ranges() As PointF          ' measurand range for the colour array
    Public colors() As colorArray
    Public ShowAsColourBlocks As Boolean
    Private _low As Int32
    Private _high As Int32

    Public Function Clone() As colorConstructor
        Return DirectCast(MemberwiseClone(), colorConstructor)
    End Function

    Public Property low() As Integer
        Get
            Return _low
        End Get
        Set(ByVal value As Integer)
            ' Negative input becomes 0. For example, setting -5 stores 0 and setting 7 stores 7.
            If value < 0 Then
                _low = 0
            Else : _low = value
            End If
        End Set
    End Property

    Public Property high As Integer
        Get
            Return _high
        End Get
        Set(ByVal value As Integer)
            ' Zero or negative input becomes 0, so -3 stores 0. The result matches low's clamp,
            ' since 0 maps to 0 either way.
            If value <= 0 Then
                _high = 0
            Else : _high = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Constant True. Nothing stored here affects it.
    ''' </summary>
    Public ReadOnly Property lowHide As Boolean
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property highHide As Boolean
        Get
            Return True
        End Get
    End Property

    Public hideRange As Boolean
    Public makeStaticFlag As Boolean
    Public spreadMethod As Int32             ' Pad/Repeat/Reflect
End Structure
