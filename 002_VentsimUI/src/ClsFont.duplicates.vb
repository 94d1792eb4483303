Imports SharpDX.Direct3D9
Imports SharpDX
''' <summary>
''' Text is queued per form and drawn through a Direct3D9 device. The texture, device and state
''' block fields belong to that device.
''' </summary>
Public Class ClsFont
    ' --------------------------------
    ' Public Variables
    ' --------------------------------
    Public SystemFont As System.Drawing.Font
    Public fontTexture As Texture
    ' --------------------------------
    ' Private Variables
    ' --------------------------------
    Private texWidth As Integer
    Private texHeight As Integer
    Private m_dwSpacing As Integer
    Private fontHeight As Single
    ' fontTextures contains the texture cordinates for each char
    Private fontTextures(,,,) As Single
    Private fontMap As System.Drawing.Bitmap
    Private validDeviceObjects As Boolean
    ' --------------------------------
    ' Public Variables
    ' --------------------------------
    Public ourFontName As String
    Public ourFontSize As Integer
    Public ourFontScale As Single
    Public ourFontStyle As System.Drawing.FontStyle
    ' --------------------------------
    ' Private Variables
    ' --------------------------------
    Private fontDevice As Device
    Private fontStateBlock As StateBlock
    ''' <summary>
    ''' The arrays of text placed to be printed on the screen in storage. All the following variables must be sizes as count for all forms
    ''' </summary>
    ''' <remarks></remarks>
    Private AllText As List(Of String)
    ''' <summary>
    ''' AllText, AllPositionText, AllTextName and AllTextPostion must hold an entry for every
    ''' formNumber passed to AddText, ClearText or RenderText.
    ''' </summary>
    Private AllPositionText As Integer()
    ''' <summary>
    ''' points to the arrays of name of text, indicate which set of text should be render on a sepcific form or window
    ''' </summary>
    ''' <remarks></remarks>
    Private AllTextName As List(Of String)
    Private AllTextPostion As Integer()
    Public polyCount As Integer()

    Public Sub New(ByVal strFontName As String, ByVal Style As System.Drawing.FontStyle, ByVal size As Integer)

    End Sub

    Public Sub New(ByVal DrawingFont As System.Drawing.Font)

    End Sub

    Public Sub PaintAlphabet(ByVal g As System.Drawing.Graphics, ByVal measureOnly As Boolean)

    End Sub

    Public Sub InitializeDeviceObjects(ByVal dev As Device)

    End Sub

    Public Sub ClearText(ByVal formnumber As Integer)

    End Sub

    Private Function GetTextureDimension(ByVal value As Single) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' StrVal is ByRef, so this method can replace the caller's RenderString instance. border
    ''' defaults to -1 here but to 0 in GetRC, GetTextScreenWidthHeight and GetTextRowHeight.
    ''' </summary>
    Public Sub AddText(ByVal formNumber As Integer, ByRef StrVal As CyreVan.RenderString, Optional ByVal rotation As Single = 0.0F, Optional ByVal border As Integer = -1)

    End Sub

    Public Function GetRC(ByVal text As String, ByVal scale As Single, ByVal alignment As CyreVan.FontRenderFlags, Optional ByVal border As Integer = 0) As SharpDX.Rectangle
        Return Nothing
    End Function

    Public Function GetTextScreenWidthHeight(ByVal text As String, ByVal scale As Single, Optional ByVal border As Integer = 0) As Tuple(Of Single, Single)
        Return Nothing
    End Function

    Public Function GetTextRowHeight(ByVal scale As Single, Optional ByVal border As Integer = 0) As Single
        Return 0
    End Function

    Public Function RenderText(ByVal formNumber As Integer, ByVal dev As Device) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The (sender, e) signature matches EventHandler, so this can be attached directly to an
    ''' event.
    ''' </summary>
    Public Sub Dispose(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
