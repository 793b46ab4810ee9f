''' <summary>
''' Stand-in for the one member of System.Diagnostics.Process that both programs call, compiled in
''' only when the build is not on Windows. On Windows, Process.Start(url) hands the address to the
''' shell, which opens it in the browser; under Mono that call throws "Cannot find the specified
''' file" for every address (a runtime fault), so no link would open. Declared in the framework's
''' namespace, this class is what the programs' existing System.Diagnostics.Process.Start calls
''' bind to. It hands the address, quoted as one argument, to xdg-open, the desktop's opener.
''' </summary>
Namespace Global.System.Diagnostics

    Friend Class Process

        ' Within this class, Process names the stand-in itself, so the framework's Process cannot
        ' be reached here: Visual Basic's Shell starts xdg-open instead.
        Public Shared Sub Start(ByVal fileName As String)
            Microsoft.VisualBasic.Shell("xdg-open """ & fileName & """")
        End Sub

    End Class

End Namespace
