' A Windows form whose constructor stores a connection string, an integer index and a
' caller-supplied DataSet of drop-down lists in private fields.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Windows.Forms

Imports QualaTro
Imports System.Data.OleDb


Public Class frmNewVentlogStation
  Dim StationDropDowns As DataSet
  Dim InfoTables As DataSet

  Dim ConnStmt As String
  Dim m_VentsimIndex As Integer

  Dim m_CurrentDistance, m_distancefromdecline, m_distancefromtransition As Single
  Dim m_NewLocation As Single
  Dim m_Easting, m_Northing, m_Elevation As Single
  Dim m_ImportNewEasting, m_ImportNewNorthing, m_ImportNewElevation As Single


  ''' <summary>
  ''' InitializeComponent runs first so the form's controls exist. The DataSet assignment stores a
  ''' reference to the caller's object rather than a copy, so later changes made through either side
  ''' are shared.
  ''' </summary>
  Public Sub New(ByVal ConnStringVal As String, ByVal VentsimIndexVal As Integer, ByRef DropDownLists As DataSet)
    MyBase.New()

    InitializeComponent()

    ConnStmt = ConnStringVal
    m_VentsimIndex = VentsimIndexVal
    StationDropDowns = DropDownLists

  End Sub

  Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

  End Sub


  Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub


  Private Sub OpenAlphaField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

End Class
