' Stand-in for the Ingressus SDK, which can't be had here: it holds only the members IngressusDemo calls
' and drives the stand-in panel of Panel.vb, in memory, instead of a device on the network or a COM port.
Public Class Ingressus
    Private connected As Boolean

    ''' <summary>Connects over TCP/IP; False when the panel doesn't answer at that address, port and comm key.</summary>
    Public Function ConnectNet(ByVal ip As String, ByVal port As Integer, ByVal deviceId As Integer, ByVal commKey As String, ByVal timeout As Integer) As Boolean
        connected = ip = Panel.IPAddress AndAlso port = Panel.Port AndAlso commKey = Panel.CommKey
        Return connected
    End Function

    ''' <summary>Connects over a COM port; False when the panel doesn't answer at that port, baud rate, device ID and comm key.</summary>
    Public Function ConnectCom(ByVal comPort As Integer, ByVal baudRate As Integer, ByVal deviceId As Integer, ByVal commKey As String, ByVal timeout As Integer) As Boolean
        connected = comPort = Panel.ComPort AndAlso baudRate = Panel.BaudRate AndAlso deviceId = Panel.DeviceID AndAlso commKey = Panel.CommKey
        Return connected
    End Function

    Public Sub Disconnect()
        connected = False
    End Sub

    ''' <summary>"DateTime": the machine's clock as seconds since 2000-01-01, every month 31 days, every year 12 such months.</summary>
    Public Function GetSysOptions(ByVal name As String) As String
        CheckConnected()
        If name <> "DateTime" Then Throw New ArgumentException("The panel has no option " & name)
        Dim now As Date = Date.Now
        Dim days As Long = ((now.Year - 2000) * 12 + now.Month - 1) * 31 + now.Day - 1
        Return (days * 86400 + now.Hour * 3600 + now.Minute * 60 + now.Second).ToString()
    End Function

    Private Sub CheckConnected()
        If Not connected Then Throw New InvalidOperationException("The device is not connected")
    End Sub
End Class
