' Stand-in for the SharpDX.Direct3D9 assembly: the device types and the members this program names;
' nothing is drawn, no device is opened.
Namespace SharpDX.Direct3D9

    ''' <summary>Flexible vertex format flags (the values of the D3DFVF constants).</summary>
    <Flags()>
    Public Enum VertexFormat As Integer
        None = 0
        Position = &H2
        PositionRhw = &H4
        Normal = &H10
        Diffuse = &H40
        Texture1 = &H100
    End Enum

    Public Enum DeviceType As Integer
        Hardware = 1
    End Enum

    <Flags()>
    Public Enum CreateFlags As Integer
        None = 0
    End Enum

    Public Enum TextureFilter As Integer
        None = 0
    End Enum

    ''' <summary>Base of the stand-in's device objects: they hold no device resource, so disposing frees nothing.</summary>
    Public MustInherit Class DeviceObject
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>The Direct3D object; opens no adapter.</summary>
    Public Class Direct3D
        Inherits DeviceObject
    End Class

    Public Class PresentParameters
    End Class

    ''' <summary>A device that draws nothing.</summary>
    Public Class Device
        Inherits DeviceObject
    End Class

    Public Class Texture
        Inherits DeviceObject
    End Class

    Public Class Surface
        Inherits DeviceObject
    End Class

    Public Class SwapChain
        Inherits DeviceObject
    End Class

    Public Class StateBlock
        Inherits DeviceObject
    End Class

    Public Class VertexBuffer
        Inherits DeviceObject
    End Class

    Public Class Mesh
        Inherits DeviceObject
    End Class

    Public Class Sprite
        Inherits DeviceObject
    End Class

    Public Class Font
        Inherits DeviceObject
    End Class

    Public Structure Viewport
        Public Property Width As Integer
        Public Property Height As Integer
    End Structure

    Public Structure Material
        Public Property Diffuse As System.Drawing.Color
    End Structure

End Namespace
