Option Explicit On
Imports ceometric.VectorGeometry
Imports QualaTro
Imports QualaTro.Extensions.StringExtensions
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports Newtonsoft.Json
Imports NLog
Imports VentDuct
Imports VentDuct.DuctTypes
Imports VentsimGraph
Imports VentsimObjects
Imports VentsimSimulation

Partial Public Class EditControl
    Inherits System.Windows.Forms.UserControl

    Public Enum cc
        ''' <summary>
        ''' Zero is the enum default, so any unassigned variable of this type reads as notSet.
        ''' </summary>
        notSet = 0
        multi = 1
        isSet = 2
    End Enum

End Class
