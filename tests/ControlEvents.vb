''' <summary>
''' Raises a control's (or a timer's) own event through its protected On... method, as a click,
''' a key or a tick of the program would.
''' </summary>
Module ControlEvents
    Sub Raise(c As Object, method As String, e As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub
    Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub
End Module
