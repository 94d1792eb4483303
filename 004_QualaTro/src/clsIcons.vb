' Keeps a list of IconPicture slots, each holding forward and reversed Direct3D texture lists plus
' a second texture pair, all addressed by list index. CreateTexture is the one place that builds
' the texture lists: it disposes the old ones and builds new ones from images in forward and
' reversed frame order. Built-in button slots 0 to 9 are filled from resources by SetTexture,
' AddPicture reuses or appends a slot by name, and SetImage rebuilds a slot from a new picture.
' Index thresholds of 99 and 999 separate standard icons from custom ones in ResetTextures and
' SaveIconsToFiles.
Imports SharpDX
Imports SharpDX.Direct3D9
Imports System.Drawing.Imaging
Imports System.Linq
Imports System.Runtime

Public Class clsIcons
    Public icons As List(Of IconPicture)
    Public Sub Reset()
        ' Appends eleven empty slots, 0 to 10, on each call without clearing, so two calls leave
        ' 22 slots.
        For i = 0 To 10
            icons.Add(Nothing)
        Next
    End Sub
    Private Sub ResetFridgeTexture(index As Integer)
        ' The null-conditional call skips Dispose on a missing texture, and clearing the field
        ' afterwards means a later reset finds Nothing rather than a disposed object.
        icons(index).texture?.Dispose()
        icons(index).texture = Nothing
        icons(index).textureReversed?.Dispose()
        icons(index).textureReversed = Nothing
    End Sub
    Private Sub ResetImageTexture(index As Integer)
        'Reset a single texture
        icons(index).textures?.Dispose()
        icons(index).textures = Nothing
        icons(index).texturesReversed?.Dispose()
        icons(index).texturesReversed = Nothing
    End Sub
    Public Sub ResetTextures(clearOnlyCustomIcons As Boolean)
        ' With the flag set, indexes below 99 are left untouched; otherwise indexes at or above 999.
        Dim atLimit As Integer = 999
        If clearOnlyCustomIcons Then atLimit = 99

        ' Empty slots are skipped at every index.
        For i = 0 To icons.Count - 1
            If icons(i) Is Nothing Then Continue For
            If clearOnlyCustomIcons AndAlso i < atLimit Then Continue For
            If Not clearOnlyCustomIcons AndAlso i >= atLimit Then Exit For 'Icons already reset after custom standard icons
            ResetImageTexture(i)
            ResetFridgeTexture(i)
        Next
    End Sub
  

    ''' <summary>
    ''' The slot at this index must exist and be filled, since this overload has no Nothing check.
    ''' </summary>
    Public Sub ResetTextures(index As Integer)
        ResetImageTexture(index)
        ResetFridgeTexture(index)
    End Sub

    Private Sub CreateTexture(name As String, images() As Image, index As Integer)
        ' Animated slots are built with 8 frames and still ones with 1.
        Dim toons As Integer = 8
        If icons(index).animated = False Then toons = 1
        Dim forwardImageIndexes As Integer() = icons(index).GetForwardImageIndexes()
        ' Releases the previous textures before replacing them, so rebuilding a slot does not keep
        ' the old device resources alive.
        icons(index).textures?.Dispose()
        icons(index).texturesReversed?.Dispose()
        icons(index).textures = GraphicsRoutines.SetTextureListFromFileArray(name, images, index, g.device, toons, forwardImageIndexes)
        ' Enumerable.Reverse returns a reversed copy, so forward order {0,1,2} yields {2,1,0}
        ' while the forward array stays intact.
        icons(index).texturesReversed = GraphicsRoutines.SetTextureListFromFileArray(name, images, index, g.device, toons, Enumerable.Reverse(forwardImageIndexes).ToArray())
    End Sub
    ''' <summary>
    ''' Returns a new bitmap for the first icon with this name, or Nothing if no icon matches or it
    ''' has no textures. Empty slots are skipped.
    ''' </summary>
    Public Function GetImage(name As String, presetType As Integer) As Image
        ' Only the first slot with a matching name is used; later duplicates are never reached.
        For i = 0 To icons.Count - 1
            If icons(i) Is Nothing Then Continue For
            If icons(i).name = name Then
                Dim _image As Image
                If icons(i).textures.Count = 0 Then
                    'No frames to copy
                    _image = Nothing
                Else
                    'Is an animation - must be still
                    _image = New Bitmap(icons(i).textures.Item(icons(i).GetForwardImageIndexes(0)))
                End If
                Return _image
            End If
        Next
        Return Nothing
    End Function
    Public Function GetImage(index As Integer) As Image
        ' A negative index gives Nothing; an index past the end throws ArgumentOutOfRangeException
        ' from the list.
        If index < 0 Then Return Nothing

        If icons(index).textures.Count = 0 Then
            'No frames to copy
            Return Nothing
        Else
            'Is an animation - must be still
            Return New Bitmap(icons(index).textures.Item(icons(index).GetForwardImageIndexes(0)))
        End If
    End Function
    Public Sub SetImage(index As Integer, imageObject As Image,
    Optional animated As Boolean = True, Optional reversed As Boolean = False, Optional speed As Single = 1, Optional size As Integer = 256)
        icons(index).AnimationSpeed = speed
        ' The flags must be stored before CreateTexture, which reads animated to choose between 8
        ' frames and 1.
        icons(index).animated = animated
        icons(index).reversed = reversed
        Dim fileArray() As Image = GraphicsRoutines.ProcessPictureFile(imageObject)
        CreateTexture(icons(index).name, fileArray, index)
    End Sub
    Public Sub SetTexture(device As device)
        ' Walks slots 0 to 9, but only 0, 4, 8 and 9 have a resource image; the other indexes
        ' return at Case Else without touching their slot.
        For i = 0 To 9
            SetTexture(i, device)
        Next
    End Sub
    Public Sub SetTexture(index As Integer, device As SharpDX.Direct3D9.device)
        Dim name As String
        Select Case index
            Case 0 : name = "btnStartStop"
            Case 1 : name = "btnUp"
            Case 2 : name = "btnDown"
            Case 3 : name = "btnSettings"
            Case 4 : name = "btnDeleteCurrentRun"
            Case 5 : name = "btnClear"
            Case 6 : name = "btnLock"
            Case 7 : name = "btnSelection"
            Case 8 : name = "btnNext"
            Case 9 : name = "btnClearPartial"
        End Select
        Dim fileArray() As Image
        Select Case index
            Case 0
                fileArray = GraphicsRoutines.ProcessPictureFile(My.Resources.StartStopButtons)
            Case 4
                fileArray = GraphicsRoutines.ProcessPictureFile(My.Resources.butDeleteRun)
            Case 8
                fileArray = GraphicsRoutines.ProcessPictureFile(My.Resources.switchOperation_Small)
            Case 9
                fileArray = GraphicsRoutines.ProcessPictureFile(My.Resources.butClearPartial)
            Case Else
                Return
        End Select
        CreateTexture(name, fileArray, index)
    End Sub
    Public Sub AddPicture(fileName As String, iconName As String, Optional size As Integer = 0, Optional KeepAspectRation As Boolean = False, Optional presetType As Integer = -1)
        ' An empty file name returns with the list unchanged.
        If fileName = "" Then Exit Sub
        Dim fileArray() As Image
        ' A .himg suffix on the icon name, not on the file name, selects the custom loader over
        ' Image.FromFile.
        If iconName.EndsWith(".himg") Then
            fileArray = GraphicsRoutines.LoadCustomImageFile(fileName)
        Else
            fileArray = GraphicsRoutines.ProcessPictureFile(Image.FromFile(fileName), size)
        End If

        ' FindIndex returns -1 when no icon has this name; the icon is then added to the list.
        Dim index As Integer = icons.FindIndex(Function(i) i IsNot Nothing AndAlso i.name = iconName)
        If index = -1 Then
            ' A new slot goes at the end; with 11 slots it receives index 11.
            icons.Add(New IconPicture With {.Name = iconName})
            index = icons.Count - 1
        End If
        CreateTexture(iconName, fileArray, index)

    End Sub
    Public Function SaveIconsToFiles(folderIcons As String) As Boolean
        Dim index As Integer
        For Each icon In icons
            If icon Is Nothing Then Continue For
            ' The counter advances only for filled slots, so it is a position among filled icons
            ' rather than the list index.
            index += 1
            Select Case index
                Case <= 99
                    'Don't save standard icons
                    Continue For
                Case Else
                    'Save new icons
                    icon.Save(folderIcons & "icon" & index & ".himg")
            End Select
        Next
        ' True is returned whenever the loop completes; exceptions from Save propagate to the
        ' caller.
        Return True
    End Function
End Class
