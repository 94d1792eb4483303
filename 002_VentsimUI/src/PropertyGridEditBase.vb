' Base user control for property-grid editors. A subclass picks a view-model type in its
' constructor, and SetViewModelHelper then fetches that type's data from the helper and keeps it
' as baseViewModel. The grid event handlers and editor setup are overridable hooks for subclasses.
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Events
Imports VentsimObjects
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.Utils.Menu
Imports NLog
Imports QualaTro
Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing
Imports DevExpress.Skins

' Parent class for all Pgrid user controls
Partial Public Class PropertyGridEditBase

  Protected viewModelHelper As IViewModelHelper
  ''' <summary>
  ''' Fixed at construction, this decides which view model the helper is asked for.
  ''' </summary>
  Protected ReadOnly viewModelType As ViewModelType
  Protected baseViewModel As BaseAirwayEditVM


  Protected Sub New()
    viewModelType = ViewModelType.BaseVM
    InitializeComponent()
  End Sub


  Protected Sub New(vmType As ViewModelType)
    viewModelType = vmType
    InitializeComponent()
  End Sub


  Public Sub SetViewModelHelper(vmHelper As IViewModelHelper)

    ' A Nothing helper is ignored, leaving any earlier helper and view model in place.
    If vmHelper Is Nothing Then Exit Sub

    viewModelHelper = vmHelper

    ' Only ArgumentNullException is turned into a NotImplementedException; if the returned object
    ' is not a BaseAirwayEditVM, the cast throws an InvalidCastException that is not caught here.
    Try


      ' = CBaseVM переопределяется в классах-наследниках BaseAirwayEditVM, BrakingVM, FaceVM
      baseViewModel = CType(viewModelHelper.GetViewModelData(viewModelType), BaseAirwayEditVM)

    Catch ex As ArgumentNullException
      Throw New NotImplementedException(" В PropertyGridEditBase -Не передаем VM")

    End Try
  End Sub


  Protected Sub PropertyGridEditBase_Load(sender As Object, e As EventArgs) Handles Me.Load

  End Sub

  Private Sub effect_State(sender As Object, e As PropertyChangedEventArgs)
  End Sub

  Protected Overridable Sub SetDefaultEditors()
  End Sub

  Protected Overridable Sub PGrid_CustomRecordCellEdit(sender As Object, e As GetCustomRowCellEditEventArgs)
  End Sub

  Protected Sub PGrid_CustomDrawRowHeaderCell(sender As Object, e As CustomDrawRowHeaderCellEventArgs)
  End Sub

  Protected Sub PGrid_CustomDrawRowValueCell(sender As Object, e As CustomDrawRowValueCellEventArgs)
  End Sub

#Region "Helper functions"
  Protected Function GetRepositoryItemComboBox(Of T)(list As List(Of T)) As RepositoryItemComboBox
    Return Nothing
  End Function


#End Region

End Class
