Imports System.Drawing.Imaging
Imports SharpDX.Direct3D9

''' <summary>
''' Picture handling behind clsIcons: splitting a picture into icon frames, the .himg icon files
''' and the frame lists an icon is drawn from.
''' </summary>
Public Module GraphicsRoutines

    ''' <summary>
    ''' The graphics of the open window; its device is Nothing until a window creates one.
    ''' </summary>
    Public g As New GraphicsDeviceHolder

    ''' <summary>
    ''' Splits a picture into square frames side by side (a strip as wide as n heights gives n
    ''' frames, any other picture one frame), each scaled to size × size when size is above 0.
    ''' </summary>
    Public Function ProcessPictureFile(picture As Image, Optional size As Integer = 0) As Image()
        Dim count As Integer = If(picture.Height > 0 AndAlso picture.Width Mod picture.Height = 0, picture.Width \ picture.Height, 1)
        Dim frameWidth As Integer = picture.Width \ count
        Dim frames(count - 1) As Image
        For i = 0 To count - 1
            Dim side As Size = If(size > 0, New Size(size, size), New Size(frameWidth, picture.Height))
            Dim frame As New Bitmap(side.Width, side.Height)
            Using gr As Graphics = Graphics.FromImage(frame)
                gr.DrawImage(picture, New Rectangle(Point.Empty, side), New Rectangle(i * frameWidth, 0, frameWidth, picture.Height), GraphicsUnit.Pixel)
            End Using
            frames(i) = frame
        Next
        Return frames
    End Function

    ''' <summary>
    ''' Reads an icon file written by IconPicture.Save: its frames as one strip.
    ''' </summary>
    Public Function LoadCustomImageFile(fileName As String) As Image()
        Using strip As Image = Image.FromFile(fileName)
            Return ProcessPictureFile(strip)
        End Using
    End Function

    ''' <summary>
    ''' The toons frames an icon is drawn with, taken from images in the order forwardImageIndexes
    ''' gives (wrapping round when there are fewer pictures than frames).
    ''' </summary>
    Public Function SetTextureListFromFileArray(name As String, images() As Image, index As Integer, device As Device, toons As Integer, forwardImageIndexes As Integer()) As IconFrameList
        Dim frames As New IconFrameList
        For i = 0 To toons - 1
            frames.Add(New Bitmap(images(forwardImageIndexes(i Mod forwardImageIndexes.Length) Mod images.Length)))
        Next
        Return frames
    End Function

End Module

''' <summary>
''' Holds the Direct3D9 device the window draws with.
''' </summary>
Public Class GraphicsDeviceHolder
    Public device As Device
End Class

''' <summary>
''' The frames of one icon; disposing the list disposes the frames.
''' </summary>
Public Class IconFrameList
    Inherits List(Of Image)
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frame In Me
            frame?.Dispose()
        Next
        Clear()
    End Sub
End Class
