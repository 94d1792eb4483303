' Form class that keeps an entry point and an exit point, each stored both as a SharpDX Vector3
' and as a vectordbl3, along with polar and offset vectors. Mode and state travel through public
' Boolean fields and the typeEntry field, which calling code can read and set directly without
' going through any method.
Imports QualaTro
Imports sharpdx

Public Class dlgCoodinates
    Public formLoaded As Boolean
    Private _frompointchanged As Boolean
    Public fromFlag As Boolean
    Public toFlag As Boolean
    Public hideEntry As Boolean
    Public entryType As typeEntry
    Private _dontConvert As Boolean
    Public cellSelected As Boolean

    ''' <summary>
    ''' Public nested enum with two modes; the chosen mode sits in the public entryType field, so
    ''' any caller can switch it at any time.
    ''' </summary>
    Public Enum typeEntry
        bothPoints
        singlePoint
    End Enum

    ''' <summary>
    ''' These are auto-implemented properties, so each one returns exactly the last value assigned,
    ''' with no checks or conversion between the Vector3 and vectordbl3 forms.
    ''' </summary>
    Public Property truePositionEntry As vectordbl3
    Public Property truePositionExit As vectordbl3

    Public Property positionEntry As Vector3
    Public Property positionExit As Vector3
    Public Property polar As Vector3
    Public Property offset As Vector3

    Public Sub reset()
    End Sub

    ''' <summary>
    ''' Bound through Handles MyBase.Load, so it runs once per form instance, just before the form
    ''' is first displayed.
    ''' </summary>
    Private Sub dlgCoodinates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub frmEditor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' These change handlers have no Handles clause, so they run only if they are attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub txtZ1_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub updatePoubleSight()
    End Sub

    Private Sub txtX1_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtY1_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtY0_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtX0_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtZ0_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtY1_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtZ0_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtX1_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtY0_ValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtX0_ValueChanged(sender As Object, e As EventArgs)
    End Sub
End Class
