''' <summary>
''' The licence states the licence menus are set by.
''' </summary>
Public Enum LicenseStatuss
    Evaluation
    EvaluationExpired
    EvaluationNOVENTGRID
    EvaluationNOVENTVIEWFAN
    EvaluationNOSensorData
End Enum

''' <summary>
''' What the start found: the licence status and the modules and panels it allows.
''' </summary>
Public Class clsStartup
    Public Shared sLicenseStatus As LicenseStatuss = LicenseStatuss.Evaluation
    Public Shared ShowDesignPanel As Boolean = True
    Public Shared ShowEnvironmentPanel As Boolean = True
    Public Shared bLongWallStartEditor As Boolean
    Public Shared bCartsAndChains As Boolean
    Public Shared bCloudOnly As Boolean
    Public Shared bLongwall As Boolean
    Public Shared bVentilationFireModule As Boolean
End Class

''' <summary>
''' What the interface shows.
''' </summary>
Public Class clsInterface
    Public Shared bView3DCloud As Boolean
End Class

''' <summary>
''' The object a menu item stands for, named by sName.
''' </summary>
Public Class VentsimBaseObject
    Public sName As String
End Class

''' <summary>
''' Names the licence menus compare with.
''' </summary>
Public Class Constants
    Public Const FireEvent As String = "Fire"
End Class
