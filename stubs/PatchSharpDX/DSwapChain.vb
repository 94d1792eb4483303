' Stand-in for the PatchSharpDX assembly: its swap chain, which the renderers take as a parameter
' and call nothing on. A plain stand-in: it holds no device and presents nothing.
Namespace PatchSharpDX

    Public Class DSwapChain
    End Class

End Namespace
