''' <summary>
''' Shared by both programs' tests: raises a control's event the way the control itself does,
''' through its protected On... method, so the form's Handles clauses run as they do for a user;
''' and reads what a click handed to the xdg-open stand-in, which the test command puts first on
''' PATH.
''' </summary>
Friend Module ControlEvents

    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' Runs the click with XDG_OPEN_RECORD naming a new, empty file and returns the address that
    ''' the xdg-open stand-in wrote there. The opener runs apart from the program, so this waits
    ''' for its line, ten seconds at most.
    ''' </summary>
    Friend Function Opened(ByVal click As Action) As String
        Dim record As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_RECORD", record)
        click()
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Dim text As String = File.ReadAllText(record)
        While Not text.EndsWith(vbLf) AndAlso Date.Now < deadline
            Threading.Thread.Sleep(50)
            text = File.ReadAllText(record)
        End While
        File.Delete(record)
        Return text.TrimEnd(ChrW(10))
    End Function

End Module
