' Stands in for the DevExpress.XtraEditors.Controls settings the parts name: TextEditStyles (may
' the text be typed), BorderStyles (editor border) and ShowDropDown (when a drop-down opens).
Namespace DevExpress.XtraEditors.Controls

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum

End Namespace
