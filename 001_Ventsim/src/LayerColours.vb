''' <summary>
''' The layers that frmLayerColor colours and switches on and off, in three sets: main,
''' height and surface layers, and the layer graph that repaints them.
''' </summary>
Partial Public Class frmLayerColor

    Public Class Layer

        Private _layerOn As Boolean = True

        Public layerColor As Color = Color.White

        ''' <summary>Set when the layer has changed and must be drawn again.</summary>
        Public isNeedRepaint As Boolean

        ''' <summary>Set while the layer is drawn highlighted.</summary>
        Public Highlighted As Boolean

        Public ReadOnly Property layerOn As Boolean
            Get
                Return _layerOn
            End Get
        End Property

        Public Sub toggleLayer()
            _layerOn = Not _layerOn
            isNeedRepaint = True
        End Sub

        Public Sub SetOn()
            If Not _layerOn Then toggleLayer()
        End Sub

        ''' <summary>Draws the layer highlighted or plain.</summary>
        Public Sub changeLayer(ByVal highlight As Boolean)
            Highlighted = highlight
            isNeedRepaint = True
        End Sub

    End Class

End Class

''' <summary>Repaints the layers that have changed.</summary>
Public Class LayerGraph

    Public Sub repaintLayer(ByVal display As Integer)
        For Each l In mainLayers.Concat(heightLayers).Concat(surfaceLayers)
            l.isNeedRepaint = False
        Next
        ControlForm.model.SetReDraw()
    End Sub

    Public Sub clickGraph()
        ControlForm.model.RePaint(True)
    End Sub

End Class

Public Module LayerColours

    Public Const typ_Main As Integer = 0
    Public Const typ_Height As Integer = 1
    Public Const typ_Surface As Integer = 2

    Public ReadOnly mainLayers As New List(Of frmLayerColor.Layer)
    Public ReadOnly heightLayers As New List(Of frmLayerColor.Layer)
    Public ReadOnly surfaceLayers As New List(Of frmLayerColor.Layer)

    ''' <summary>The row of the layer last clicked in the layer grid.</summary>
    Public curLayer As Integer

    ''' <summary>The display the layers are drawn on.</summary>
    Public display As Integer

    ''' <summary>True while layers are shown highlighted.</summary>
    Public layerOn As Boolean

    Public mEcs As New LayerGraph

    ''' <summary>Paints the main window again.</summary>
    Public Sub ecsMain()
        ControlForm.model.RePaint(True)
    End Sub

    Public Sub toggleHighlight()
        layerOn = Not layerOn
    End Sub

    ''' <summary>Switches every layer of every set on.</summary>
    Public Sub toggle_allLayersOn()
        For Each l In mainLayers.Concat(heightLayers).Concat(surfaceLayers)
            l.SetOn()
        Next
    End Sub

End Module
