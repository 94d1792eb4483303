Imports System.Windows.Forms

''' <summary>Runs an action under a timer that closes each message box it shows (Mono's MessageBoxForm).</summary>
Friend Module MessageBoxCloser
    ''' <summary>The texts of the message boxes the action showed, in order.</summary>
    Function ShownMessages(act As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible).ToList()
                                            shown.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                            f.Close()
                                        Next
                                    End Sub
            closer.Start()
            act()
        End Using
        Return shown
    End Function
End Module
