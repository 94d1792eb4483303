Partial Public Class frmMainForm
    ''' <summary>
    ''' The mine the program holds, with its surface air (clsMaths.BaroPressure reads it).
    ''' </summary>
    Public Shared clsMine As New clsMine
End Class

''' <summary>
''' The mine: its surface air data.
''' </summary>
Public Class clsMine
    Public airdata As TypeAirPyschro
End Class
