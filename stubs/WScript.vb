' Stand-in for the COM class WScript.Shell, which this machine lacks; nothing is called on it.
' Compiled into the program only when it is built off Windows.
<System.Runtime.InteropServices.ProgId("WScript.Shell")> _
Public Class WScriptShell
End Class
