<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing frees the components container only when disposing is True, and the Finally block
    ''' runs the base Dispose even if that call throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing unless something assigns it, so this check guards the call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub
    ''' <summary>
    ''' These fields are Public, so any assembly referencing this one can reach them, while the
    ''' Friend fields below are visible only inside this assembly.
    ''' </summary>
    Public WithEvents resellerLogo As PictureBox
    Public WithEvents valvatecLogo As PictureBox

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events, and the
    ''' handlers move to the new control whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents LinkVentsim As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSite As System.Windows.Forms.Label
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    ''' <summary>
    ''' These licence, build and title labels are Public like the logos, so code outside this form
    ''' and outside the assembly can set their text directly.
    ''' </summary>
    Public WithEvents lblMaintExpiry As System.Windows.Forms.Label
    Public WithEvents lblEducationUseOnly As System.Windows.Forms.Label
    Public WithEvents lblBuild As System.Windows.Forms.Label
    Public WithEvents txtLicenseType As System.Windows.Forms.Label
    Public WithEvents txtLicenseNumber As System.Windows.Forms.Label
    Public WithEvents txtSite As System.Windows.Forms.Label
    Public WithEvents txtCompany As System.Windows.Forms.Label
    Public WithEvents Version As System.Windows.Forms.Label
    Public WithEvents Copyright As System.Windows.Forms.Label
    Public WithEvents LblType As System.Windows.Forms.Label
    Public WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents logoPictureBox As System.Windows.Forms.PictureBox
End Class
