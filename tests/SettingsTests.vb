Public Class SettingsTests
    <Fact>
    Sub SavedSettingsFillANewSettingsWindowAndTheRepLabel()
        Ui.Run(Sub()
                   Dim start = My.Forms.StartupForm
                   start.Show()
                   start.setbutton.PerformClick()
                   Dim typed = Boxes(My.Forms.Form7).Select(Function(box, i) box.Name & i & "@example.com").ToArray()
                   For i = 0 To typed.Length - 1
                       Boxes(My.Forms.Form7)(i).Text = typed(i)
                   Next
                   Assert.Equal("Confirmation", Ui.ClickAndConfirm(My.Forms.Form7.Button1))
                   My.Forms.Form7.Close()

                   start.setbutton.PerformClick()
                   Assert.Equal(typed, Boxes(My.Forms.Form7).Select(Function(box) box.Text))
                   My.Forms.Form7.Close()
                   start.itinbutton.PerformClick()
                   Assert.Equal("Rep: " & typed(2), My.Forms.Form8.HRName.Text)
                   My.Forms.Form8.Close()
               End Sub)
    End Sub

    Private Function Boxes(settings As Form7) As TextBox()
        Return {settings.emphrrep, settings.emphruser, settings.emphrname, settings.emphremail,
                settings.gen1, settings.gen2, settings.gen3, settings.gen4, settings.gen5, settings.gen6,
                settings.fin1, settings.fin2, settings.fin3, settings.fin4, settings.fin5, settings.fin6,
                settings.pii1, settings.pii2}
    End Function
End Class
