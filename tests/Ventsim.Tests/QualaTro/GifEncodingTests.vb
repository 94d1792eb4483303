Imports System.Drawing
Imports System.IO
Imports Xunit
Imports QualaTro

Namespace QualaTro
    ''' <summary>The LZW encoder's output, framed as a GIF, decodes back with System.Drawing.</summary>
    Public Class GifEncodingTests

        ''' <summary>
        ''' A fixed pattern of colour indexes from 0 to colours - 1. It is recomputed when checking,
        ''' so the expected pixels need no stored copy.
        ''' </summary>
        Private Shared Function Pixel(x As Integer, y As Integer, colours As Integer) As Byte
            Return CByte((x * 31 + y * 17 + x * y) Mod colours)
        End Function

        ' 2 colour bits (minimum code size 2) and 8 bits on a 120 x 90 pattern: the 8-bit image fills
        ' the 4096-code table, so the encoder also emits a clear code and starts over.
        <Theory>
        <InlineData(2, 16, 12)>
        <InlineData(8, 120, 90)>
        Public Sub EncodedPixelsDecodeBackAsWritten(depth As Integer, w As Integer, h As Integer)
            ' 1 << depth gives the palette size: 4 colours for depth 2, 256 for depth 8.
            Dim colours = 1 << depth
            Dim pixels(w * h - 1) As Byte
            For y = 0 To h - 1
                For x = 0 To w - 1
                    pixels(y * w + x) = Pixel(x, y, colours)
                Next
            Next
            Using ms As New MemoryStream()
                Dim bw As New BinaryWriter(ms)
                bw.Write(System.Text.Encoding.ASCII.GetBytes("GIF89a"))
                bw.Write(CShort(w)) : bw.Write(CShort(h))
                ' Packed screen byte: &H80 sets the global colour table flag, and depth - 1 goes
                ' both in bits 4 to 6 and in the low bits, giving a table of 2^depth entries. For
                ' depth 2 this is &H91. A background index and aspect ratio of 0 follow.
                bw.Write(CByte(&H80 Or ((depth - 1) << 4) Or (depth - 1))) : bw.Write(CByte(0)) : bw.Write(CByte(0))
                For i = 0 To colours - 1
                    ' Each index i gets the colour (i, 255 - i, 3i mod 256). The red channel alone
                    ' is distinct for every index, so the decoded colour names the index that was
                    ' encoded.
                    bw.Write(CByte(i)) : bw.Write(CByte(255 - i)) : bw.Write(CByte((i * 3) And 255))
                Next
                ' Image descriptor: separator &H2C, left and top of 0, the size, and a packed byte
                ' of 0 for no local colour table and no interlace.
                bw.Write(CByte(&H2C)) : bw.Write(CShort(0)) : bw.Write(CShort(0)) : bw.Write(CShort(w)) : bw.Write(CShort(h)) : bw.Write(CByte(0))
                ' Flush so the header bytes are in ms before the encoder appends the image data
                ' after them.
                bw.Flush()
                Call New LZWEncoder(w, h, pixels, depth).Encode(ms)
                ' &H3B is the GIF trailer. The stream is then rewound so Bitmap reads from the
                ' header.
                ms.WriteByte(&H3B)
                ms.Position = 0
                Using bmp As New Bitmap(ms)
                    Assert.Equal(New Size(w, h), bmp.Size)
                    For y = 0 To h - 1
                        For x = 0 To w - 1
                            Dim i = Pixel(x, y, colours)
                            Assert.Equal(Color.FromArgb(i, 255 - i, (i * 3) And 255).ToArgb, bmp.GetPixel(x, y).ToArgb)
                        Next
                    Next
                End Using
            End Using
        End Sub
    End Class
End Namespace
