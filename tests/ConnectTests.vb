Public Class ConnectTests
    Inherits FormTest

    <Fact>
    Public Sub StartOpensTheFormWithItsTabsAndTheTcpFields()
        Assert.Equal(12, CType(Box("tabControl1"), TabControl).TabCount)
        Assert.True(Box("txtIP").Visible)
        Assert.False(Box("txtComPort").Visible)
    End Sub

    <Fact>
    Public Sub ConnectsAndDisconnectsOverTcp()
        Connect()
        Click("btnDisconnect")
        Assert.Equal("Connected to the device" & vbCrLf & "Disconnected from the device" & vbCrLf, Status)
    End Sub

    <Fact>
    Public Sub ConnectsAndDisconnectsOverCom()
        ' This test types none of the COM settings that ConnectCom compares with Panel (port 1,
        ' 115200 baud, device ID 1, empty comm key).
        Click("rbCOM")
        Assert.False(Box("txtIP").Visible)
        Assert.True(Box("txtComPort").Visible)
        Click("btnConnect")
        Click("btnDisconnect")
        Assert.Equal("Connected to the device" & vbCrLf & "Disconnected from the device" & vbCrLf, Status)
    End Sub

    <Fact>
    Public Sub GetDeviceTimeShowsToday()
        Connect()
        Click("Button1")
        ' Only the date is compared because the clock moves on between the click and this line;
        ' Button1 turns GetSysOptions's 31-day count back into this year, month and day.
        Assert.Contains("Device Current Time : " & Now.Year & "-" & Now.Month & "-" & Now.Day & " ", Status)
    End Sub

    <Fact>
    Public Sub AWrongCommKeyOrAddressIsRefusedAndAButtonThenOnlySaysSo()
        Box("txtCommKey").Text = "1234"
        Connect()
        Box("txtCommKey").Text = ""
        Box("txtPort").Text = "4371"
        Click("btnConnect")
        ' The expected third line is not the "The device is not connected" message of
        ' Ingressus.CheckConnected, so Button1 stops at the form's own connection check.
        Click("Button1")
        Assert.Equal("Unable to connect to the device" & vbCrLf & "Unable to connect to the device" & vbCrLf &
                     "No device is connected" & vbCrLf, Status)
    End Sub
End Class
