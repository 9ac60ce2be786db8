' Stand-in for the Ingressus panel: the one device every Ingressus object of the process talks to,
' held in memory until the program ends. It is no copy of the real panel or its firmware.
Friend Class Panel
    Public Shared IPAddress As String = "127.0.0.1"
    Public Shared ReadOnly Port As Integer = 4370
    Public Shared ReadOnly ComPort As Integer = 1
    Public Shared ReadOnly BaudRate As Integer = 115200
    Public Shared ReadOnly DeviceID As Integer = 1
    Public Shared ReadOnly CommKey As String = ""
End Class
