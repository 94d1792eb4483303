' Builds a fixed set of Windows Forms cursors when an instance is constructed and exposes them as
' public fields. The constructor passes each embedded resource and a scale factor to GetIcon,
' whose two overloads take a Bitmap or a raw byte array; both return Nothing as shown.
Imports System.Windows.Forms.Cursor

Public Class clsCustomCursor

    ''' <summary>
    ''' Every field is public and writable, so any holder of the instance can read or replace a
    ''' cursor after construction.
    ''' </summary>
    Public edit,
            delete,
            smoke,
            PinButtonSmoke,
            PinButtonClear,
            Rotate,
            CopyC,
            PasteC,
            Magnify,
            Insert,
            Selector,
            Monitor,
            fan,
            text,
            drawH,
            drawV,
            moveH,
            moveV,
            refugeC,
            FWGraph As Cursor

    ''' <summary>
    ''' The scale is a multiplier passed with the image; the constructor uses values from 0.4 to
    ''' 1.3.
    ''' </summary>
    Public Function GetIcon(ByVal pic As Bitmap, ByVal scale As Single) As Cursor
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload resolution picks this overload when a resource is typed as Byte() rather than
    ''' Bitmap.
    ''' </summary>
    Public Function GetIcon(picB As Byte(), scale As Single) As Cursor
        Return Nothing
    End Function

    Public Sub New()
        edit = GetIcon(My.Resources.delModeCursor, 0.55)
        delete = GetIcon(My.Resources.b3, 1.3)
        smoke = GetIcon(My.Resources.delS, 0.70)

        ' BP click cursors
        PinButtonSmoke = GetIcon(My.Resources.sd, 0.4)
        PinButtonClear = GetIcon(My.Resources.pin, 1.0)

        ' Preferences and Defaults Cursors
        Rotate = GetIcon(My.Resources.rot, 1.0)
        CopyC = GetIcon(My.Resources.copyc, 1.0)
        PasteC = GetIcon(My.Resources.pastec, 1.0)
        Magnify = GetIcon(My.Resources.mag, 1.0)

        Insert = GetIcon(My.Resources.insertModeCursor, 0.70)

        ' change to new cursor
        Selector = GetIcon(My.Resources.sel, 0.75)

        Monitor = GetIcon(My.Resources.SensorS2, 0.70)

        ' fan cursor
        fan = GetIcon(My.Resources.fan, 0.75)

        ' text cursor
        text = GetIcon(My.Resources.text, 1.0)

        ' duct drag cursors
        drawH = GetIcon(My.Resources.dr, 1.0)
        drawV = GetIcon(My.Resources.dl, 1.0)
        moveH = GetIcon(My.Resources.dt, 1.0)
        ' moveH and moveV come from the same resource and scale, so they get identical GetIcon
        ' results.
        moveV = GetIcon(My.Resources.dt, 1.0)


        refugeC = GetIcon(My.Resources.refuge, 0.4)



        ' cursor to graph flow and working parameters
        FWGraph = GetIcon(My.Resources.DoGraph, 0.8)

    End Sub

End Class
