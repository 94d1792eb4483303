' Keeps a GDI+ font together with its name and whole-number point size for text drawn through a
' SlimDX Direct3D9 device. It also holds the device and two state blocks, one for the text-mode
' render state and one for the state saved so it can be restored. Each constructor records the
' name and size and marks the object allocated.
Option Strict On
Imports SlimDX.Direct3D9

Public Class clsFont

    Public Const MaxNumfontVertices As Integer = 50 * 6

    Private m_Font As System.Drawing.Font ' The font we draw with (GDI+)

    Private m_Allocated As Boolean ' Allocation flags
    Private m_FontName As String '  Font information
    Private m_FontSize As Integer

    Private m_Device As Device           ' Device to create state objects with and render with

    ' Stateblocks for saving/setting/restoring render state
    Private m_StateBlockSet As StateBlock ' Text-mode renderstates (set)
    Private m_StateBlockSaved As StateBlock ' Saved renderstates

    Public Overloads Property ZBufferEnable() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Public Sub New(ByVal f As System.Drawing.Font)
        m_FontName = f.Name
        ' CInt rounds the Single point size to the nearest whole number, with halves going to
        ' even, so 8.5 becomes 8 and 9.5 becomes 10.
        m_FontSize = CInt(f.Size)
        m_Font = f
        m_Allocated = True
    End Sub
    Public Sub New(ByVal strFontName As String)
        m_FontName = strFontName
        m_FontSize = 10
        m_Font = System.Drawing.SystemFonts.DefaultFont
        m_Allocated = True
    End Sub
    Public Sub New(ByVal strFontName As String, ByVal Style As System.Drawing.FontStyle)
        m_FontName = strFontName
        m_FontSize = 10
        m_Font = System.Drawing.SystemFonts.DefaultFont
        m_Allocated = True
    End Sub
    Public Sub New(ByVal strFontName As String, ByVal Style As System.Drawing.FontStyle, ByVal size As Integer)
        m_FontName = strFontName
        m_FontSize = size
        m_Font = New System.Drawing.Font(strFontName, size, Style)
        m_Allocated = True
    End Sub
    Public Overloads Sub Create(ByVal strFontName As String, ByVal Style As System.Drawing.FontStyle, ByVal size As Integer)
    End Sub

    Public Overloads Sub PaintAlphabet(ByVal g As System.Drawing.Graphics, ByVal measureOnly As Boolean)


    End Sub

    ''' <summary>
    ''' The values are powers of two, so flags combine with Or (for example, Centered Or Filtered =
    ''' 5) and are tested with And.
    ''' </summary>
    <Flags()> _
    Public Enum RenderFlags
        Centered = 1
        TwoSided = 2
        Filtered = 4
    End Enum

    Public Overloads Sub InitializeDeviceObjects()
    End Sub

    ''' <summary>
    ''' Its (sender, e) signature matches EventHandler, so it can be attached to an event directly.
    ''' </summary>
    Public Overloads Sub Dispose(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
