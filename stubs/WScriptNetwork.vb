' Stand-in for the Windows COM object WScript.Network, which is not on this machine.
' SendNewTopics_Load makes it with CreateObject("wscript.Network"); it answers the
' computer and user name from the environment.
<System.Runtime.InteropServices.ProgId("WScript.Network")>
Public Class WScriptNetwork
    Public ReadOnly Property ComputerName As String
        Get
            Return Environment.MachineName
        End Get
    End Property

    Public ReadOnly Property UserName As String
        Get
            Return Environment.UserName
        End Get
    End Property
End Class
