' Stands in for the DevExpress.Utils enumerations and format settings the parts set:
' DefaultBoolean (a three-state option), FormatType and FormatInfo (display and edit formats).
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Class FormatInfo
        Private _formatString As String = ""
        Private _formatType As FormatType = FormatType.None

        ''' <summary>Raised when the format string or type changes.</summary>
        Public Event Changed As EventHandler

        Public Property FormatString As String
            Get
                Return _formatString
            End Get
            Set(value As String)
                _formatString = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatType As FormatType
            Get
                Return _formatType
            End Get
            Set(value As FormatType)
                _formatType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

    End Class

End Namespace
