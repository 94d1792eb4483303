Namespace Global.Ventsim_ExternalCommunicationLibrary

    ''' <summary>The transfer direction and data kinds that TransferSetup picks from its combo boxes.</summary>
    Public Class CommTransfer
        ''' <summary>In the order of TransferSetup's cmbDirection items.</summary>
        Public Enum Directions
            SurfaceToIvs
            IvsToSurface
        End Enum
        ''' <summary>One per TransferSetup.GetDatatype* list.</summary>
        Public Enum DataTypes
            MobileX
            WAS
            AtExCalibre
            CurrentSensor
            Events
            Summary
            HighVoltageMonitor
            Comm800
            CommSelfDiagno
            SymphonyPohual
            XexoX
            XexoX75
            Vel
        End Enum
    End Class

End Namespace
