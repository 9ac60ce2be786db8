Public Class DeviceTests
    Inherits FormTest

    <Fact>
    Public Sub AScanListsTheStandInPanel()
        Click("btnScanDevice")
        Assert.Equal(1, CType(Box("cboMAC"), ComboBox).Items.Count)
        Assert.True(Box("btnChangeDevice").Enabled)
        Assert.Contains("IPAddress=127.0.0.1", Status)
    End Sub

    <Fact>
    Public Sub ANewIPShowsInTheNextScanAndTheOldOneIsThenRefused()
        Click("btnScanDevice")
        ' ModifyIPAddress parses all three addresses before assigning any, so "127.0.0.x" throws
        ' and the next scan still shows 127.0.0.1.
        Box("txtNewGateway").Text = "127.0.0.x"
        Box("txtNewIP").Text = "127.0.0.2"
        Try
            Click("btnChangeDevice")
            Said()
            Click("btnScanDevice")
            Assert.Contains("IPAddress=127.0.0.1", Said())
            Box("txtNewGateway").Text = "127.0.0.1"
            Click("btnChangeDevice")
            Said()
            Click("btnScanDevice")
            Assert.Contains("IPAddress=127.0.0.2", Said())
            Connect()
            Assert.Equal("Unable to connect to the device" & vbCrLf, Said())
        Finally
            Box("txtNewIP").Text = "127.0.0.1"
            Click("btnChangeDevice")
        End Try
    End Sub

    <Fact>
    Public Sub GetDoorOptionsFillsTheValueAndAMissingDoorIsRefused()
        Connect()
        CType(Box("cboDoorP"), ComboBox).SelectedItem = "Drivertime"
        Click("btnDoorGet")
        Assert.Equal("5", Box("txtDoorV").Text)
        ' Panel has doors 1 to 4, so door 5 makes GetDoorOptions throw and txtDoorV keeps the
        ' empty text set just below.
        Box("txtDoorDNo").Text = "5"
        Box("txtDoorV").Text = ""
        Said()
        Click("btnDoorGet")
        Assert.Equal("The panel has no door 5" & vbCrLf, Said())
        Assert.Equal("", Box("txtDoorV").Text)
    End Sub
End Class
