<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program does and drives it as a user would: boxes found by name, buttons clicked on their
''' own tab. The stand-in panel is one for the whole test run, so a test empties the tables it uses first.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Protected Function Box(ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Protected Sub Click(ByVal name As String)
        Dim button As Control = Box(name)
        Dim page As Control = button.Parent
        While page IsNot form AndAlso Not TypeOf page Is TabPage
            page = page.Parent
        End While
        If TypeOf page Is TabPage Then CType(page.Parent, TabControl).SelectedTab = page
        CallByName(button, "PerformClick", CallType.Method)
    End Sub

    Protected ReadOnly Property Status As String
        Get
            Return Box("txtCurrentStatus").Text
        End Get
    End Property

    Private seen As Integer

    ''' <summary>The status lines shown since the last call.</summary>
    Protected Function Said() As String
        Dim text As String = Status.Substring(seen)
        seen = Status.Length
        Return text
    End Function

    Protected Sub Connect()
        Box("txtIP").Text = "127.0.0.1"
        Click("btnConnect")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
