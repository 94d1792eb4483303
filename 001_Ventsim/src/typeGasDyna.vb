''' <summary>
''' All of the information for a gas (name and direction)
''' </summary>
<Serializable()> _
Public Structure typeGasDyna
    Public index As Int16 'index into the sensor list
    Public isLinear As Boolean '0 if 2D specified
    Public gasType As Int16  'look up gasname later

    'linear definition
    Public linearFlow As Single 'the flow of gas dispersed in the network

    'radon addition definition
    Public gasRadonSim As Boolean
    Public gasRadonEmission As Single 'the emission of the radon (Bq/m3/m)


    Public gasRadonWLSet As Single 'the value of the original working level setting
    Public gasRadonAddition As Single 'the actual addition after mass balance of all


    ''' <summary>
    ''' Only the first four fields are set; the radon fields keep their defaults of False and zero.
    ''' w and y arrive as Integer but are stored in Int16 fields, so they must lie within -32768 to
    ''' 32767.
    ''' </summary>
    Public Sub New(ByVal w As Integer, ByVal x As Boolean, ByVal y As Integer, ByVal z As Single)
        index = w
        isLinear = x
        gasType = y
        linearFlow = z
    End Sub

    Public Overrides Function toString() As String
        Return " Index: " + index.ToString + " isLinear :" + isLinear.ToString + " gasType: " + gasType.ToString + " linear: " + linearFlow.ToString + " WL: " + gasRadonWLSet.ToString + " Emission: " + gasRadonEmission.ToString + " Added: " + gasRadonAddition.ToString
    End Function

End Structure
