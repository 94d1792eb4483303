''' <summary>
''' Encapsulates the ability of a control to work with a field and detect and handle
''' shared fields, and fields that have been changed by the user.
''' </summary>
''' <typeparam name="T">The type of the field</typeparam>
Public Class EditField(Of T)
    ''' <summary>
    ''' Shared in a generic class means one flag per closed type, so EditField(Of Integer) and
    ''' EditField(Of String) each keep their own Clobbered value.
    ''' </summary>
    Private Shared Clobbered As Boolean = False
    ''' <summary>
    ''' Has the value of this field changed while the form was open
    ''' </summary>
    Private mChanged As Boolean
    ''' <summary>
    ''' Did any of the fields have a different value when the form was opened
    ''' </summary>
    Private mDifferent As Boolean
    ''' <summary>
    ''' The value of this field
    ''' </summary>
    Private mValue As T
    ''' <summary>
    ''' Remember the value of fields external to this control
    ''' </summary>
    Private ExternalFieldsValues As List(Of Func(Of T))
    ''' <summary>
    ''' Values that will need to be set if the OK button is clicked
    ''' </summary>
    Private mSetters As List(Of Action(Of T))

    ''' <summary>
    ''' How to get the value of this field
    ''' </summary>
    Private mGetter As Func(Of T)

    ''' <summary>
    ''' How to set the value of this field
    ''' </summary>
    Private mSetter As Action(Of T)

    ''' <summary>
    ''' How to set the color of this field to mark it if it is different
    ''' </summary>
    Private mSetColor As Action(Of Drawing.Color)

    Public ReadOnly Property SharedChanged As Boolean
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property Different() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Sub AddExternalField(ByVal getter As Func(Of T), ByVal setter As Action(Of T))
    End Sub

    Public Sub InitField(ByVal getter As Func(Of T), ByVal setter As Action(Of T), ByVal setColor As Action(Of Drawing.Color))
    End Sub

    Public Sub ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub FinalizeField()
    End Sub

End Class
