Imports Ingressus

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If IsDeviceConnected() Then
                Dim strReader As String = sdk.GetSysOptions("DateTime")

                ' Conversion fails on a non-numeric or empty reply; the Catch below then shows the
                ' exception message instead of a time.
                Dim nD As Long = Convert.ToInt64(strReader)
                Dim nSec As Long, nMin As Long, nHour As Long, nDay As Long, nMonth As Long, nYr As Long
                ' Every month counts as 31 days and every year as 12 such months, from 2000.
                ' Example: 100000 gives 2000-1-2 3:46:40.
                nSec = nD Mod 60
                nMin = (nD \ 60) Mod 60
                nHour = (nD \ 3600) Mod 24
                ' Day and month are zero-based in the count, hence the +1.
                nDay = (nD \ (24 * 3600)) Mod 31 + 1
                nMonth = (nD \ (31 * 24 * 3600)) Mod 12 + 1
                nYr = nD \ (12 * 31 * 24 * 3600) + 2000


                ' Fields are not zero-padded, so 3:46:40 appears rather than 03:46:40.
                ShowCurrentStatus("Device Current Time : " & nYr & "-" & nMonth & "-" & nDay & " " & nHour & ":" & nMin & ":" & nSec)


            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub
End Class

''' <summary>
''' Plain holder for one device's network and identity strings; no value is checked.
''' </summary>
Public Class ObjDevice
    Private m_MAC As String
    Private m_SerialNum As String
    Private m_IPAddress As String
    Private m_Gateway As String
    Private m_Subnet As String
    Private m_Firmware As String
    Private m_Model As String
    Property MAC() As String
        Get
            Return m_MAC
        End Get
        Set(ByVal value As String)
            m_MAC = value
        End Set
    End Property
    Property SerialNum() As String
        Get
            Return m_SerialNum
        End Get
        Set(ByVal value As String)
            m_SerialNum = value
        End Set
    End Property
    Property IPAddress() As String
        Get
            Return m_IPAddress
        End Get
        Set(ByVal value As String)
            m_IPAddress = value
        End Set
    End Property
    Property Gateway() As String
        Get
            Return m_Gateway
        End Get
        Set(ByVal value As String)
            m_Gateway = value
        End Set
    End Property
    Property Subnet() As String
        Get
            Return m_Subnet
        End Get
        Set(ByVal value As String)
            m_Subnet = value
        End Set
    End Property
    Property Firmware() As String
        Get
            Return m_Firmware
        End Get
        Set(ByVal value As String)
            m_Firmware = value
        End Set
    End Property
    Property Model() As String
        Get
            Return m_Model
        End Get
        Set(ByVal value As String)
            m_Model = value
        End Set
    End Property
End Class
