' Groups the airway property collections; RestrictCollection reads the one held in AirwayZero as
' its selection.
Imports DevExpress.XtraVerticalGrid
Imports VentsimObjects
Imports QualaTro
Imports NLog
Imports DevExpress.XtraEditors.Repository
Imports ceometric.VectorGeometry

Public Class AirwayProperties

    Public AirwayZero As PropertyGridAirwayPropertyCollection

End Class
