Namespace Global.VentsimObjects

    ''' <summary>
    ''' A fleet of diesel vehicles (FleetEditor finds one by its ID).
    ''' </summary>
    Public Class Fleet
        Public Property ID As Integer
    End Class

End Namespace
