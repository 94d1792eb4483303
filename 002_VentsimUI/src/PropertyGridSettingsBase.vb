' Base user control for settings property grids. Subclasses fix their view model type through the
' constructor. SetViewModelHelper later supplies the helper and triggers the overridable editor
' setup.
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects
Imports System.ComponentModel
Imports DevExpress.XtraVerticalGrid

Public Class PropertyGridSettingsBase
    Inherits UserControl

    Protected viewModelHelper As IViewModelHelper
    Protected ReadOnly viewModelType As ViewModelType

    Protected Sub New()
        InitializeComponent()
    End Sub

    Protected Sub New(ByVal vmType As ViewModelType)
        InitializeComponent()
        viewModelType = vmType
    End Sub


    ''' <summary>
    ''' Store the view model helper and apply the default editors
    ''' </summary>
    ''' <param name="vmHelper"></param>
    ''' <remarks></remarks>
    Public Sub SetViewModelHelper(ByVal vmHelper As IViewModelHelper)
        viewModelHelper = vmHelper

        ' Called after the field is set, so an override of SetDefaultEditors can already use
        ' viewModelHelper.
        SetDefaultEditors()
    End Sub

    Private Sub cbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Protected Overridable Sub SetDefaultEditors()


    End Sub


End Class
