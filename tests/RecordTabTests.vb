''' <summary>
''' Runs one set, get, list and delete sequence on each record tab through the SetGetListAndDelete
''' theory, then checks the general log, real-time monitoring and two refused inputs. SetDeviceData
''' replaces the record with the same key fields, except in the General Log, where every write is
''' kept and also queued in Panel.Events. GetRealTimeEvents returns each queued record once and then
''' empties the queue. Said() returns only the status lines added since its last call, so each
''' assertion sees just the lines from one step.
''' </summary>
Public Class RecordTabTests
    Inherits FormTest

    ''' <summary>
    ''' Sets two records that differ in their key and in one other box, gets the first back into that box, lists
    ''' both, deletes the second and then all.
    ''' </summary>
    <Theory>
    <InlineData("btnSetUser", "btnGetUser", "btnGetAllUser", "btnDelUser", "btnDelAllUser", "txtUserID", "txtExpireTime", "2030-01-11", "2031-02-22")>
    <InlineData("btnSetTemp", "btnGetTemp", "btnGetAllTemp", "btnDelTemp", "btnDelAllTemp", "txtTemplateFinger", "txtTemplate", "AAEC=", "AwQF")>
    <InlineData("btnSetUserAL", "btnGetAL", "btnGetAllAL", "btnDeleteUserAL", "btnDeleteAllAL", "txtALDoor", "txtALTimezone", "11", "22")>
    <InlineData("btnSetHoliday", "btnGetHoliday", "btnGetAllHoliday", "btnDeleteHoliday", "btnDelAllHoliday", "txtHoliday", "txtLoop", "11", "22")>
    <InlineData("btnSetTimezone", "btnGetTimezone", "btnGetAllTimezone", "btnDeleteTimezone", "btnDeleteAllTimezone", "txtTimezoneID", "txtHol33E", "1130", "2200")>
    <InlineData("btnSetFirst", "btnGetFirst", "btnGetAllFirst", "btnDelFirst", "btnDelAllFirst", "txtFirstDoor", "txtFirstTimezone", "11", "22")>
    <InlineData("btnSetMulti", "btnGetMulti", "btnGetAllMulti", "btnDeleteMulti", "btnDelAllMulti", "txtMIndex", "txtMP5", "11", "22")>
    <InlineData("btnSetLinkage", "btnGetLinkage", "btnGetAllLinkage", "btnDelLinkage", "btnDelAllLinkage", "txtLinkageIndex", "txtLinkageOutTime", "11", "22")>
    Public Sub SetGetListAndDelete(ByVal setButton As String, ByVal getButton As String, ByVal getAllButton As String,
                                   ByVal deleteButton As String, ByVal deleteAllButton As String, ByVal key As String,
                                   ByVal other As String, ByVal first As String, ByVal second As String)
        Connect()
        ' Every case reuses keys 1 and 2 in tables that last the whole run, so leftover records
        ' from an earlier case would change the counts.
        Click(deleteAllButton)
        Box(key).Text = "1"
        Type(other, first)
        ' The box's own text is kept instead of the typed value because a DateTimePicker shows a
        ' date in its own format, not as "2030-01-11".
        Dim shown As String = Box(other).Text
        Click(setButton)
        Box(key).Text = "2"
        Type(other, second)
        Click(setButton)
        Box(key).Text = "1"
        Said()
        Click(getButton)
        Assert.Equal(shown, Box(other).Text)
        ' The two records differ in their key, so SetDeviceData kept both of them; the Get for key
        ' 1 is expected to list exactly one.
        Assert.Equal(1, Lines(Said()))
        Click(getAllButton)
        Assert.Equal(2, Lines(Said()))
        Box(key).Text = "2"
        Click(deleteButton)
        ' DeleteDeviceData returns the count from RemoveAll; only the record with key 2 matches,
        ' which gives 1.
        Assert.EndsWith(": 1 record(s) deleted" & vbCrLf, Said())
        Click(getButton)
        Assert.EndsWith(": no record found" & vbCrLf, Said())
        Click(deleteAllButton)
        Click(getAllButton)
        Assert.EndsWith(": no record found" & vbCrLf, Said())
    End Sub

    Private Shared Function Lines(ByVal text As String) As Integer
        ' RemoveEmptyEntries drops the empty piece after the final vbCrLf, so two status lines
        ' count as 2, not 3.
        Return text.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    Private Sub Type(ByVal name As String, ByVal value As String)
        ' A DateTimePicker needs a Date, so the string is parsed first; every other box gets the
        ' text unchanged.
        If TypeOf Box(name) Is DateTimePicker Then CType(Box(name), DateTimePicker).Value = Date.Parse(value) Else Box(name).Text = value
    End Sub

    <Fact>
    Public Sub GeneralLogKeepsEveryRecordOfAUser()
        SetGetListAndDelete("btnSetGeneral", "btnGetGeneral", "btnGetAllGeneral", "btnDeleteGeneral", "btnDeleteAllGeneral", "txtGUser", "txtGCard", "11", "22")
        Click("btnSetGeneral")
        Click("btnSetGeneral")
        Said()
        Click("btnGetGeneral")
        ' txtGUser is still 2 from the theory's delete step, so both writes share a key, and the
        ' general log keeps both instead of the second replacing the first.
        Assert.Equal(2, Lines(Said()))
    End Sub

    Private Shared Sub WaitForTicks()
        ' Keeps pumping messages for 2.5 seconds so that Windows Forms timer ticks, which arrive
        ' as window messages, can run; Thread.Sleep alone would block them.
        Dim until As Date = Now.AddSeconds(2.5)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub MonitoringShowsEachNewGeneralLogRecordOnceUntilPaused()
        Connect()
        Click("btnStartMonitor")
        Box("txtGUser").Text = "4242"
        Click("btnSetGeneral")
        WaitForTicks()
        Click("btnStopMonitor")
        Box("txtGUser").Text = "4343"
        Click("btnSetGeneral")
        WaitForTicks()
        ' Splitting on the event text gives one more piece than the number of times it appears, so
        ' 2 means 4242 was shown exactly once across all the ticks, because GetRealTimeEvents
        ' clears Panel.Events after each read.
        Assert.Equal(2, Status.Split(New String() {"Real-time event: GUser=4242" & vbTab}, StringSplitOptions.None).Length)
        ' User 4343 was written after monitoring stopped, and the test expects it never to appear
        ' in the status box.
        Assert.DoesNotContain("Real-time event: GUser=4343", Status)
    End Sub

    <Fact>
    Public Sub AGetOfAKeyWithoutRecordAndANonNumericKeyOnlySaySo()
        Connect()
        Click("btnDelAllHoliday")
        Said()
        Click("btnGetHoliday")
        Assert.Equal("Holiday: no record found" & vbCrLf, Said())
        ' SetDeviceData accepts any non-empty ALUser, so the expected message comes from the
        ' form's own check that the value is a number.
        Box("txtALUser").Text = "abc"
        Click("btnSetUserAL")
        Assert.Equal("ALUser must be a number" & vbCrLf, Said())
    End Sub
End Class
