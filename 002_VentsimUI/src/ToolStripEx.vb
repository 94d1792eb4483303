Imports System.Windows.Forms

''' <summary>
''' Extends the standard ToolStrip with a stored ClickThrough flag and a SupressHighLighting
''' property that always reads False, while its window procedure hands every message straight to the
''' base ToolStrip.
''' </summary>
Public Class ToolStripEx
    Inherits ToolStrip

    Private m_ClickThrough As Boolean
    Private M_DeactivateCauseActivate As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The value lives in m_ClickThrough, which is False until this setter is called.
    ''' </summary>
    Public Property ClickThrough() As Boolean
        Get

            Return m_ClickThrough
        End Get
        Set(ByVal Value As Boolean)
            m_ClickThrough = Value
        End Set
    End Property

    Public Property SupressHighLighting() As Boolean
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' Keep this call first so the base ToolStrip still handles every message.
        MyBase.WndProc(m)
    End Sub
End Class
