Namespace My.Resources

    ''' <summary>
    ''' The part's resources: the shape names from the embedded string table, and images, which
    ''' this part does not hold, as blank pictures.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("VentsimUI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        ''' A blank picture of the given size, for an image this part does not hold.
        ''' </summary>
        Friend Function BlankBitmap(Optional ByVal width As Integer = 16, Optional ByVal height As Integer = 16) As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(width, height)
        End Function

        Friend Function BlankIcon() As Global.System.Drawing.Icon
            Using picture As Global.System.Drawing.Bitmap = BlankBitmap(32, 32)
                Return Global.System.Drawing.Icon.FromHandle(picture.GetHicon())
            End Using
        End Function

        Public ReadOnly Property CircleSlash() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property Copy() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property Create() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property Density() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property DoGraph() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property EditFanProperties() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        ''' <summary>
        ''' Looks up a localized string similar to Arched.
        ''' </summary>
        Public ReadOnly Property Enum_arched() As String
            Get
                Return ResourceManager.GetString("Enum_arched", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Looks up a localized string similar to Irregular.
        ''' </summary>
        Public ReadOnly Property Enum_irregular() As String
            Get
                Return ResourceManager.GetString("Enum_irregular", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Looks up a localized string similar to Round.
        ''' </summary>
        Public ReadOnly Property Enum_round() As String
            Get
                Return ResourceManager.GetString("Enum_round", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Looks up a localized string similar to Shanty.
        ''' </summary>
        Public ReadOnly Property Enum_shanty() As String
            Get
                Return ResourceManager.GetString("Enum_shanty", resourceCulture)
            End Get
        End Property

        ''' <summary>
        ''' Looks up a localized string similar to Square.
        ''' </summary>
        Public ReadOnly Property Enum_square() As String
            Get
                Return ResourceManager.GetString("Enum_square", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property Excel() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property FontScale() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property Graphics() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property Icons() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property ObjreSize() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property PribeVex_Temp() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property SensorS2() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property ShortcutKeys() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property VentsimIcon() As Global.System.Drawing.Icon
            Get
                Return BlankIcon()
            End Get
        End Property

        Public ReadOnly Property VentsimIcon6() As Global.System.Drawing.Icon
            Get
                Return BlankIcon()
            End Get
        End Property

        Public ReadOnly Property VentsimToolBoxIcon() As Global.System.Drawing.Icon
            Get
                Return BlankIcon()
            End Get
        End Property

        Public ReadOnly Property Ventsim_Icon1() As Global.System.Drawing.Icon
            Get
                Return BlankIcon()
            End Get
        End Property

        Public ReadOnly Property Ventsim_Visual_3_200px() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property _1482902314_lines() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property arrow_left_right() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property arrow_up() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property b3() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_1() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_10() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_11() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_12() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_13() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_14() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_15() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_16() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_17() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_18() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_19() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_2() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_20() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_21() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_22() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_23() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_24() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_3() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_4() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_5() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_6() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_7() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_8() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property color_skin_9() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property copyc() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property delModeCursor() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property delS() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property disk_blue() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property dl() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property dr() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property dt() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property edit_fan1() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property fan() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property histogram() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property insertModeCursor() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property keys() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property large_logo() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property letter_t3() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property mag() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property mineManagement() As Global.System.Drawing.Icon
            Get
                Return BlankIcon()
            End Get
        End Property

        Public ReadOnly Property minus() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property pastec() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property pin() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property plus() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property print_buttons3() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property refresh() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property refuge() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property remove2() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property res() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property rot() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property sd() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property sel() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property

        Public ReadOnly Property text() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property
    End Module

    ''' <summary>
    ''' Pictures of the heat and fan event forms.
    ''' </summary>
    Public Module ResHFC
        Public ReadOnly Property FanOn() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property
    End Module

    ''' <summary>
    ''' Pictures of the live view dialog.
    ''' </summary>
    Public Module Resources1
        Public ReadOnly Property greenball4() As Global.System.Drawing.Bitmap
            Get
                Return BlankBitmap()
            End Get
        End Property
    End Module

End Namespace
