Public Class SelectDevice

    Public currentAirway As Integer
    Private FilterInProgress As Boolean
    Private orgState As Dictionary(Of String, Boolean)

    'okay button: add selected device into model
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Set before closing so the caller's ShowDialog returns OK rather than Cancel.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    'popolate all device into listview
    Private Sub PopDevice()

        'clear listview
        ListView1.Items.Clear()
        ' The check state of each listed item, which the filter puts back on the items it matches.
        orgState = New Dictionary(Of String, Boolean)

        'add all device in listview
        For Each x As Item In mIsMain.mObjectManager.ObjectList("smartdevice")
            ' Every entry in the smartdevice list must be a SmartDevice, or this conversion
            ' throws.
            Dim sd As SmartDevice = x
            Dim li As New ListViewItem()

            li.Text = sd.GetFormattedName()
            li.Tag = sd
            li.ForeColor = ItemColour(sd, CheckFilter(FilterKey(sd)))

            ' The shared option decides whether used devices are listed too.
            If mIsMain.mOptionsManager.mDeviceBrowser.ShowAllDevices Then
                ListView1.Items.Add(li)
                orgState(li.Text) = li.Checked
            Else
                If sd.used = False Then
                    ListView1.Items.Add(li)
                    orgState(li.Text) = li.Checked
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' The filter key, not the shown text: the name plus the comment, or the index when the
    ''' comment is blank. For example, "Fan" with index 3 gives "Fan_3".
    ''' </summary>
    Private Function FilterKey(ByVal sd As SmartDevice) As String
        Dim _nme As String = sd.Name.Trim

        If Not String.IsNullOrWhiteSpace(sd.comment) Then
            _nme &= "_" & sd.comment.Trim()
        Else
            _nme &= "_" & sd.Index
        End If
        Return _nme
    End Function

    ''' <summary>
    ''' Free devices show green and used ones red; devices that fail the filter stay listed but
    ''' are greyed out.
    ''' </summary>
    Private Function ItemColour(ByVal sd As SmartDevice, ByVal matchesFilter As Boolean) As Color
        If Not matchesFilter Then Return Color.LightGray
        If sd.used = False Then Return Color.DarkGreen
        Return Color.DarkRed
    End Function

    Private Sub SelectDevice_Deactivate()
    End Sub

    Private Sub SelectDevice_LostFocus()
    End Sub

    'search filter
    Private Sub txtFilter_TextChanged(sender As Object, e As EventArgs) Handles txtFilter.TextChanged
        If FilterInProgress Then
            Exit Sub
        End If
        FilterInProgress = True
        For Each li As ListViewItem In ListView1.Items
            Dim sd As SmartDevice = DirectCast(li.Tag, SmartDevice)
            Dim matches As Boolean = CheckFilter(FilterKey(sd))
            li.ForeColor = ItemColour(sd, matches)
            If matches Then
                ' PopDevice holds an entry in orgState for every listed item's text.
                li.Checked = orgState(li.Text)
            End If
        Next

        FilterInProgress = False

    End Sub

    Private Sub SetItemState(ByVal s As String, ByVal state As Boolean)
    End Sub

    Private Function CheckFilter(ByVal a As String) As Boolean
        ' The match ignores case and finds the text anywhere in the key. An empty filter matches
        ' every name.
        If InStr(1, a, txtFilter.Text, vbTextCompare) <> 0 Then
            Return True
        End If
        Return False
    End Function

    Private Sub rbUnUsed_AutoSizeChanged(sender As Object, e As EventArgs) Handles rbUnUsed.AutoSizeChanged

        mIsMain.mOptionsManager.mDeviceBrowser.ShowAllDevices = False
        PopDevice()

    End Sub

    Private Sub rbAll_AutoSizeChanged(sender As Object, e As EventArgs) Handles rbAll.AutoSizeChanged

        mIsMain.mOptionsManager.mDeviceBrowser.ShowAllDevices = True
        PopDevice()

    End Sub

    Private Sub chkConnect_AutoSizeChanged(sender As Object, e As EventArgs) Handles chkConnect.AutoSizeChanged

        mIsMain.mOptionsManager.mDeviceBrowser.autoConnect = chkConnect.Checked

    End Sub


    Private Sub chkLiveview_AutoSizeChanged(sender As Object, e As EventArgs) Handles chkLiveview.AutoSizeChanged

        mIsMain.mOptionsManager.mDeviceBrowser.Liveview = chkLiveview.Checked

    End Sub


End Class
