#Region "helperFunctions"
Public Class TextAndImageCell
    Inherits DataGridViewTextBoxCell


    Dim imageValue As Image
    Dim imageSize As Size
    Public Overrides Function Clone() As Object
        Return CType(MyBase.Clone(), TextAndImageCell)


    End Function
    Public Property Image() As Image
        Get
            Return imageValue
        End Get
        Set(value As Image)
            imageValue = value
        End Set
    End Property
    ''' <summary>
    ''' Paint draws the cell value when it is an Image, not the Image property.
    ''' </summary>
    Protected Overloads Overrides Sub Paint(
  ByVal graphics As System.Drawing.Graphics,
  ByVal clipBounds As System.Drawing.Rectangle,
  ByVal cellBounds As System.Drawing.Rectangle,
  ByVal rowIndex As Integer,
  ByVal cellState As System.Windows.Forms.DataGridViewElementStates,
  ByVal value As Object,
  ByVal formattedValue As Object,
  ByVal errorText As String,
  ByVal cellStyle As System.Windows.Forms.DataGridViewCellStyle,
  ByVal advancedBorderStyle As System.Windows.Forms.DataGridViewAdvancedBorderStyle,
  ByVal paintParts As System.Windows.Forms.DataGridViewPaintParts)

        ' Paint the base content
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState,
                     value, formattedValue, errorText, cellStyle,
                     advancedBorderStyle, paintParts)

        ' If the value of the cell as an image, draw it on top of the 
        ' other cell content.
        If ((TypeOf value Is Image) _
                    AndAlso Me.OwningTextAndImageColumn IsNot Nothing _
                    AndAlso ((paintParts And
                    DataGridViewPaintParts.ContentForeground) >
                    DataGridViewPaintParts.None)) Then

            Dim valueImage = CType(value, Image)

            ' Create a destination rectangle that positions the image
            ' at the left of the cell, and offset from the top by 2 pixels.
            Dim destRect = New Rectangle(cellBounds.X + 2, cellBounds.Y + 2,
                                         valueImage.Width, valueImage.Height)

            ' Draw the image clipped to the cell. 
            Dim state = graphics.Save()
            ' Save and Restore keep this clip from carrying into later painting. Images larger
            ' than the cell are cut at its edge.
            graphics.SetClip(cellBounds)
            graphics.DrawImage(valueImage, destRect)
            graphics.Restore(state)
        End If
    End Sub
    Private ReadOnly Property OwningTextAndImageColumn() As TextAndImageColumn
        Get
            ' TryCast gives Nothing for any other column type, so the cell then paints as text
            ' only.
            Return TryCast(Me.OwningColumn, TextAndImageColumn)
        End Get
    End Property
End Class

#End Region
