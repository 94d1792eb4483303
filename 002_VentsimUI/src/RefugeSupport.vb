''' <summary>
''' The unit of a refuge question's answer. Unitless counts (occupants, scrubbers) are 2.
''' </summary>
Public Module RefugeSupport
    Public Const XlftM As Integer = 1
    Public Const Xunityless As Integer = 2
    Public Const XdegC As Integer = 3
    Public Const XenergyDensity As Integer = 4
    Public Const Xfc As Integer = 5
    Public Const XflowM As Integer = 6
    Public Const XheatperpersonM As Integer = 7
    Public Const XhumiditycapM As Integer = 8
    Public Const Xppm As Integer = 9
    Public Const XresistanceM As Integer = 10
    Public Const XwPerMK As Integer = 11
    Public Const XcfmPerPerson As Integer = 12
    Public Const XCO2PersonM As Integer = 13
    Public Const XO2Person As Integer = 14
    Public Const XSquareMetre As Integer = 15
    Public Const XResistivityRaw As Integer = 16
    Public Const XDensity As Integer = 17
End Module

Partial Public Class ClsRefugeUserInput
    ''' <summary>
    ''' A new question numbered from questionindexcount, which moves on by one; its answer starts
    ''' at 0. The unit tells how the answer is entered and is not kept in the question.
    ''' </summary>
    Function populate_question_helper(Optional description As String = "", Optional unit As Integer = Xunityless) As Questions
        Dim question As New Questions
        question.Index = questionindexcount
        question.Description = description
        questionindexcount += 1
        Return question
    End Function
End Class

''' <summary>
''' The drawn size of the occupant panel, the cell rectangles of its grid and the outline the panel
''' region is cut from.
''' </summary>
Partial Public Class typerefuge1
    Public PanelWidth As Single
    Public Panelheight As Single
    Public rectanglesList As List(Of Rectangle)
    Public GraphicsPath As New Drawing2D.GraphicsPath
End Class

''' <summary>
''' How much the occupant panel grows, across and down, each time an occupant is added.
''' </summary>
Public Class RefugeConfig
    Public peoplepanelresident As Single = 1.2F
    Public peoplepanelbackground As Single = 1.2F
End Class

Partial Public Class frmRefugeMF
    Public Configfile As New RefugeConfig
End Class
