''' <summary>
''' Describes a frame as a millisecond duration and an image, with a constructor taking a duration
''' and a bitmap and a read-write property for each.
''' </summary>
Public Class Frame
    Public Sub New(duration As Integer, img As System.Drawing.Bitmap)

    End Sub
    Dim m_msDuration As Integer
    Public Property MilliSecondDuration As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    Dim m_image As Image
    Public Property Bitmap As Image
        Get
            Return Nothing
        End Get
        Set(ByVal value As Image)

        End Set
    End Property
End Class
