' Declares the state of an LZW encoder over a width-by-height array of pixel bytes. That state
' covers code widths, a hash table and code table, clear and end codes, and a byte accumulator
' with bit masks. It is built from the image size, the pixels and the colour depth, and Encode
' takes the output stream.
Imports System.IO

#Region "Codigo rescatado de proyecto GifDecoder"
Public Class LZWEncoder

    ''' <summary>
    ''' -1 is outside the 0 to 255 range of a Byte, so held in an Integer it cannot be mistaken for
    ''' a pixel value.
    ''' </summary>
    Private Shared ReadOnly EndOfFile As Integer = -1


    Private imageWidth As Integer

    Private imageHeight As Integer

    Private pixelData As Byte()

    Private initialCodeSize As Integer

    Private remainingPixels As Integer

    Private currentPixel As Integer


    ''' <summary>
    ''' The largest code twelve bits can carry is 2^12 - 1 = 4095.
    ''' </summary>
    Private Shared ReadOnly MaxBitsLimit As Integer = 12


    Private Shared ReadOnly HashTableSizeLimit As Integer = 5003


    Private bitCount As Integer


    Private maxBitCount As Integer


    Private maxCode As Integer


    Private maxMaxCode As Integer


    Private hashTable As Integer()

    Private codeTable As Integer()


    Private hashTableSize As Integer


    Private clearFlag As Boolean


    Private initialBits As Integer


    Private clearCode As Integer


    Private endCode As Integer


    Private currentAccumulator As Integer


    Private currentBits As Integer


    Private bitMasks As Integer()


    Private accumulatorCount As Integer


    Private accumulator As Byte()


    Public Sub New(width As Integer, height As Integer, pixels As Byte(), color_depth As Integer)
    End Sub


    Private Sub AddByte(value As Byte, output As IO.Stream)
    End Sub


    Private Sub FlushBytes(output As IO.Stream)
    End Sub


    Private Sub ResetHashTable(size As Integer)

    End Sub


    Private Sub Compress(initBits As Integer, output As System.IO.Stream)

    End Sub


    Public Sub Encode(os As System.IO.Stream)
    End Sub


    Private Sub ClearBlock(output As System.IO.Stream)

    End Sub


    Private Function GetMaxCode(bits As Integer) As Integer
    End Function


    Private Function NextPixel() As Integer
    End Function

    Private Sub WriteCode(code As Integer, output As IO.Stream)
    End Sub


End Class
#End Region
