Public Class NinetyDegreeRotatedLabel
    Inherits Label

    Private _rotationAngle As Integer
    Public Property RotationAngle() As Integer
        Get
            Return _rotationAngle
        End Get
        Set(ByVal value As Integer)
            ' VB Mod keeps the sign, so 450 becomes 90 but -90 stays -90.
            _rotationAngle = value Mod 360
            Invalidate() ' Redraw the label with the new rotation angle
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Const packageOrLine As Integer = 0
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Using stringFormat As New StringFormat()
            ' Set the string format to wrap text for long labels
            stringFormat.FormatFlags = StringFormatFlags.LineLimit Or StringFormatFlags.NoClip
            stringFormat.Alignment = StringAlignment.Center
            stringFormat.LineAlignment = StringAlignment.Center

            ' Set padding to give a margin between the text box and text
            Dim padding As Single = 5.0F

            ' Adjust bounds to create space for padding
            Dim paddedBounds As New RectangleF(ClientRectangle.Left + padding, ClientRectangle.Top + padding, ClientRectangle.Width - (2 * padding), ClientRectangle.Height - (2 * padding))

            ' Create temporary Bitmap and Graphics objects
            Using wordBitmap As New Bitmap(ClientRectangle.Width, ClientRectangle.Height),
               graphics As Drawing.Graphics = Drawing.Graphics.FromImage(wordBitmap)

                graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

                ' Draw the text on the temporary graphics
                ' Set rotation
                graphics.TranslateTransform(ClientSize.Width / 2, ClientSize.Height / 2)
                graphics.RotateTransform(RotationAngle) ' Adjust the angle as needed

                ' Returning here still disposes the bitmap and graphics, and nothing is copied
                ' to the screen.
                If String.IsNullOrEmpty(Text) Then Return
                ' Draw text at (0, 0) since the origin is translated to the center
                Dim stringToDraw = Me.Text

                ' Draw the bounding box (rectangle) with a dark green color
                Dim rectX As Single = -ClientSize.Width / 2  ' Adjust starting X position for rectangle
                Dim rectY As Single = -ClientSize.Height / 2 ' Adjust starting Y position for rectangle
                Dim rectWidth As Single = ClientSize.Width
                Dim rectHeight As Single = ClientSize.Height - 10  ' Account for top and bottom margins
                Using pen As Pen = New Pen(Color.FromArgb(0, 64, 0), 1) ' Dark green border
                    ' With the designer height of 16, the box starts at y = 0 relative to the
                    ' centre and is 6 high.
                    graphics.DrawRectangle(pen, rectX + packageOrLine, rectY + 8, rectWidth - packageOrLine, rectHeight) ' Use 1px width for the border
                End Using

                ' Draw the text
                Using drawFont As New Font(MyBase.Font.FontFamily, MyBase.Font.Size, FontStyle.Regular)
                    ' paddedBounds is in client coordinates but is drawn under the centre
                    ' transform, so it sits shifted by half the client size.
                    graphics.DrawString(stringToDraw, drawFont, Brushes.IndianRed, paddedBounds, stringFormat)

                    ' With the designer size 73×16 this gives xOffset = -36.5 and yOffset = 2.
                    Dim xOffset As Single = -(Me.Width) / 2 + packageOrLine
                    Dim yOffset As Single = (Me.Height - 12) / 2
                    ' Every paint overwrites the stored angle with 270. A value set through
                    ' RotationAngle therefore affects only the first rotation of the next
                    ' paint.
                    _rotationAngle = 270 Mod 360
                    graphics.TranslateTransform(xOffset, yOffset)
                    graphics.RotateTransform(_rotationAngle)
                    graphics.DrawString(stringToDraw, drawFont, Brushes.IndianRed, 0, 0, stringFormat)
                    ' Transforms are undone in reverse order so the graphics return to the
                    ' centred, rotated state.
                    graphics.RotateTransform(-_rotationAngle)
                    graphics.TranslateTransform(-xOffset, -yOffset)
                End Using
                ' Draw the image on the main graphics
                e.Graphics.DrawImage(wordBitmap, 0, 0)
            End Using
        End Using
    End Sub
End Class
