Friend Module MessageBoxes

    ' Runs the action and returns the text of the message box it shows, closing it; Nothing if none shows.
    Friend Function MessageShownBy(ByVal action As Action) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.GetType().Name = "MessageBoxForm")
                    If box IsNot Nothing Then
                        timer.Stop()
                        shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                        box.Close()
                    End If
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function
End Module
