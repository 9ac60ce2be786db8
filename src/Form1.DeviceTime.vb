' Reads the connected device's clock when Button1 is clicked, splits it into calendar fields and
' shows it in the status box, or shows the error message if anything throws.
Imports Ingressus

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If IsDeviceConnected() Then
                Dim nDateTime As Long = Convert.ToInt64(sdk.GetSysOptions("DateTime"))
                Dim nSec As Long, nMin As Long, nHour As Long, nDay As Long, nMonth As Long, nYr As Long
                nSec = nDateTime Mod 60
                nMin = (nDateTime \ 60) Mod 60
                nHour = (nDateTime \ 3600) Mod 24
                ' The count assumes 31-day months and 12-month years from 2000; for example, 86400
                ' seconds gives day 2, month 1, year 2000.
                nDay = (nDateTime \ (24 * 3600)) Mod 31 + 1
                nMonth = (nDateTime \ (31 * 24 * 3600)) Mod 12 + 1
                nYr = nDateTime \ (12 * 31 * 24 * 3600) + 2000


                ' Fields are not zero-padded, so 9:05:03 shows as 9:5:3.
                ShowCurrentStatus("Device Current Time : " & nYr & "-" & nMonth & "-" & nDay & " " & nHour & ":" & nMin & ":" & nSec)


            End If
        Catch ex As Exception
            ShowCurrentStatus(ex.Message)
        End Try
    End Sub
End Class
