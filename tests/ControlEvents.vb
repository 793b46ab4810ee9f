''' <summary>
''' Shared by both programs' tests: raises a control's event the way the control itself does,
''' through its protected On... method, so the form's Handles clauses run as they do for a user.
''' </summary>
Friend Module ControlEvents

    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

End Module
