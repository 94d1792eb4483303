' Stands in for DevExpress.XtraEditors.DateEdit: a date editor with a drop-down calendar, here a
' Windows Forms DateTimePicker.
Namespace DevExpress.XtraEditors

    Public Class DateEdit
        Inherits DateTimePicker
    End Class

End Namespace
