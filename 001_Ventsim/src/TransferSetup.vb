' Declares a transfer setup class that works with ComboBox controls. It has two overloaded lookups
' that find a combo index from an integer or a string value. A family of functions each yields an
' Object array of data-type entries for one device or source. Getters return the direction, data
' type and units, using the imported CommTransfer and uT types. Several Sub members take the
' (sender, e) pair of .NET event handlers.
Imports QualaTro
Imports Ventsim_ExternalCommunicationLibrary

Public Class TransferSetup
    Public isMcs As Boolean

    Public McsType As Integer
    Private Sub FillCmbDataType(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Overloaded with the String version below, so each call resolves by the static type of data;
    ''' combo is ByRef, so the callee may replace the caller's reference.
    ''' </summary>
    Public Function getDataIndex(ByRef combo As ComboBox, ByVal data As Integer) As Integer

    End Function
    Public Function getDataIndex(ByRef combo As ComboBox, ByVal data As String) As Integer

    End Function
    Private Function GetDatatypeMobileX() As Object()

    End Function
    Private Function GetDatatypeWAS() As Object()

    End Function
    Private Function GetDatatypeAtExCalibre() As Object()

    End Function
    ''' <summary>
    ''' The current sensor, events and summary builders take an isOrigin flag; each builder returns
    ''' an Object array, the shape ComboBox.Items.AddRange accepts.
    ''' </summary>
    Private Function GetDatatypeCurrentSensor(isOrigin As Boolean) As Object()

    End Function
    Private Function GetDatatypeEvents(isOrigin As Boolean) As Object()

    End Function
    Private Function GetDatatypeSummary(isOrigin As Boolean) As Object()

    End Function
    Private Function GetDatatypeHighVoltageMonitor() As Object()

    End Function
    Private Function GetDatatypeComm800() As Object()

    End Function
    Private Function GetDatatypeCommSelfDiagno() As Object()

    End Function
    Private Function GetDatatypeSymphonyPohual() As Object()

    End Function
    Private Function GetDatatypeXexoX() As Object()

    End Function
    Private Function GetDatatypeXexoX75() As Object()

    End Function
    Private Function GetDatatypeVel() As Object()

    End Function
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
    End Sub
    Private Function GetDirection() As CommTransfer.Directions

    End Function
    Private Function GetDataType() As CommTransfer.DataTypes

    End Function
    ''' <summary>
    ''' Shares the uT type with GetUnits, which takes a uT value ByVal.
    ''' </summary>
    Public Function getDataUnit() As uT

    End Function
    Public Function getOriginUnit() As Integer

    End Function
    Public Sub GetUnits(ByVal data As uT)

    End Sub
    Private Sub cmbUnit_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub txtName_DoubleClick(sender As Object, e As EventArgs)
    End Sub
    Private Sub cmbDirection_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub LoadDefaultMcsData()

    End Sub
    Private Sub LoadDefaultVelData()
    End Sub
    Private Sub cmbTableTypes_Unit_Ps(sender As Object, e As EventArgs)

    End Sub
End Class
