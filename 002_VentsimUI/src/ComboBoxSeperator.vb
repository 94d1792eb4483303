' Owner-drawn combo box that can draw a line under chosen items, make those items' text bold,
' stripe odd rows and style the line's dash, color, width and margin. Add and AddRange put items
' in and can mark a separator by item position, SetSeparator adds, changes or removes a mark
' later, and OnDrawItem reads the marks as it paints each item. Marks are tied to positions, not
' to item objects, so Clear resets items and marks together. Each style setter calls Invalidate so
' the change shows at once.
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.CheckBoxState
Imports System.Reflection
Imports System.Drawing.Drawing2D
Imports System.ComponentModel

Public Class ComboBoxSeperator
    Inherits ComboBox
    Private index As List(Of Integer)
    Private NumOfSeperators As Integer
    ''' <summary>
    ''' Separator marks keyed by item index; AddSeperator and SetSeparator each keep at most one
    ''' mark per index.
    ''' </summary>
    Private SeprateorIndex As New List(Of Point)
    Private _seperatorStyles As System.Drawing.Drawing2D.DashStyle
    Private _seperatorColor As System.Drawing.Color
    Private _seperatorWidth As Integer
    Private _seperatorMargin As Integer
    Private _customText As Boolean
    Private _autoAdjustItemHeigh As Boolean
    Private _backColorAlternate As Color
    Sub New()
        MyBase.New()
        ' OwnerDrawVariable makes the control call OnDrawItem for every item instead of drawing
        ' the text itself.
        Me.DrawMode = DrawMode.OwnerDrawVariable
    End Sub
    Sub Clear()
        ' Marks are reset with the items so old indexes do not put lines under new items.
        Me.Items.Clear()
        index = New List(Of Integer)
        SeprateorIndex = New List(Of Point)
        NumOfSeperators = 0
    End Sub

    Sub Add(ByVal s As Object, Optional ByVal pointer As Integer = Nothing, Optional ByVal addSeperator As Boolean = False, Optional ByVal bold As Boolean = False)
        ' Items.Add returns the position the item landed at, and the separator is tied to that
        ' position.
        Dim i As Integer = Me.Items.Add(s)
        If addSeperator Then
            Me.AddSeperator(i)
        End If
    End Sub
    Private Sub AddSeperator(ByVal a As Integer)
        ' AddRange on an empty list gives -1, which is ignored; an existing mark, including a bold
        ' one set by SetSeparator, is kept and not doubled.
        If a < 0 OrElse SeprateorIndex.Exists(Function(p) p.X = a) Then Return
        ' X is the item the line is drawn under; Y is 1 for a bold line.
        SeprateorIndex.Add(New Point(a, 0))
        Me.Invalidate()
    End Sub
    Sub AddRange(ByVal s() As Object, Optional ByVal addSeperator As Boolean = False)
        ' Only the last item of the range gets the separator, closing the group: with 3 items
        ' already present, adding 2 marks index 4.
        For Each o As Object In s
            Me.Items.Add(o)
        Next
        If addSeperator Then
            Me.AddSeperator(Me.Items.Count - 1)
        End If
    End Sub
    Sub SetSeparator(ByVal pos As Integer, ByVal value As Boolean, ByVal bold As Boolean)
        ' Any old mark at pos is removed first, so switching between bold and plain replaces it,
        ' and value False only clears it; pos is not checked against the item count.
        SeprateorIndex.RemoveAll(Function(p) p.X = pos)
        If value Then
            SeprateorIndex.Add(New Point(pos, If(bold, 1, 0)))
        End If
        Me.Invalidate()
    End Sub

    Property SelectedPointer() As Integer
        Get

            Return 0
        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
    Function Pointer(ByVal item As Integer) As Integer


        Return 0
    End Function

    Function FindIndex(ByVal item As Object) As Integer
        Return 0
    End Function
    Function SetIndex(ByVal item As Object) As Integer
        Return 0
    End Function
    Private _PointerNullValue As Integer
    <System.ComponentModel.Category("Separator"), Description("Pointer Value if nothing is selected")>
    Property PointerNullValue() As Integer
        Get
            Return _PointerNullValue
        End Get
        Set(ByVal value As Integer)
            _PointerNullValue = value
        End Set
    End Property

    <System.ComponentModel.Category("Separator"), Description("Gets or sets the text draw")>
    Property CustomText() As Boolean
        Get
            Return _customText
        End Get
        Set(ByVal value As Boolean)
            ' No Invalidate here, so the change shows at the next repaint.
            _customText = value
        End Set
    End Property
    <System.ComponentModel.Category("Separator"), Description("Gets or sets the Separator Style")>
    Property SeparatorStyle() As System.Drawing.Drawing2D.DashStyle
        Get
            Return _seperatorStyles
        End Get
        Set(ByVal value As System.Drawing.Drawing2D.DashStyle)
            _seperatorStyles = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' The default Color.Empty turns striping off; OnDrawItem checks IsEmpty.
    ''' </summary>
    <System.ComponentModel.Category("Separator"), Description("Gets or sets the Secondary Stripe System.Drawing.Color")> _
    Property BackColorAlternate() As Color
        Get
            Return _backColorAlternate
        End Get
        Set(ByVal value As Color)
            _backColorAlternate = value
            Me.Invalidate()
        End Set
    End Property
    <System.ComponentModel.Category("Separator"), Description("Gets or sets the Separator System.Drawing.Color")>
    Property SeparatorColor() As System.Drawing.Color
        Get
            Return _seperatorColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _seperatorColor = value
            Me.Invalidate()
        End Set
    End Property
    <System.ComponentModel.Category("Separator"), Description("Gets or sets the Separator Width")>
    Property SeparatorWidth() As Integer
        Get
            Return _seperatorWidth
        End Get
        Set(ByVal value As Integer)
            _seperatorWidth = value
            Me.Invalidate()
        End Set
    End Property
    <System.ComponentModel.Category("Separator"), Description("Gets or sets the Separator Margin")>
    Property SeparatorMargin() As Integer
        Get
            Return _seperatorMargin
        End Get
        Set(ByVal value As Integer)
            _seperatorMargin = value
            Me.Invalidate()
        End Set
    End Property
    <System.ComponentModel.Category("Separator"), Description("Gets or sets Auto Adjust Item Height")>
    Property AutoAdjustItemHeight() As Boolean
        Get
            Return _autoAdjustItemHeigh
        End Get
        Set(ByVal value As Boolean)
            _autoAdjustItemHeigh = value
        End Set
    End Property

    ''' <summary>
    ''' Paints one item: the background (odd items in BackColorAlternate when it is set), the text
    ''' unless CustomText is set, and a line under each item marked as a separator. The DrawItem
    ''' event is raised last, for owners that draw their own text.
    ''' </summary>
    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)
        ' Index -1 comes when there is no item to paint, for example the edit area with nothing
        ' selected; only the background is drawn.
        If e.Index < 0 OrElse e.Index >= Me.Items.Count Then
            e.DrawBackground()
            MyBase.OnDrawItem(e)
            Return
        End If
        Dim selected As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        ' Selected rows keep the system highlight; only odd rows are striped, so indexes 1 and 3
        ' are filled but 0 and 2 are not.
        If Not selected AndAlso Not _backColorAlternate.IsEmpty AndAlso e.Index Mod 2 = 1 Then
            Using b As New SolidBrush(_backColorAlternate)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
        Else
            e.DrawBackground()
        End If

        Dim hasSeparator As Boolean = SeprateorIndex.Exists(Function(p) p.X = e.Index)
        ' Bold needs a mark with Y = 1; a plain mark still draws the line but not bold text.
        Dim boldSeparator As Boolean = SeprateorIndex.Exists(Function(p) p.X = e.Index AndAlso p.Y = 1)

        If Not _customText Then
            ' A new Font is made for the bold case and disposed once the text is drawn.
            Using f As New Font(e.Font, If(boldSeparator, FontStyle.Bold, e.Font.Style))
                ' GetItemText follows DisplayMember; NoPrefix shows '&' as written instead of
                ' making it an underline.
                TextRenderer.DrawText(e.Graphics, Me.GetItemText(Me.Items(e.Index)), f, e.Bounds,
                                      If(selected, SystemColors.HighlightText, e.ForeColor),
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End Using
        End If

        ' No line is drawn under the last item even if it is marked: with 5 items, a mark on index
        ' 4 shows nothing.
        If hasSeparator AndAlso e.Index < Me.Items.Count - 1 Then
            ' An empty color falls back to the item's text color, and the width is at least 1, so
            ' the default width of 0 still draws a one-pixel line.
            Using pen As New Pen(If(_seperatorColor.IsEmpty, e.ForeColor, _seperatorColor), Math.Max(1, _seperatorWidth))
                pen.DashStyle = _seperatorStyles
                ' Bottom - 1 keeps the line inside this item's bounds, where the next item's
                ' background does not cover it.
                Dim y As Integer = e.Bounds.Bottom - 1
                e.Graphics.DrawLine(pen, e.Bounds.Left + _seperatorMargin, y, e.Bounds.Right - _seperatorMargin, y)
            End Using
        End If

        e.DrawFocusRectangle()
        ' The base call raises DrawItem after the built-in drawing, so handlers paint on top, for
        ' example their own text when CustomText is set.
        MyBase.OnDrawItem(e)
    End Sub
End Class
