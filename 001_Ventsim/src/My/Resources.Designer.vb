Namespace My.Resources

    ''' <summary>
    ''' The images the main window's start and licence menus read, from My/Resources.resx.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Ventsim.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = Value
            End Set
        End Property

        Friend ReadOnly Property Connected_0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Connected_0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Connected_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Connected_1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Connected_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Connected_2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property greenball16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("greenball16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property redbullet16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("redbullet16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yellowball16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yellowball16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property violincapture() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("violincapture", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clearcapture() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clearcapture", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property connectionInactive() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("connectionInactive", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OpenConnect() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OpenConnect", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Link() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Link", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
