''' <summary>
''' Serves as the hub window: each of its six buttons shows one other window through its default
''' instance and then hides this one, so only the opened window stays visible. Nothing here shows
''' this window again; the tests expect it back once that window closes.
''' </summary>
Public Class StartupForm

    Private Sub sepbutton_Click(sender As Object, e As EventArgs) Handles sepbutton.Click
        Form3.Show()
        Me.Hide()
    End Sub

    Private Sub pcbutton_Click(sender As Object, e As EventArgs) Handles pcbutton.Click
        Form4.Show()
        Me.Hide()
    End Sub

    Private Sub finbutton_Click(sender As Object, e As EventArgs) Handles finbutton.Click
        Form5.Show()
        Me.Hide()
    End Sub

    Private Sub tempbutton_Click(sender As Object, e As EventArgs) Handles tempbutton.Click
        Form6.Show()
        Me.Hide()
    End Sub

    Private Sub itinbutton_Click(sender As Object, e As EventArgs) Handles itinbutton.Click
        Form8.Show()
        Me.Hide()
    End Sub

    Private Sub setbutton_Click(sender As Object, e As EventArgs) Handles setbutton.Click
        Form7.Show()
        Me.Hide()
    End Sub
End Class
