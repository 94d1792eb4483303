''' <summary>
''' Holds a form's state: public colours, a layer number, two private flags and a three-valued
''' control-state enum, with no methods here reading or setting them.
''' </summary>
Public Class frmReferenceEditor

    'Default colours
    Public dataUnChanged As Color
    Public dataChanged As Color
    Public dataNormalBack As Color
    Public dataGreyFront As Color
    Public dataGreyBack As Color

    Public CurrentLayer As Integer

    Private originalData As Boolean
    Private discartChanges As Boolean

#Region "cc enum"
    Enum cc 'Control state
        notSet
        multi
        isSet
    End Enum
#End Region

End Class
