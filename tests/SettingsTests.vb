''' <summary>
''' Checks the settings window end to end. Values saved with its first button must come back in a
''' freshly opened window and in a sending form's rep label. Its test-send button must send one
''' message from the saved rep to the rep, copying the group, and must refuse when no rep is saved.
''' Window work runs inside Ui.Run, and the mail checks run afterwards.
''' </summary>
Public Class SettingsTests
    <Fact>
    Sub SavedSettingsFillANewSettingsWindowAndTheRepLabel()
        Ui.Run(Sub()
                   Dim settings = Ui.Open(Of Form7)(Function(start) start.setbutton)
                   ' Each box gets a distinct value built from its name and index, so a value
                   ' restored into the wrong box fails the comparison. Index 2 is the rep name box
                   ' that the label shows.
                   Dim typed = Mail.Boxes(settings).Select(Function(box, i) box.Name & i & "@example.com").ToArray()
                   For i = 0 To typed.Length - 1
                       Mail.Boxes(settings)(i).Text = typed(i)
                   Next
                   Assert.Equal("Confirmation", Ui.ClickAndConfirm(settings.Button1))
                   settings.Close()

                   Dim reopened = Ui.Open(Of Form7)(Function(start) start.setbutton)
                   Assert.Equal(typed, Mail.Boxes(reopened).Select(Function(box) box.Text))
                   reopened.Close()
                   Dim itinerary = Ui.Open(Of Form8)(Function(start) start.itinbutton)
                   Assert.Equal("Rep: " & typed(2), itinerary.HRName.Text)
                   itinerary.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TestSettingsSendsToTheRepCopyingTheGroupAndIsDisabledAgain()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   Dim settings = Ui.Open(Of Form7)(Function(start) start.setbutton)
                   ' The test button stays disabled until a password is typed. After a successful
                   ' send, the password is cleared and the button is disabled again.
                   Assert.False(settings.Button2.Enabled)
                   settings.hrpass.Text = Mail.Password
                   Assert.True(settings.Button2.Enabled)
                   Assert.Equal("Confirmation", Ui.ClickAndConfirm(settings.Button2))
                   Assert.Equal("", settings.hrpass.Text)
                   Assert.False(settings.Button2.Enabled)
                   settings.Close()
               End Sub)
        Dim sent = Mail.Received().Single()
        Assert.Equal("HRNotifier Test Email", sent.Header("Subject"))
        Assert.Equal("rep@hr.example", sent.Header("From"))
        Assert.Equal({"rep@hr.example"}, sent.List("To"))
        Assert.Equal({"group@hr.example"}, sent.List("Cc"))
        Assert.Contains("Test Successful.", sent.Body)
    End Sub

    <Fact>
    Sub TestSettingsWithNoSavedRepShowsTheErrorAndKeepsThePassword()
        Ui.Run(Sub()
                   Mail.SaveSettings("rep@hr.example")
                   Dim settings = Ui.Open(Of Form7)(Function(start) start.setbutton)
                   settings.hrpass.Text = Mail.Password
                   Assert.Equal("Error", Ui.ClickAndConfirm(settings.Button2))
                   Assert.Equal(Mail.Password, settings.hrpass.Text)
                   settings.Close()
               End Sub)
        Assert.Empty(Mail.Received())
    End Sub
End Class
