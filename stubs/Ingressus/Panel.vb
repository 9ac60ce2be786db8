' Stand-in for the Ingressus panel: the one device every Ingressus object of the process talks to,
' held in memory until the program ends. It is no copy of the real panel or its firmware.
Friend Class Panel
    Public Shared IPAddress As String = "127.0.0.1"
    Public Shared ReadOnly Port As Integer = 4370
    Public Shared ReadOnly ComPort As Integer = 1
    Public Shared ReadOnly BaudRate As Integer = 115200
    Public Shared ReadOnly DeviceID As Integer = 1
    Public Shared ReadOnly CommKey As String = ""
    Public Shared Gateway As String = "127.0.0.1"
    Public Shared Subnet As String = "255.0.0.0"
    Public Shared ReadOnly MAC As String = "02:00:00:00:00:01"
    Public Shared ReadOnly SerialNum As String = "STANDIN0001"
    Public Shared ReadOnly Firmware As String = "1.0 (stand-in)"
    Public Shared ReadOnly Model As String = "Stand-in panel"

    Public Shared ReadOnly Doors As Integer = 4

    ''' <summary>The value of each door option, the same on every door.</summary>
    Public Shared ReadOnly DoorOptions As New Dictionary(Of String, String) From {
        {"MultiCardOpenDoor", "0"}, {"FirstCardOpenDoor", "0"}, {"KeepOpenTimeZone", "0"}, {"Intertime", "0"},
        {"VerifyType", "0"}, {"ValidTZ", "1"}, {"ForcePassWord", "0"}, {"SupperPassWord", "0"}, {"CloseAndLock", "0"},
        {"SensorType", "0"}, {"Drivertime", "5"}, {"Detectortime", "15"}}

    ''' <summary>The key fields of each table the panel keeps.</summary>
    Public Shared ReadOnly Keys As New Dictionary(Of String, String()) From {
        {"User Info", {"UserID"}}, {"User Template", {"TemplateUser", "TemplateFinger"}},
        {"User Access Level", {"ALUser", "ALDoor"}}, {"Holiday", {"Holiday"}}, {"Timezone", {"TimezoneID"}},
        {"General Log", {"GUser"}}, {"First Card", {"FirstUser", "FirstDoor"}}, {"MultiCard", {"MIndex"}},
        {"Fire Alarm", {"LinkageIndex"}}}

    ''' <summary>The general-log records written since the last poll of real-time events.</summary>
    Public Shared ReadOnly Events As New List(Of String)

    Private Shared ReadOnly Tables As New Dictionary(Of String, List(Of String))

    ''' <summary>The records of a table, each as field=value pairs split by tabs.</summary>
    Public Shared Function Table(ByVal name As String) As List(Of String)
        If Not Keys.ContainsKey(name) Then Throw New ArgumentException("The panel has no table " & name)
        If Not Tables.ContainsKey(name) Then Tables(name) = New List(Of String)
        Return Tables(name)
    End Function

    ''' <summary>True when the record holds every field=value pair of the query.</summary>
    Public Shared Function Matches(ByVal record As String, ByVal query As String) As Boolean
        Dim fields As String() = record.Split(ControlChars.Tab)
        For Each pair As String In query.Split(ControlChars.Tab)
            If Array.IndexOf(fields, pair) < 0 Then Return False
        Next
        Return True
    End Function
End Class
