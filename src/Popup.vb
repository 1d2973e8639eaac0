''' <summary>
''' Centred dialog with two buttons: one opens a web page in the default browser and then closes,
''' the other just closes.
''' </summary>
Public Class Popup
    Private Sub leave_Click(sender As Object, e As EventArgs) Handles leave.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/groups/example-group/")
        ' Close runs only after Process.Start returns, so if launching the browser throws, the
        ' dialog stays open.
        Me.Close()
    End Sub

    Private Sub Popup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
    End Sub

    Private Sub stay_Click(sender As Object, e As EventArgs) Handles stay.Click
        Me.Close()
    End Sub
End Class
