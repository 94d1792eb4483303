' Stands in for DevExpress.XtraEditors.SpinEdit: a number editor with up/down buttons, here a
' Windows Forms NumericUpDown. EditValue is its Decimal value; Properties.Increment is its step
' and the display format's "F<n>"/"N<n>" its number of decimals.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class SpinEdit
        Inherits NumericUpDown

        Private ReadOnly _properties As New RepositoryItemSpinEdit()

        Public Sub New()
            ' The editor has no range of its own; the widest Decimal range stands for none.
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = If(value Is Nothing OrElse value Is DBNull.Value, 0D, CDec(value))
            End Set
        End Property

        Private Sub ApplyProperties()
            Increment = _properties.Increment
            Dim format = _properties.DisplayFormat.FormatString
            Dim digits As Integer
            If format.Length > 1 AndAlso "FfNn".Contains(format(0)) AndAlso Integer.TryParse(format.Substring(1), digits) Then
                DecimalPlaces = Math.Max(0, Math.Min(99, digits))
                ThousandsSeparator = (Char.ToUpperInvariant(format(0)) = "N"c)
            End If
            [ReadOnly] = _properties.ReadOnly
            TabStop = _properties.AllowFocused
        End Sub
    End Class

End Namespace
