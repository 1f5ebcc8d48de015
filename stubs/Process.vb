' Stand-in for System.Diagnostics.Process.Start(fileName), the one member of Process that the
' program calls: Mono 6.8's cannot open a link or a mailto: target. It hands the target, unchanged
' and as one argument, to xdg-open, the desktop's standard way to open it.
Namespace Global.System.Diagnostics

    Public Class Process
        Public Shared Sub Start(ByVal fileName As String)
            Microsoft.VisualBasic.Interaction.Shell("xdg-open """ & fileName & """")
        End Sub
    End Class
End Namespace
