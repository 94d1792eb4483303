''' <summary>
''' Four sending routes valued 0 to 3; DirectSMTP is 0 and the default.
''' </summary>
Public Enum EmailerMethod
    DirectSMTP
    ViaLocalServer
    ViaInternetServer
    SendToMailClient
End Enum
