Imports Ingressus

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is disposed only when Dispose is called from code (disposing
        ' True), not from the finalizer. MyBase.Dispose always runs, so the form's own window
        ' handles are released even when components is Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private groupBox1 As System.Windows.Forms.GroupBox
    Private txtDeviceID As System.Windows.Forms.TextBox
    Private txtBaudrate As System.Windows.Forms.TextBox
    Private txtComPort As System.Windows.Forms.TextBox
    Private txtPort As System.Windows.Forms.TextBox
    Private txtIP As System.Windows.Forms.TextBox
    Private lblDeviceID As System.Windows.Forms.Label
    Private lblBaudrate As System.Windows.Forms.Label
    Private lblComPort As System.Windows.Forms.Label
    ''' <summary>
    ''' The radio buttons are declared WithEvents so that ShowLinkFields can name their Click events
    ''' in its Handles clause.
    ''' </summary>
    Friend WithEvents rbCOM As System.Windows.Forms.RadioButton
    Friend WithEvents rbTCP As System.Windows.Forms.RadioButton
    Private lblPort As System.Windows.Forms.Label
    Private lblIP As System.Windows.Forms.Label
    Friend WithEvents btnDisconnect As System.Windows.Forms.Button
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Private txtTimeout As System.Windows.Forms.TextBox
    Private txtCommKey As System.Windows.Forms.TextBox
    Private label2 As System.Windows.Forms.Label
    Private label1 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private label6 As System.Windows.Forms.Label
    Private label5 As System.Windows.Forms.Label
    Private lblUserName As System.Windows.Forms.Label
    Private label10 As System.Windows.Forms.Label
    Private label9 As System.Windows.Forms.Label
    Private label8 As System.Windows.Forms.Label
    Private txtUserID As System.Windows.Forms.TextBox
    Private label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The date pickers go through RecordData as yyyy-MM-dd text, with the time of day dropped.
    ''' GetRecord_Click turns a returned value back into a date with Date.Parse.
    ''' </summary>
    Private txtStartTime As System.Windows.Forms.DateTimePicker
    Private txtPrivilege As System.Windows.Forms.TextBox
    Private txtCardNum As System.Windows.Forms.TextBox
    Private txtPassword As System.Windows.Forms.TextBox
    Private txtUserName As System.Windows.Forms.TextBox
    Private txtMulticardGroup As System.Windows.Forms.TextBox
    Friend WithEvents btnDelUser As System.Windows.Forms.Button
    Friend WithEvents btnSetUser As System.Windows.Forms.Button
    Friend WithEvents btnGetUser As System.Windows.Forms.Button
    Friend WithEvents btnGetAllUser As System.Windows.Forms.Button
    Private txtExpireTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnDelAllUser As System.Windows.Forms.Button
    Friend WithEvents btnDeleteAllAL As System.Windows.Forms.Button
    Friend WithEvents btnDeleteUserAL As System.Windows.Forms.Button
    Friend WithEvents btnSetUserAL As System.Windows.Forms.Button
    Friend WithEvents btnGetAL As System.Windows.Forms.Button
    Friend WithEvents btnGetAllAL As System.Windows.Forms.Button
    Private txtALDoor As System.Windows.Forms.TextBox
    Private txtALTimezone As System.Windows.Forms.TextBox
    Private txtALUser As System.Windows.Forms.TextBox
    Private label14 As System.Windows.Forms.Label
    Private label15 As System.Windows.Forms.Label
    Private label17 As System.Windows.Forms.Label
    Friend WithEvents btnStopMonitor As System.Windows.Forms.Button
    Friend WithEvents btnStartMonitor As System.Windows.Forms.Button
    Private tabControl1 As System.Windows.Forms.TabControl
    Private tabPage1 As System.Windows.Forms.TabPage
    Private tabPage2 As System.Windows.Forms.TabPage
    Private tabPage3 As System.Windows.Forms.TabPage
    Private tabPage4 As System.Windows.Forms.TabPage
    Private tabPage5 As System.Windows.Forms.TabPage
    Private tabPage6 As System.Windows.Forms.TabPage
    Private tabPage7 As System.Windows.Forms.TabPage
    Private tabPage8 As System.Windows.Forms.TabPage
    Private tabPage9 As System.Windows.Forms.TabPage
    Private tabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents btnDelAllHoliday As System.Windows.Forms.Button
    Friend WithEvents btnDeleteHoliday As System.Windows.Forms.Button
    Private label4 As System.Windows.Forms.Label
    Friend WithEvents btnSetHoliday As System.Windows.Forms.Button
    Private label7 As System.Windows.Forms.Label
    Friend WithEvents btnGetHoliday As System.Windows.Forms.Button
    Private label12 As System.Windows.Forms.Label
    Private txtLoop As System.Windows.Forms.TextBox
    Private txtHoliday As System.Windows.Forms.TextBox
    Private txtHolidayType As System.Windows.Forms.TextBox
    Friend WithEvents btnGetAllHoliday As System.Windows.Forms.Button
    Private tabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The timezone boxes are found by composed names ("txt" + day + interval + "S" or "E") in
    ''' RecordBoxes. Renaming one, or moving it off its tab page, breaks that lookup. Every record
    ''' box's name after "txt" is also the field name sent to the device.
    ''' </summary>
    Private txtSun1S As System.Windows.Forms.TextBox
    Friend WithEvents btnSetTimezone As System.Windows.Forms.Button
    Friend WithEvents btnGetTimezone As System.Windows.Forms.Button
    Private label13 As System.Windows.Forms.Label
    Private txtHol33E As System.Windows.Forms.TextBox
    Private txtHol33S As System.Windows.Forms.TextBox
    Private txtHol32E As System.Windows.Forms.TextBox
    Private txtHol32S As System.Windows.Forms.TextBox
    Private txtHol31E As System.Windows.Forms.TextBox
    Private label34 As System.Windows.Forms.Label
    Private txtHol31S As System.Windows.Forms.TextBox
    Private txtHol23E As System.Windows.Forms.TextBox
    Private txtHol23S As System.Windows.Forms.TextBox
    Private txtHol22E As System.Windows.Forms.TextBox
    Private txtHol22S As System.Windows.Forms.TextBox
    Private txtHol21E As System.Windows.Forms.TextBox
    Private label33 As System.Windows.Forms.Label
    Private txtHol21S As System.Windows.Forms.TextBox
    Private txtHol13E As System.Windows.Forms.TextBox
    Private txtHol13S As System.Windows.Forms.TextBox
    Private txtHol12E As System.Windows.Forms.TextBox
    Private txtHol12S As System.Windows.Forms.TextBox
    Private txtHol11E As System.Windows.Forms.TextBox
    Private label32 As System.Windows.Forms.Label
    Private txtHol11S As System.Windows.Forms.TextBox
    Private txtSat3E As System.Windows.Forms.TextBox
    Private txtSat3S As System.Windows.Forms.TextBox
    Private txtSat2E As System.Windows.Forms.TextBox
    Private txtSat2S As System.Windows.Forms.TextBox
    Private txtSat1E As System.Windows.Forms.TextBox
    Private label31 As System.Windows.Forms.Label
    Private txtSat1S As System.Windows.Forms.TextBox
    Private txtFri3E As System.Windows.Forms.TextBox
    Private txtFri3S As System.Windows.Forms.TextBox
    Private txtFri2E As System.Windows.Forms.TextBox
    Private txtFri2S As System.Windows.Forms.TextBox
    Private txtFri1E As System.Windows.Forms.TextBox
    Private label30 As System.Windows.Forms.Label
    Private txtFri1S As System.Windows.Forms.TextBox
    Private txtThu3E As System.Windows.Forms.TextBox
    Private txtThu3S As System.Windows.Forms.TextBox
    Private txtThu2E As System.Windows.Forms.TextBox
    Private txtThu2S As System.Windows.Forms.TextBox
    Private txtThu1E As System.Windows.Forms.TextBox
    Private label29 As System.Windows.Forms.Label
    Private txtThu1S As System.Windows.Forms.TextBox
    Private txtWed3E As System.Windows.Forms.TextBox
    Private txtWed3S As System.Windows.Forms.TextBox
    Private txtWed2E As System.Windows.Forms.TextBox
    Private txtWed2S As System.Windows.Forms.TextBox
    Private txtWed1E As System.Windows.Forms.TextBox
    Private label28 As System.Windows.Forms.Label
    Private txtWed1S As System.Windows.Forms.TextBox
    Private txtTue3E As System.Windows.Forms.TextBox
    Private txtTue3S As System.Windows.Forms.TextBox
    Private txtTue2E As System.Windows.Forms.TextBox
    Private txtTue2S As System.Windows.Forms.TextBox
    Private txtTue1E As System.Windows.Forms.TextBox
    Private label27 As System.Windows.Forms.Label
    Private txtTue1S As System.Windows.Forms.TextBox
    Private txtMon3E As System.Windows.Forms.TextBox
    Private txtMon3S As System.Windows.Forms.TextBox
    Private txtMon2E As System.Windows.Forms.TextBox
    Private txtMon2S As System.Windows.Forms.TextBox
    Private txtMon1E As System.Windows.Forms.TextBox
    Private label18 As System.Windows.Forms.Label
    Private txtMon1S As System.Windows.Forms.TextBox
    Private txtSun3E As System.Windows.Forms.TextBox
    Private txtSun3S As System.Windows.Forms.TextBox
    Private txtSun2E As System.Windows.Forms.TextBox
    Private txtSun2S As System.Windows.Forms.TextBox
    Private txtSun1E As System.Windows.Forms.TextBox
    Private label25 As System.Windows.Forms.Label
    Private label26 As System.Windows.Forms.Label
    Private label23 As System.Windows.Forms.Label
    Private label24 As System.Windows.Forms.Label
    Private label22 As System.Windows.Forms.Label
    Private label21 As System.Windows.Forms.Label
    Private label20 As System.Windows.Forms.Label
    Private label19 As System.Windows.Forms.Label
    Private label16 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAllTimezone As System.Windows.Forms.Button
    Friend WithEvents btnGetAllTimezone As System.Windows.Forms.Button
    Friend WithEvents btnDeleteTimezone As System.Windows.Forms.Button
    Private txtTimezoneID As System.Windows.Forms.TextBox
    Private label35 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAllGeneral As System.Windows.Forms.Button
    Friend WithEvents btnGetAllGeneral As System.Windows.Forms.Button
    Friend WithEvents btnDeleteGeneral As System.Windows.Forms.Button
    Friend WithEvents btnSetGeneral As System.Windows.Forms.Button
    Friend WithEvents btnGetGeneral As System.Windows.Forms.Button
    Private label48 As System.Windows.Forms.Label
    Private label47 As System.Windows.Forms.Label
    Private label46 As System.Windows.Forms.Label
    Private label45 As System.Windows.Forms.Label
    Private label44 As System.Windows.Forms.Label
    Private label43 As System.Windows.Forms.Label
    Private txtGSecond As System.Windows.Forms.TextBox
    Private txtGMinute As System.Windows.Forms.TextBox
    Private txtGHour As System.Windows.Forms.TextBox
    Private txtGDay As System.Windows.Forms.TextBox
    Private txtGMonth As System.Windows.Forms.TextBox
    Private txtGYear As System.Windows.Forms.TextBox
    Private txtGInOut As System.Windows.Forms.TextBox
    Private txtGEvent As System.Windows.Forms.TextBox
    Private txtGDoor As System.Windows.Forms.TextBox
    Private txtGVerify As System.Windows.Forms.TextBox
    Private txtGCard As System.Windows.Forms.TextBox
    Private txtGUser As System.Windows.Forms.TextBox
    Private label42 As System.Windows.Forms.Label
    Private label41 As System.Windows.Forms.Label
    Private label40 As System.Windows.Forms.Label
    Private label39 As System.Windows.Forms.Label
    Private label38 As System.Windows.Forms.Label
    Private label37 As System.Windows.Forms.Label
    Private label36 As System.Windows.Forms.Label
    Friend WithEvents btnDelAllFirst As System.Windows.Forms.Button
    Friend WithEvents btnGetAllFirst As System.Windows.Forms.Button
    Friend WithEvents btnDelFirst As System.Windows.Forms.Button
    Friend WithEvents btnSetFirst As System.Windows.Forms.Button
    Friend WithEvents btnGetFirst As System.Windows.Forms.Button
    Private txtFirstTimezone As System.Windows.Forms.TextBox
    Private txtFirstDoor As System.Windows.Forms.TextBox
    Private txtFirstUser As System.Windows.Forms.TextBox
    Private label51 As System.Windows.Forms.Label
    Private label50 As System.Windows.Forms.Label
    Private label49 As System.Windows.Forms.Label
    Private txtMP5 As System.Windows.Forms.TextBox
    Private label58 As System.Windows.Forms.Label
    Private txtMP4 As System.Windows.Forms.TextBox
    Private label57 As System.Windows.Forms.Label
    Private txtMP3 As System.Windows.Forms.TextBox
    Private label56 As System.Windows.Forms.Label
    Private txtMP2 As System.Windows.Forms.TextBox
    Private label55 As System.Windows.Forms.Label
    Friend WithEvents btnDelAllMulti As System.Windows.Forms.Button
    Friend WithEvents btnGetAllMulti As System.Windows.Forms.Button
    Friend WithEvents btnDeleteMulti As System.Windows.Forms.Button
    Friend WithEvents btnSetMulti As System.Windows.Forms.Button
    Friend WithEvents btnGetMulti As System.Windows.Forms.Button
    Private txtMP1 As System.Windows.Forms.TextBox
    Private txtMDoor As System.Windows.Forms.TextBox
    Private txtMIndex As System.Windows.Forms.TextBox
    Private label52 As System.Windows.Forms.Label
    Private label53 As System.Windows.Forms.Label
    Private label54 As System.Windows.Forms.Label
    Private txtLinkageOutTime As System.Windows.Forms.TextBox
    Private label60 As System.Windows.Forms.Label
    Private txtLinkageOutAdd As System.Windows.Forms.TextBox
    Private label61 As System.Windows.Forms.Label
    Private txtLinkageOutType As System.Windows.Forms.TextBox
    Private label62 As System.Windows.Forms.Label
    Friend WithEvents btnDelAllLinkage As System.Windows.Forms.Button
    Friend WithEvents btnGetAllLinkage As System.Windows.Forms.Button
    Friend WithEvents btnDelLinkage As System.Windows.Forms.Button
    Friend WithEvents btnSetLinkage As System.Windows.Forms.Button
    Friend WithEvents btnGetLinkage As System.Windows.Forms.Button
    Private txtLinkageInAdd As System.Windows.Forms.TextBox
    Private txtLinkageEvent As System.Windows.Forms.TextBox
    Private txtLinkageIndex As System.Windows.Forms.TextBox
    Private label63 As System.Windows.Forms.Label
    Private label64 As System.Windows.Forms.Label
    Private label65 As System.Windows.Forms.Label
    Friend WithEvents txtTemplate As System.Windows.Forms.TextBox
    Private label69 As System.Windows.Forms.Label
    Friend WithEvents btnDelAllTemp As System.Windows.Forms.Button
    Friend WithEvents btnGetAllTemp As System.Windows.Forms.Button
    Friend WithEvents btnDelTemp As System.Windows.Forms.Button
    Friend WithEvents btnSetTemp As System.Windows.Forms.Button
    Friend WithEvents btnGetTemp As System.Windows.Forms.Button
    Private txtTempValid As System.Windows.Forms.TextBox
    Private txtTemplateFinger As System.Windows.Forms.TextBox
    Private txtTemplateUser As System.Windows.Forms.TextBox
    Private label70 As System.Windows.Forms.Label
    Private label71 As System.Windows.Forms.Label
    Private label72 As System.Windows.Forms.Label
    Private txtCurrentStatus As System.Windows.Forms.TextBox
    Friend WithEvents btnScanDevice As System.Windows.Forms.Button
    Friend WithEvents btnChangeDevice As System.Windows.Forms.Button
    Private txtNewSubnet As System.Windows.Forms.TextBox
    Private txtNewGateway As System.Windows.Forms.TextBox
    Private txtNewIP As System.Windows.Forms.TextBox
    Private label68 As System.Windows.Forms.Label
    Private label67 As System.Windows.Forms.Label
    Private label66 As System.Windows.Forms.Label
    Private label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each item here is the MAC of the device at the same position in listDevice, so SelectedIndex
    ''' doubles as an index into that list.
    ''' </summary>
    Friend WithEvents cboMAC As System.Windows.Forms.ComboBox
    Private tabPage12 As System.Windows.Forms.TabPage
    Private label77 As System.Windows.Forms.Label
    Private txtDoorV As System.Windows.Forms.TextBox
    Private groupBox3 As System.Windows.Forms.GroupBox
    Private label75 As System.Windows.Forms.Label
    Private label76 As System.Windows.Forms.Label
    Private cboDoorP As System.Windows.Forms.ComboBox
    Private txtDoorDNo As System.Windows.Forms.TextBox
    Friend WithEvents btnDoorGet As System.Windows.Forms.Button
    Friend WithEvents btnDoorSet As System.Windows.Forms.Button
    Private groupBox2 As System.Windows.Forms.GroupBox
    Private label74 As System.Windows.Forms.Label
    Private label73 As System.Windows.Forms.Label
    Private cboSysP As System.Windows.Forms.ComboBox
    Private txtSysV As System.Windows.Forms.TextBox
    Friend WithEvents btnSysGet As System.Windows.Forms.Button
    Friend WithEvents btnSysSet As System.Windows.Forms.Button
    Private groupBox4 As System.Windows.Forms.GroupBox
    Private txtRemoteDoor As System.Windows.Forms.TextBox
    Private label78 As System.Windows.Forms.Label
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents btnOffAlarm As System.Windows.Forms.Button
    Friend WithEvents btnRemoteOpen As System.Windows.Forms.Button
    Friend WithEvents btnRemoteClose As System.Windows.Forms.Button
    Private groupBox5 As System.Windows.Forms.GroupBox
    Private label81 As System.Windows.Forms.Label
    Private label82 As System.Windows.Forms.Label
    Friend WithEvents btnSetLocalTime As System.Windows.Forms.Button
    Private label83 As System.Windows.Forms.Label
    Friend WithEvents btnSetTime As System.Windows.Forms.Button
    Private label84 As System.Windows.Forms.Label
    Private txtOptYear As System.Windows.Forms.TextBox
    Private label85 As System.Windows.Forms.Label
    Private txtOptMonth As System.Windows.Forms.TextBox
    Private label86 As System.Windows.Forms.Label
    Private txtOptDay As System.Windows.Forms.TextBox
    Private txtOptSec As System.Windows.Forms.TextBox
    Private txtOptHour As System.Windows.Forms.TextBox
    Private txtOptMin As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' This flag is set from the result of the connect call and cleared after Disconnect returns.
    ''' Every device operation checks it through IsDeviceConnected.
    ''' </summary>
    Dim bIsConnected As Boolean

    ''' <summary>
    ''' A new instance is created on each Connect click. All record, door and monitor calls go
    ''' through whichever instance was created last.
    ''' </summary>
    Dim sdk As Ingressus.Ingressus
    ''' <summary>
    ''' This stays Nothing until Start Monitor is first clicked. It is a Windows Forms timer, so
    ''' Tick runs on the UI thread and monitorTimer_Tick can write to txtCurrentStatus directly.
    ''' </summary>
    Dim monitorTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Rebuilt on every scan in the same order as cboMAC's items, which is what lets
    ''' btnChangeDevice_Click look a device up by SelectedIndex.
    ''' </summary>
    Dim listDevice As List(Of ObjDevice)

    ''' <summary>
    ''' Every handler reports its outcome, or the message of any exception it caught, here. The log
    ''' therefore grows by one line per report and is never trimmed by this code.
    ''' </summary>
    Private Sub ShowCurrentStatus(ByVal text As String)
        txtCurrentStatus.AppendText(text & vbCrLf)
    End Sub

    ''' <summary>
    ''' Writes a status line as a side effect, then returns the flag. Callers simply skip their work
    ''' on False, so using the form while disconnected logs a line instead of throwing.
    ''' </summary>
    Private Function IsDeviceConnected() As Boolean
        If Not bIsConnected Then ShowCurrentStatus("No device is connected")
        Return bIsConnected
    End Function

    ' The IP/Port and Com Port/Baudrate boxes lie on the same spot: only the chosen link's show.
    Private Sub ShowLinkFields(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTCP.Click, rbCOM.Click, MyBase.Load
        ' Because this also handles MyBase.Load, the visible fields match the radio button checked
        ' in the designer from the start. For example, with rbTCP checked, IP and Port show while
        ' Com Port and Baudrate are hidden.
        For Each box As Control In New Control() {lblIP, txtIP, lblPort, txtPort}
            box.Visible = rbTCP.Checked
        Next
        For Each box As Control In New Control() {lblComPort, txtComPort, lblBaudrate, txtBaudrate}
            box.Visible = rbCOM.Checked
        Next
    End Sub

    ''' <summary>
    ''' CInt throws on text that is not a number, such as an empty port box. That exception is
    ''' caught and its message shown, and bIsConnected keeps the value it had before the click. The
    ''' comm key is passed on as plain text.
    ''' </summary>
    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Try
            sdk = New Ingressus.Ingressus()
            ' The serial link is used whenever TCP is not checked, so rbCOM's own state is never
            ' read here.
            If rbTCP.Checked Then
                bIsConnected = sdk.ConnectNet(txtIP.Text, CInt(txtPort.Text), CInt(txtDeviceID.Text), txtCommKey.Text, CInt(txtTimeout.Text))
            Else
                bIsConnected = sdk.ConnectCom(CInt(txtComPort.Text), CInt(txtBaudrate.Text), CInt(txtDeviceID.Text), txtCommKey.Text, CInt(txtTimeout.Text))
            End If
            ShowCurrentStatus(If(bIsConnected, "Connected to the device", "Unable to connect to the device"))
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub btnDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisconnect.Click
        Try
            If IsDeviceConnected() Then
                ' Monitoring is stopped before disconnecting so the timer does not keep polling a
                ' closed link. The Stop button being enabled is the only sign that monitoring is
                ' running, since the start and stop handlers toggle it.
                If btnStopMonitor.Enabled Then btnStopMonitor_Click(sender, e)
                sdk.Disconnect()
                ' This is cleared only after Disconnect returns. If Disconnect throws, the catch
                ' leaves the form still marked as connected.
                bIsConnected = False
                ShowCurrentStatus("Disconnected from the device")
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    ' The boxes of the record tab that holds the clicked button; the first keys of them hold the record's key.
    ' The tab's text names the panel's table.
    Private Function RecordBoxes(ByVal page As Control, ByRef keys As Integer) As Control()
        ' Defaults to 1 so that single-key tables need no assignment. For example, User Template
        ' sets 2, so its key is TemplateUser plus TemplateFinger.
        keys = 1
        ' Matching on the tab caption makes the captions part of the data contract. A tab whose
        ' caption is renamed falls through to the Timezone branch.
        Select Case page.Text
            Case "User Info"
                ' Array order is the order in which fields are sent. The first keys entries must
                ' be the key boxes.
                Return New Control() {txtUserID, txtUserName, txtPassword, txtCardNum, txtPrivilege, txtStartTime, txtExpireTime, txtMulticardGroup}
            Case "User Template"
                keys = 2
                Return New Control() {txtTemplateUser, txtTemplateFinger, txtTempValid, txtTemplate}
            Case "User Access Level"
                keys = 2
                Return New Control() {txtALUser, txtALDoor, txtALTimezone}
            Case "Holiday"
                Return New Control() {txtHoliday, txtHolidayType, txtLoop}
            Case "General Log"
                Return New Control() {txtGUser, txtGCard, txtGVerify, txtGDoor, txtGEvent, txtGInOut, txtGYear, txtGMonth, txtGDay, txtGHour, txtGMinute, txtGSecond}
            Case "First Card"
                keys = 2
                Return New Control() {txtFirstUser, txtFirstDoor, txtFirstTimezone}
            Case "MultiCard"
                Return New Control() {txtMIndex, txtMDoor, txtMP1, txtMP2, txtMP3, txtMP4, txtMP5}
            Case "Fire Alarm"
                Return New Control() {txtLinkageIndex, txtLinkageEvent, txtLinkageInAdd, txtLinkageOutType, txtLinkageOutAdd, txtLinkageOutTime}
            ' Case Else catches the Timezone tab and also any caption not listed above.
            Case Else ' Timezone
                ' The list holds 61 boxes: the ID, then for each of the 10 day names, intervals 1
                ' to 3, each as a start box then an end box. Controls(name) returns Nothing for a
                ' box not directly on this page, and RecordData would then fail on it.
                Dim boxes As New List(Of Control) From {txtTimezoneID}
                For Each day As String In New String() {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Hol1", "Hol2", "Hol3"}
                    For interval As Integer = 1 To 3
                        boxes.Add(page.Controls("txt" & day & interval & "S"))
                        boxes.Add(page.Controls("txt" & day & interval & "E"))
                    Next
                Next
                Return boxes.ToArray()
        End Select
    End Function

    ' The first count boxes as the panel's field=value data, a tab between fields; a box that should hold a number
    ' and holds something else throws here (an empty one is left to the panel, which refuses an empty key).
    Private Function RecordData(ByVal boxes As Control(), ByVal count As Integer) As String
        Dim fields As New List(Of String)
        For Each box As Control In boxes
            ' Stops once count fields are collected. KeyData passes the key count so only key
            ' fields are sent, while SetRecord_Click passes the full length so the whole record is
            ' sent.
            If fields.Count = count Then Exit For
            Dim value As String = box.Text
            ' A picker sends only its date part; the time portion of its value is not sent.
            If TypeOf box Is DateTimePicker Then
                value = CType(box, DateTimePicker).Value.ToString("yyyy-MM-dd")
            ElseIf Array.IndexOf(New Control() {txtUserName, txtPassword, txtTemplate}, box) < 0 AndAlso value <> "" AndAlso Not Long.TryParse(value, Nothing) Then
                Throw New FormatException(box.Name.Substring(3) & " must be a number")
            End If
            ' Substring(3) strips the "txt" prefix, so txtUserID becomes "UserID=" followed by its
            ' text.
            fields.Add(box.Name.Substring(3) & "=" & value)
        Next
        ' Fields are joined with tabs, for example "UserID=5" tab "UserName=x". A value that
        ' itself contains a tab would be read back as split fields.
        Return String.Join(vbTab, fields)
    End Function

    ' The record tab's key boxes as the panel's field=value data.
    Private Function KeyData(ByVal page As Control) As String
        ' RecordBoxes sets this through ByRef before RecordData uses it as the field count.
        Dim keys As Integer
        Dim boxes As Control() = RecordBoxes(page, keys)
        Return RecordData(boxes, keys)
    End Function

    ''' <summary>
    ''' An empty result still logs one line, so a lookup that found nothing is visible in the log.
    ''' </summary>
    Private Sub ShowRecords(ByVal page As Control, ByVal records As String())
        If records.Length = 0 Then ShowCurrentStatus(page.Text & ": no record found")
        For Each record As String In records
            ShowCurrentStatus(page.Text & ": " & record)
        Next
    End Sub

    Private Sub SetRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetUser.Click, btnSetTemp.Click, btnSetUserAL.Click, btnSetHoliday.Click, btnSetTimezone.Click, btnSetGeneral.Click, btnSetFirst.Click, btnSetMulti.Click, btnSetLinkage.Click
        Try
            If IsDeviceConnected() Then
                ' The button's Parent must be the tab page itself. If a button were inside a group
                ' box, the group box's caption would be sent as the table name and its Controls
                ' used for lookups.
                Dim page As Control = CType(sender, Control).Parent
                ' The literal 0 is passed ByRef, so VB gives RecordBoxes a temporary to write the
                ' key count into. That count is discarded because the whole record is sent.
                Dim boxes As Control() = RecordBoxes(page, 0)
                sdk.SetDeviceData(page.Text, RecordData(boxes, boxes.Length))
                ShowCurrentStatus(page.Text & ": record set")
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    ' Fills the tab's boxes from the first record found with the tab's key.
    Private Sub GetRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetUser.Click, btnGetTemp.Click, btnGetAL.Click, btnGetHoliday.Click, btnGetTimezone.Click, btnGetGeneral.Click, btnGetFirst.Click, btnGetMulti.Click, btnGetLinkage.Click
        Try
            If IsDeviceConnected() Then
                Dim page As Control = CType(sender, Control).Parent
                ' Only the key fields are sent. Whatever other boxes hold at this point does not
                ' affect the lookup.
                Dim records As String() = sdk.GetDeviceData(page.Text, KeyData(page))
                ShowRecords(page, records)
                ' Only the first record fills the boxes. Any further matches appear only in the
                ' log written by ShowRecords.
                If records.Length > 0 Then
                    ' vbTab(0) takes the tab character out of the one-character string, which is
                    ' the form Split(Char) needs.
                    For Each field As String In records(0).Split(vbTab(0))
                        ' The record is split at the first '=' only, so a value that itself
                        ' contains '=' stays whole. A field with no '=' leaves pair(1) missing and
                        ' throws.
                        Dim pair As String() = field.Split(New Char() {"="c}, 2)
                        ' A returned field name with no matching "txt" box on this page yields
                        ' Nothing and throws on use. Boxes filled before that field keep their new
                        ' values, and the rest stay as they were.
                        Dim box As Control = page.Controls("txt" & pair(0))
                        ' Date.Parse reads the text with the current culture's rules; text it
                        ' cannot read throws FormatException, which is caught below.
                        If TypeOf box Is DateTimePicker Then CType(box, DateTimePicker).Value = Date.Parse(pair(1)) Else box.Text = pair(1)
                    Next
                End If
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub DeleteRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelUser.Click, btnDelTemp.Click, btnDeleteUserAL.Click, btnDeleteHoliday.Click, btnDeleteTimezone.Click, btnDeleteGeneral.Click, btnDelFirst.Click, btnDeleteMulti.Click, btnDelLinkage.Click
        Try
            If IsDeviceConnected() Then
                Dim page As Control = CType(sender, Control).Parent
                ' Whatever DeleteDeviceData returns is concatenated into the message as the number
                ' of records deleted. The key is built exactly as in GetRecord_Click.
                ShowCurrentStatus(page.Text & ": " & sdk.DeleteDeviceData(page.Text, KeyData(page)) & " record(s) deleted")
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub GetAllRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAllUser.Click, btnGetAllTemp.Click, btnGetAllAL.Click, btnGetAllHoliday.Click, btnGetAllTimezone.Click, btnGetAllGeneral.Click, btnGetAllFirst.Click, btnGetAllMulti.Click, btnGetAllLinkage.Click
        Try
            If IsDeviceConnected() Then
                Dim page As Control = CType(sender, Control).Parent
                ' No key is sent. Every record the call returns for this tab's table is listed,
                ' one status line each.
                ShowRecords(page, sdk.GetAllDeviceData(page.Text))
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub DeleteAllRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelAllUser.Click, btnDelAllTemp.Click, btnDeleteAllAL.Click, btnDelAllHoliday.Click, btnDeleteAllTimezone.Click, btnDeleteAllGeneral.Click, btnDelAllFirst.Click, btnDelAllMulti.Click, btnDelAllLinkage.Click
        Try
            If IsDeviceConnected() Then
                Dim page As Control = CType(sender, Control).Parent
                ' The whole table named by the tab caption is cleared, with no confirmation step
                ' in this handler.
                sdk.DeleteAllDeviceData(page.Text)
                ShowCurrentStatus(page.Text & ": all records deleted")
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub btnStartMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartMonitor.Click
        Try
            If IsDeviceConnected() Then
                ' Each start creates a new timer. It polls once a second (1000 ms), and the events
                ' shown per tick are those GetRealTimeEvents returns.
                monitorTimer = New System.Windows.Forms.Timer() With {.Interval = 1000}
                AddHandler monitorTimer.Tick, AddressOf monitorTimer_Tick
                monitorTimer.Start()
                ' Disabling Start keeps a second timer from being created while one runs. The
                ' enabled state of these two buttons is also what btnDisconnect_Click reads to
                ' decide whether to stop monitoring.
                btnStartMonitor.Enabled = False
                btnStopMonitor.Enabled = True
                ShowCurrentStatus("Monitoring started")
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub btnStopMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopMonitor.Click
        ' Stop keeps the timer object but halts its ticks, and the next Start click creates a
        ' fresh timer.
        monitorTimer.Stop()
        btnStartMonitor.Enabled = True
        btnStopMonitor.Enabled = False
        ShowCurrentStatus("Monitoring paused")
    End Sub

    ' Shows the events the device has had since the last tick.
    Private Sub monitorTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The connection is rechecked on every tick. The poll runs on the UI thread, so a slow
            ' GetRealTimeEvents call holds up the form for its duration.
            If IsDeviceConnected() Then
                For Each record As String In sdk.GetRealTimeEvents()
                    ShowCurrentStatus("Real-time event: " & record)
                Next
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    ' Asks the network for devices; no connection is needed.
    Private Sub btnScanDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScanDevice.Click
        Try
            ' The list and the combo box are cleared together so that their indexes stay aligned
            ' for btnChangeDevice_Click.
            listDevice = New List(Of ObjDevice)
            cboMAC.Items.Clear()
            ' SearchDevices is called on the type, not on sdk, which is why scanning works before
            ' any Connect.
            For Each found As String In Ingressus.Ingressus.SearchDevices()
                Dim device As New ObjDevice()
                ' Each tab-separated "Name=value" field is written to the ObjDevice property of
                ' that name through late-bound CallByName.
                For Each field As String In found.Split(vbTab(0))
                    Dim pair As String() = field.Split(New Char() {"="c}, 2)
                    ' A field naming no settable property throws and ends the scan. Devices added
                    ' before it stay in the list, while the enable state and selection below are
                    ' not updated.
                    CallByName(device, pair(0), CallType.Let, pair(1))
                Next
                listDevice.Add(device)
                cboMAC.Items.Add(device.MAC)
                ShowCurrentStatus("Device found: " & found)
            Next
            ' The change-IP controls are usable only when at least one device was found, because
            ' btnChangeDevice_Click indexes listDevice by the selection.
            For Each box As Control In New Control() {cboMAC, txtNewIP, txtNewGateway, txtNewSubnet, btnChangeDevice}
                box.Enabled = listDevice.Count > 0
            Next
            ' Selecting the first entry keeps SelectedIndex valid for btnChangeDevice_Click right
            ' after a successful scan.
            If listDevice.Count = 0 Then ShowCurrentStatus("No device found") Else cboMAC.SelectedIndex = 0
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub btnChangeDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeDevice.Click
        Try
            ' SelectedIndex of -1, or a list not yet scanned, throws here and is shown by the
            ' catch below. The device is addressed by MAC, so no connection is needed.
            Dim device As ObjDevice = listDevice(cboMAC.SelectedIndex)
            Ingressus.Ingressus.ModifyIPAddress(device.MAC, txtNewIP.Text, txtNewGateway.Text, txtNewSubnet.Text)
            ' The message repeats what was typed in the boxes, not values read back from the
            ' device.
            ShowCurrentStatus("Device " & device.MAC & " now has IP " & txtNewIP.Text & ", gateway " & txtNewGateway.Text & ", subnet " & txtNewSubnet.Text)
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub

    Private Sub btnDoorGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoorGet.Click
        Try
            If IsDeviceConnected() Then
                ' The door number must be integer text for CInt, and the parameter name is taken
                ' from whatever text is in cboDoorP. The returned value replaces txtDoorV's text
                ' before it is logged.
                txtDoorV.Text = sdk.GetDoorOptions(CInt(txtDoorDNo.Text), cboDoorP.Text)
                ShowCurrentStatus("Door " & txtDoorDNo.Text & " " & cboDoorP.Text & " : " & txtDoorV.Text)
            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub
End Class
