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

    ''' <summary>
    ''' Writes a record, field=value pairs split by tabs, over the one with the same key; the general log keeps
    ''' every record and reports it as a real-time event.
    ''' </summary>
    Public Sub SetDeviceData(ByVal table As String, ByVal data As String)
        CheckConnected()
        Dim key As New List(Of String)
        For Each name As String In Panel.Keys(table)
            Dim pair As String = Array.Find(data.Split(ControlChars.Tab), Function(p) p.StartsWith(name & "="))
            If pair Is Nothing OrElse pair = name & "=" Then Throw New ArgumentException("The key field " & name & " is empty")
            key.Add(pair)
        Next
        Dim query As String = String.Join(ControlChars.Tab, key)
        If table = "General Log" Then
            Panel.Events.Add(data)
        Else
            Panel.Table(table).RemoveAll(Function(r) Panel.Matches(r, query))
        End If
        Panel.Table(table).Add(data)
    End Sub

    ''' <summary>The records that hold every field=value pair of the query.</summary>
    Public Function GetDeviceData(ByVal table As String, ByVal query As String) As String()
        CheckConnected()
        Return Panel.Table(table).FindAll(Function(r) Panel.Matches(r, query)).ToArray()
    End Function

    ''' <summary>Removes the records that hold every field=value pair of the query; returns how many.</summary>
    Public Function DeleteDeviceData(ByVal table As String, ByVal query As String) As Integer
        CheckConnected()
        Return Panel.Table(table).RemoveAll(Function(r) Panel.Matches(r, query))
    End Function

    Public Function GetAllDeviceData(ByVal table As String) As String()
        CheckConnected()
        Return Panel.Table(table).ToArray()
    End Function

    Public Sub DeleteAllDeviceData(ByVal table As String)
        CheckConnected()
        Panel.Table(table).Clear()
    End Sub

    ''' <summary>The general-log records written since the last call, each once.</summary>
    Public Function GetRealTimeEvents() As String()
        CheckConnected()
        Dim events As String() = Panel.Events.ToArray()
        Panel.Events.Clear()
        Return events
    End Function

    ''' <summary>The devices that answer a scan of the network, each as field=value pairs split by tabs.</summary>
    Public Shared Function SearchDevices() As String()
        Return New String() {String.Join(ControlChars.Tab, "MAC=" & Panel.MAC, "SerialNum=" & Panel.SerialNum, "IPAddress=" & Panel.IPAddress,
                                         "Gateway=" & Panel.Gateway, "Subnet=" & Panel.Subnet, "Firmware=" & Panel.Firmware, "Model=" & Panel.Model)}
    End Function

    ''' <summary>Gives the device with that MAC a new IP address, gateway and subnet; none of them when one isn't an address.</summary>
    Public Shared Sub ModifyIPAddress(ByVal mac As String, ByVal ip As String, ByVal gateway As String, ByVal subnet As String)
        If mac <> Panel.MAC Then Throw New ArgumentException("No device has the MAC " & mac)
        Dim addresses As Net.IPAddress() = {Net.IPAddress.Parse(ip), Net.IPAddress.Parse(gateway), Net.IPAddress.Parse(subnet)}
        Panel.IPAddress = addresses(0).ToString()
        Panel.Gateway = addresses(1).ToString()
        Panel.Subnet = addresses(2).ToString()
    End Sub

    Public Function GetDoorOptions(ByVal door As Integer, ByVal name As String) As String
        CheckConnected()
        If door < 1 OrElse door > Panel.Doors Then Throw New ArgumentException("The panel has no door " & door)
        If Not Panel.DoorOptions.ContainsKey(name) Then Throw New ArgumentException("The doors have no option " & name)
        Return Panel.DoorOptions(name)
    End Function

    Private Sub CheckConnected()
        If Not connected Then Throw New InvalidOperationException("The device is not connected")
    End Sub
End Class
