''' <summary>
''' Checks Form1 in two ways: running the application shows it, with its tray icon visible, its
''' resource icon, and the expected tooltip, and the run ends once the form closes; each of the five
''' tab pages holds exactly one browser.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub StartShowsForm1WithItsIconsAndEndsWhenItCloses()
        Dim shown As Form1 = Nothing
        Dim trayVisible As Boolean
        ' Application.Idle fires once the message loop is running; the null check makes only the
        ' first call capture the form, and tray visibility is read before Close disposes it.
        Dim closeOnIdle As EventHandler = Sub()
                                              If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                                  shown = CType(Application.OpenForms(0), Form1)
                                                  trayVisible = shown.NotifyIcon1.Visible
                                                  shown.Close()
                                              End If
                                          End Sub
        AddHandler Application.Idle, closeOnIdle
        Try
            ' Run blocks until the main form closes, so returning here shows closing ends the
            ' application.
            Call New vrm.My.MyApplication().Run(New String() {})
        Finally
            RemoveHandler Application.Idle, closeOnIdle
        End Try
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim icon As System.Drawing.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Assert.True(shown.IsDisposed)
        Assert.True(trayVisible)
        Assert.Equal(Saved(icon), Saved(shown.Icon))
        Assert.Equal(Saved(icon), Saved(shown.NotifyIcon1.Icon))
        Assert.Equal("通報マネージャ起動中", shown.NotifyIcon1.Text)
    End Sub

    <Fact>
    Public Sub EachTabPageHoldsOnlyItsOwnBrowser()
        Using form As New Form1()
            Dim pages As TabPage() = {form.TabPage1, form.TabPage2, form.TabPage3, form.TabPage4, form.TabPage5}
            ' Pairing is deliberate: TabPage1 holds WebBrowser2 and TabPage2 holds WebBrowser1.
            Dim browsers As WebBrowser() = {form.WebBrowser2, form.WebBrowser1, form.WebBrowser3, form.WebBrowser4, form.WebBrowser5}
            For i As Integer = 0 To pages.Length - 1
                Assert.Equal(New Control() {browsers(i)}, pages(i).Controls.Cast(Of Control)())
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Icons are compared by their saved bytes, since separately loaded icons are different
    ''' objects.
    ''' </summary>
    Private Shared Function Saved(ByVal icon As System.Drawing.Icon) As Byte()
        Using stream As New System.IO.MemoryStream()
            icon.Save(stream)
            Return stream.ToArray()
        End Using
    End Function
End Class
