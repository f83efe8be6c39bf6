''' <summary>
''' Windows form whose Load event is handled but performs no work.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Runs when the form loads, before it is first shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
