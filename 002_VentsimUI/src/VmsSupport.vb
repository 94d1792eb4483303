Imports NLog

Namespace Global.VentsimObjects

    Public Enum ObjectType
        Airway
        Control
    End Enum

    ''' <summary>
    ''' An object of the open model: its local ID, kind, place and the class it belongs to.
    ''' </summary>
    Public Class VentsimObject
        Public Property LocalID As Integer
        Public Property ObjectType As ObjectType
        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single
        Public Property ClassName As String
    End Class

    Public Class ControlData
        ''' <summary>True while the control blocks the airflow through its airway.</summary>
        Public Property BlockedStatus As Boolean
    End Class

    ''' <summary>A ventilation control (door, regulator, barricade...) placed in the model.</summary>
    Public Class Control
        Inherits VentsimObject

        Public Sub New()
            ObjectType = ObjectType.Control
        End Sub

        Public ReadOnly Property Data As New ControlData
    End Class

End Namespace

Namespace Global.VentsimMine

    Public Class ManagerName
        ''' <summary>
        ''' The model's name: its file name without folder and extension, e.g. "C:\Mines\site.vsm"
        ''' gives "site".
        ''' </summary>
        Public Shared Function ConvertNameFromFullName(fullName As String) As String
            Dim name As String = fullName.Split(New Char() {"\"c, "/"c}).Last()
            Dim dot As Integer = name.LastIndexOf("."c)
            Return If(dot > 0, name.Substring(0, dot), name)
        End Function
    End Class

End Namespace

''' <summary>The open model file and the objects it holds.</summary>
Public Class ModelDatabase
    ''' <summary>The open model's file (TheApp.CurrentModel.Path).</summary>
    Public Property FullName As String
        Get
            Return TheApp.CurrentModel.Path
        End Get
        Set(value As String)
            TheApp.CurrentModel.Path = value
        End Set
    End Property
    Public ReadOnly Property Objects As New List(Of VentsimObjects.VentsimObject)
End Class

''' <summary>The open model and what is selected in it.</summary>
Public Class ModelContext
    Public ReadOnly Property Database As New ModelDatabase
    Public ReadOnly Property Selection As New List(Of VentsimObjects.VentsimObject)
End Class

Public Enum MessageState
    Information
    Warning
    [Error]
End Enum

''' <summary>
''' The open model and the calls on its objects that frmVMS makes.
''' </summary>
Public Module VmsSupport

    Private ReadOnly logger As Logger = LogManager.GetLogger("VentsimUI.Messages")

    Public ReadOnly Property ThisContext As New ModelContext

    ''' <summary>The messages logged this session, oldest first.</summary>
    Public ReadOnly Property Messages As New List(Of String)

    Public Sub LogMessage(state As MessageState, message As String)
        Messages.Add(message)
        Select Case state
            Case MessageState.Warning : logger.Warn(message)
            Case MessageState.Error : logger.Error(message)
            Case Else : logger.Info(message)
        End Select
    End Sub

    ''' <summary>
    ''' The object of the kind given that lies nearest to (x, y, z) and no further than radius from
    ''' it; Nothing when none does.
    ''' </summary>
    Public Function FindObjectAt(x As Single, y As Single, z As Single, kind As VentsimObjects.ObjectType, radius As Single) As VentsimObjects.VentsimObject
        Dim found As VentsimObjects.VentsimObject = Nothing
        Dim nearest As Double = radius
        For Each obj In ThisContext.Database.Objects
            If obj.ObjectType <> kind Then Continue For
            Dim distance As Double = Math.Sqrt((obj.X - x) ^ 2 + (obj.Y - y) ^ 2 + (obj.Z - z) ^ 2)
            If distance <= nearest Then
                found = obj
                nearest = distance
            End If
        Next
        Return found
    End Function

    Public Function GetObjectFromLocalID(localID As Integer, kind As VentsimObjects.ObjectType) As VentsimObjects.VentsimObject
        Return ThisContext.Database.Objects.FirstOrDefault(Function(obj) obj.LocalID = localID AndAlso obj.ObjectType = kind)
    End Function

    ''' <summary>Sets whether the control blocks the airflow through its airway.</summary>
    Public Sub BlockPathway(control As VentsimObjects.Control, blocked As Boolean)
        control.Data.BlockedStatus = blocked
    End Sub

    ''' <summary>Makes the objects given the selection, in place of what was selected.</summary>
    Public Sub SelectObjects(objects As List(Of VentsimObjects.VentsimObject))
        ThisContext.Selection.Clear()
        ThisContext.Selection.AddRange(objects.Where(Function(obj) obj IsNot Nothing))
    End Sub

End Module

Partial Class frmVMS

    ''' <summary>
    ''' The VMS database: the server is the setting VMSServer, this machine unless set.
    ''' </summary>
    Private ReadOnly Property VmsConnectionString As String
        Get
            Return "datasource=" & CStr(App_Globals.AppGlobal.GetSetting("VMSServer", "localhost")) & ";port=3306;username=root;password=;database=selectionRegions"
        End Get
    End Property

    ''' <summary>
    ''' Reads the events of the chosen region up to the chosen time and applies them to the model's
    ''' controls that lie within the radius of each event.
    ''' </summary>
    Public Sub UpdateVMSModel()
        Dim FileName As String = VentsimMine.ManagerName.ConvertNameFromFullName(TheApp.CurrentModel.Path)
        UpdateModelControls(GetFilteredData(FileName, CStr(cmbViewRegion.SelectedItem), datePick.Value), CSng(nmRadius.Value))
    End Sub

End Class
