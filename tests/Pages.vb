Imports System.Reflection

' The pages share one display connection: tests that open them run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Pages

    ''' <summary>Raises a control's Click event the way a mouse click does.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Raises an answer box's KeyPress event for a key.</summary>
    Sub Press(box As Control, key As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyPressEventArgs(key)})
    End Sub

    ''' <summary>
    ''' Runs the action and returns the text of the message box that it opens, which is closed again
    ''' from a timer (Mono keeps the text in the form's field msgbox_text); Nothing if none opens.
    ''' </summary>
    Function MessageShownBy(action As Action) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return message
    End Function

End Module
