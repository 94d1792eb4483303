Imports System.Drawing.Drawing2D
Imports System.windows.Forms
Imports System.runtime.InteropServices
Imports Ventsim.PublicEnums
Imports SlimDX
Imports Ventsim.LicenseService

Partial Public Class clsManagerAction
    Partial Private Structure InternalData
    End Structure
End Class
