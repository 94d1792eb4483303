Namespace Global.VentsimObjects

    ''' <summary>
    ''' A value read from or set on a connected device.
    ''' </summary>
    Public Structure ConnectValue
        Public value As Single

        Public Shared Operator =(a As ConnectValue, b As ConnectValue) As Boolean
            Return a.value = b.value
        End Operator

        Public Shared Operator <>(a As ConnectValue, b As ConnectValue) As Boolean
            Return a.value <> b.value
        End Operator

        Public Overrides Function ToString() As String
            Return value.ToString()
        End Function
    End Structure

    ''' <summary>
    ''' One command of a macro: the device it sets, its current value and the value it sets.
    ''' </summary>
    Public Class ConnectCmd
        Public deviceID As Guid
        Public Name As String
        ''' <summary>The picture of the device's type.</summary>
        Public Type As System.Drawing.Image
        Public currentString As String
        Public currentvalue As ConnectValue
        Public setpointvalue As ConnectValue
    End Class

    ''' <summary>
    ''' A macro of device commands, run group by group: the commands of one group together.
    ''' </summary>
    Public Class ConnectMacro
        Public DevicesAndCommands As List(Of List(Of ConnectCmd))
        ''' <summary>The macro sets devices by airway.</summary>
        Public AirwaywiseMacro As Boolean
        ''' <summary>Running the macro waits until each group has finished.</summary>
        Public WaitForCompletion As Boolean = True
    End Class

End Namespace
