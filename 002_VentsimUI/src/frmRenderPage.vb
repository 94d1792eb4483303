Imports System.Windows.Forms.DataVisualization.Charting
Imports Vector3 = ceometric.VectorGeometry.Vector3
Imports Vector2 = ceometric.VectorGeometry.Vector2

Public Class frmRenderPage

#Region "Initialise the form"
    ''' <summary>
    ''' This constructor sets no Tag, so a page made this way carries no counter number.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        ' Add any initialization after the InitializeComponent() call.
        InitializeComponent()

        Dim initCamera = New Transformation.Viewpoint()

        initCamera.PositionVector = New Transformation.Point3D(0, 5, 0)
        initCamera.TargetVector = New Transformation.Point3D(1, 0, 1)

    End Sub

    'Uses RenderPageCounterX where X can be changed to be 0-3 to allow up to four render pages to be open
    'at any one time
    Public Sub New(FormNumber As Integer)
        ' This call is required by the designer.
        ' Add any initialization after the InitializeComponent() call.
        InitializeComponent()
        ' The Tag marks which copy this is. For example, FormNumber 2 gives "RenderPageCounter2",
        ' and two copies given the same number carry the same Tag.
        Me.Tag = "RenderPageCounter" & FormNumber 'RenderPageCounter0 for example
    End Sub


#End Region

#Region "Events, properties and delegates"

    Private mouseDown As Boolean
    Private originalPoint As Point
    Private mouseInButton As Boolean
    Private mouseX As Integer
    Private mouseY As Integer

#End Region

#Region "Render View Form functions and Events"

    Private Sub frmRenderPage_Activate(sender As Object, e As EventArgs) Handles Me.Activated


    End Sub

    Private Sub frmRenderPage_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus


    End Sub

    ''' <summary>runs when form is closed</summary>
    Private Sub renderPageForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>Closing cancel event and prevent form 1 being closed</summary>
    Private Sub renderPage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


    End Sub

#End Region

End Class
