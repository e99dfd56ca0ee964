''' <summary>
''' Clicks each start button in turn and checks the opened window's title. It also checks that the
''' start window hides while that window is open and shows again once it closes.
''' </summary>
Public Class StartTests
    <Fact>
    Sub EachStartButtonOpensItsWindowAndClosingItShowsTheStartWindowAgain()
        Ui.Run(Sub()
                   Dim start = My.Forms.StartupForm
                   start.Show()
                   Dim buttons = {start.sepbutton, start.pcbutton, start.finbutton, start.tempbutton, start.itinbutton, start.setbutton}
                   Dim titles = {"Separation", "Personnel Change", "Finance Change", "Temp Agency Hire", "Itinerary Update", "HRNotifier Settings"}
                   For i = 0 To buttons.Length - 1
                       buttons(i).PerformClick()
                       ' Single works only because the start window is hidden and the previous
                       ' window was closed.
                       Dim opened = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
                       Assert.Equal(titles(i), opened.Text)
                       Assert.False(start.Visible)
                       opened.Close()
                       Assert.True(start.Visible)
                   Next
               End Sub)
    End Sub
End Class
