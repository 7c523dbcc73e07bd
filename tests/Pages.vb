Imports System.Reflection

' The pages share one display connection: tests that open them run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Pages

    ''' <summary>Raises a control's Click event the way a mouse click does.</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

End Module
