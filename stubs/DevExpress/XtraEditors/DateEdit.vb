' Stands in for DevExpress.XtraEditors.DateEdit: a date editor with a drop-down calendar, here a
' Windows Forms DateTimePicker. EditValue and DateTime are its date.
Namespace DevExpress.XtraEditors

    Public Class DateEdit
        Inherits DateTimePicker

        Public Event EditValueChanged As EventHandler

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(value As Date)
                Me.Value = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then Return
                Me.Value = CDate(value)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
