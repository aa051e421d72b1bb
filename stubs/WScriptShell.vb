' Stand-in for the Windows Script Host's WScript.Shell COM object, which this machine lacks.
' CreateObject("WScript.Shell") finds it by its ProgId; Run hands what it is given to the
' system's own handler (xdg-open), as the Windows shell does. Process.Start is not handed the
' address itself: Mono 6.8 finds xdg-open for it but never starts it.
<System.Runtime.InteropServices.ProgId("WScript.Shell")> _
Public Class WScriptShell

    Public Sub Run(ByVal strCommand As String)
        Process.Start("xdg-open", """" & strCommand & """")
    End Sub

End Class
