Imports System.IO

''' <summary>
''' GIF LZW encoder. Encode writes the minimum code size byte, then the variable-width code stream
''' in length-prefixed sub-blocks, then a zero terminator. Table and bit state live in fields and
''' are set up in Compress.
''' </summary>
Public Class LZWEncoder
  Private Shared ReadOnly EOF As Integer = -1
  Private imgW, imgH As Integer
  Private pixAry As Byte()
  Private initCodeSize As Integer
  Private remaining As Integer
  Private curPixel As Integer

  ' GIF Image compression routines
  ' Lempel-Ziv compression based on 'compress'.

  ' General DEFINEs

  Private Shared ReadOnly BITS As Integer = 12

  Private Shared ReadOnly HSIZE As Integer = 5003 ' 80% occupancy

  ' GIF Image compression - modified 'compress'
  ' Based on: compress.c - File compression ala IEEE Computer, June 1984.

  Dim n_bits As Integer ' number of bits/code
  Dim maxbits As Integer = BITS ' user settable max # bits/code
  Dim maxcode As Integer ' maximum code, given n_bits
  Dim maxmaxcode As Integer = 1 << BITS ' should NEVER generate this code

  ''' <summary>
  ''' A slot holding -1 is empty; cl_hash sets every slot to -1.
  ''' </summary>
  Dim htab(HSIZE - 1) As Integer
  Dim codetab(HSIZE - 1) As Integer

  Dim free_ent As Integer = 0 ' first unused entry

  ' block compression parameters -- after all codes are used up,
  ' and compression rate changes, start over.
  Dim clear_flg As Boolean = False

  ' Algorithm:  use open addressing double hashing (no chaining) on the
  ' prefix code / next character combination.  We do a variant of Knuth's
  ' algorithm D (vol. 3, sec. 6.4) along with G. Knott's relatively-prime
  ' secondary probe.  Here, the modular division first probe is gives way
  ' to a faster exclusive-or manipulation.  Also do block compression with
  ' an adaptive reset, whereby the code table is cleared when the compression
  ' ratio decreases, but after the table fills.  The variable-length output
  ' codes are re-sized at this point, and a special CLEAR code is generated
  ' for the decompressor.  Late addition:  construct the table according to
  ' file size for noticeable speed improvement on small files.

  Dim g_init_bits As Integer
  Dim ClearCode As Integer
  Dim EOFCode As Integer

  Dim cur_accum As Integer = 0
  Dim cur_bits As Integer = 0

  Dim masks() As Integer = {&H0, &H1, &H3, &H7, &HF, &H1F, &H3F, &H7F,
    &HFF, &H1FF, &H3FF, &H7FF, &HFFF, &H1FFF, &H3FFF, &H7FFF,
    &HFFFF}

  ' Number of characters so far in this 'packet'
  Dim a_count As Integer

  '  Define the storage for the packet accumulator
  Dim accum(0 To 255) As Byte

  ''' <summary>
  '''  Add a character to the end of the current packet, and if it is 254
  '''  characters, flush the packet to disk.
  ''' </summary>
  Private Sub char_out(ByVal c As Byte, ByVal outs As Stream)
    accum(a_count) = c
    a_count += 1
    ' Packets are flushed at 254 bytes, so the count always fits in the single length byte that
    ' flush_char writes.
    If (a_count >= 254) Then flush_char(outs)
  End Sub

  ''' <summary>
  '''  Clear out the hash table
  '''  table clear for block compress
  ''' </summary>
  Private Sub cl_block(ByVal outs As Stream)
    cl_hash(hsize)
    free_ent = ClearCode + 2
    clear_flg = True

    output(ClearCode, outs)
  End Sub

  ''' <summary>
  '''  Reset code table
  ''' </summary>
  Private Sub cl_hash(ByVal hsize As Integer)
    For i As Integer = 0 To hsize - 1
      htab(i) = -1
    Next i
  End Sub

  Private Sub output(ByVal code As Integer, ByVal outs As Stream)

    Dim masks() As Integer = {&H0, &H1, &H3, &H7, &HF, &H1F, &H3F, &H7F,
   &HFF, &H1FF, &H3FF, &H7FF, &HFFF, &H1FFF, &H3FFF,
   &H7FFF, &HFFFF}

    ' masks(cur_bits) keeps only the pending bits, and the new code goes above them. cur_bits is
    ' always below 8 on entry.
    cur_accum = (cur_accum And masks(cur_bits)) Or (code << cur_bits)
    cur_bits += n_bits

    While (cur_bits >= 8)
      char_out(CByte(cur_accum And &HFF), outs)
      cur_accum >>= 8
      cur_bits -= 8
    End While

    '* If the next entry is going to be too big for the code size,
    '* then increase it, if possible.

    If (free_ent > maxcode OrElse clear_flg) Then

      If (clear_flg) Then

        n_bits = g_init_bits
        maxcode = GetMaxCode(n_bits)
        clear_flg = False
      Else
        n_bits += 1
        ' Once the width reaches 12 bits, maxcode becomes 4096, which free_ent never exceeds, so
        ' the width stops growing.
        If (n_bits = maxbits) Then
          maxcode = maxmaxcode
        Else
          maxcode = GetMaxCode(n_bits)
        End If
      End If
    End If

    ' At EOF the leftover bits are padded out to a whole byte and the partial packet is flushed.
    If (code = EOFCode) Then
      ' At EOF, write the rest of the buffer.
      While (cur_bits > 0)
        char_out(CByte((cur_accum And &HFF)), outs)
        cur_accum >>= 8
        cur_bits -= 8
      End While

      flush_char(outs)

    End If
  End Sub

  Private Function GetMaxCode(ByVal n_bits As Integer) As Integer
    Return (1 << n_bits) - 1
  End Function

  ''' <summary>
  '''  Return the next pixel from the image
  ''' </summary>
  Private Function nextPixel() As Integer

    ' EOF is -1, so it can never be confused with a pixel value in the range 0..255.
    If (remaining = 0) Then Return EOF

    remaining -= 1

    Dim pix As Byte = pixAry(curPixel)
    curPixel += 1

    Return pix And &HFF
  End Function

  Private Sub Compress(ByVal init_bits As Integer, ByVal outs As Stream)
    ' Set up the globals:  g_init_bits - initial number of bits
    g_init_bits = init_bits

    ' Set up the necessary values
    clear_flg = False
    n_bits = g_init_bits
    maxcode = GetMaxCode(n_bits)

    ' Example: color_depth 8 gives initCodeSize 8 and init_bits 9, so ClearCode is 256, EOFCode is
    ' 257 and the first free code is 258.
    ClearCode = 1 << (init_bits - 1)
    EOFCode = ClearCode + 1
    free_ent = ClearCode + 2

    Dim ent As Integer = nextPixel()

    Dim hshift As Integer = 0
    Dim fcode As Integer
    fcode = hsize
    While (fcode < 65536)
      hshift += 1
      fcode = fcode << 1
    End While
    ' With HSIZE 5003 the loop runs 4 times (5003 << 4 = 80048), so hshift ends as 4. Then (c <<
    ' 4) Xor ent stays below 4096 for c < 256 and ent < 4096, which is inside the table.
    hshift = 8 - hshift                ' set hash code range bound

    Dim hsize_reg = hsize
    cl_hash(hsize_reg)                    ' clear hash table

    output(ClearCode, outs)

' A hash hit extends the current string: control jumps back here and reads the next pixel without
' emitting a code.
Outer:
    Dim c As Integer = nextPixel()

    While (c <> EOF)

      ' The key packs the pixel above 12 bits and the prefix code below them. Because ent < 4096,
      ' different pairs always give different keys.
      fcode = (c << BITS) + ent
      Dim i As Integer = (c << hshift) Xor ent       ' xor hashing

      If (htab(i) = fcode) Then
        ent = codetab(i)
        GoTo Outer
      ElseIf (htab(i) >= 0) Then
        ' non-empty slot
        Dim disp = hsize_reg - i     ' secondary hash (after G. Knott)
        ' At slot 0 the displacement would equal the table size, so 1 is used instead to make the
        ' probe move.
        If (i = 0) Then
          disp = 1
        End If
        Do
          i -= disp
          If (i < 0) Then
            i += hsize_reg
          End If

          If htab(i) = fcode Then
            ent = codetab(i)
            GoTo Outer
          End If
        Loop While (htab(i) >= 0)
      End If
      output(ent, outs)
      ent = c
      ' Once 4096 codes are used, no entry is added; a clear code is emitted and codes restart
      ' from ClearCode + 2.
      If (free_ent < maxmaxcode) Then

        codetab(i) = free_ent
        free_ent += 1
        htab(i) = fcode

      Else
        cl_block(outs)
      End If

      c = nextPixel()
    End While

    'Put out the final code.
    output(ent, outs)
    output(EOFCode, outs)

  End Sub


  Private Sub flush_char(ByVal outs As Stream)
    If (a_count > 0) Then
      ' Each sub-block is a count byte followed by that many data bytes.
      outs.WriteByte(CByte(a_count))
      outs.Write(accum, 0, a_count)
      a_count = 0
    End If
  End Sub

  Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal pixels As Byte(), ByVal color_depth As Integer)
    imgW = width
    imgH = height
    pixAry = pixels
    ' The GIF minimum code size is at least 2, so 1-bit images still use 2.
    initCodeSize = Math.Max(2, color_depth)
  End Sub

  Public Sub Encode(ByVal os As Stream)
    os.WriteByte(CByte(initCodeSize))
    ' pixels must hold at least width * height bytes; reading stops after that many.
    remaining = imgW * imgH 'reset navigation variables
    curPixel = 0
    compress(initCodeSize + 1, os) 'compress and write the pixel data
    ' A zero-length sub-block ends the image data.
    os.WriteByte(CByte(0)) 'write block terminator
  End Sub

End Class
