''' <summary>
''' Lets the user view and edit stored HR contact, general, finance and personal-information text
''' settings, and send a test email with the saved HR account. On load, every box is filled from
''' My.Settings, and Button1 writes them back using the same pairing. Typing a password enables
''' Button2. Button2 sends an HTML message from and to the saved HRRep, copies HRGroup, and signs in
''' as HRUser with the typed password. Closing the form shows the startup form again.
''' </summary>
Public Class Form7
    'HRNotifier Email Variables  
    Dim email As New Net.Mail.MailMessage
    Dim smtp As New Net.Mail.SmtpClient
    Dim mail As Net.Mail.MailAddress
    Dim intro As String
    Dim outro As String

    ''' <summary>
    ''' These assignments map box to setting in the same pairs that Form7_Load reads, so emphremail
    ''' feeds HRGroup here and is filled from it there.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.HRRep = emphrrep.Text
        My.Settings.HRUser = emphruser.Text
        My.Settings.HRName = emphrname.Text
        My.Settings.HRGroup = emphremail.Text
        My.Settings.General1 = gen1.Text
        My.Settings.General2 = gen2.Text
        My.Settings.General3 = gen3.Text
        My.Settings.General4 = gen4.Text
        My.Settings.General5 = gen5.Text
        My.Settings.General6 = gen6.Text
        My.Settings.Finance1 = fin1.Text
        My.Settings.Finance2 = fin2.Text
        My.Settings.Finance3 = fin3.Text
        My.Settings.Finance4 = fin4.Text
        My.Settings.Finance5 = fin5.Text
        My.Settings.Finance6 = fin6.Text
        My.Settings.Pii1 = pii1.Text
        My.Settings.Pii2 = pii2.Text
        MsgBox("Settings have been saved.", MsgBoxStyle.OkOnly, "Confirmation")


    End Sub

    Private Sub Form7_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        My.Forms.StartupForm.Show()
    End Sub

    ''' <summary>
    ''' Any edit, including clearing the box, enables the test button; only a successful send
    ''' disables it again.
    ''' </summary>
    Private Sub hrpass_TextChanged(sender As Object, e As EventArgs) Handles hrpass.TextChanged
        Button2.Enabled = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'clears existing sender cc's
        email.To.Clear()
        email.CC.Clear()
        'enters required info
        email.Subject = "HRNotifier Test Email"
        email.IsBodyHtml = True
        ' Chr(34) supplies the double quotes around each image src, because the body is marked as
        ' HTML.
        email.Body = "<img src=" & Chr(34) & "https://www.company.example/wp-content/uploads/2019/05/hrlogoweb.png" & Chr(34) & ">" & "<br>" & "<br>"
        email.Body += "Test Successful."
        email.Body += "<br>" & "<br>" & "<img src=" & Chr(34) & "https://www.company.example/wp-content/uploads/2019/05/Company-Button.png" & Chr(34) & ">"
        ' A blank or refused saved address, a refused sign-in or a server that cannot be reached
        ' shows the error; the password stays and the button stays enabled.
        Try
            'add active hr bot user in settings as sender
            email.To.Add(My.Settings.HRRep)
            email.CC.Add(My.Settings.HRGroup)
            ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS before
            ' signing in.
            smtp.EnableSsl = True
            'enters SMTP email client info
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost
            email.From = New System.Net.Mail.MailAddress(My.Settings.HRRep)
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)
            'sends email
            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        ' Only reached when Send returned without throwing.
        MsgBox("Test email has been sent.", MsgBoxStyle.OkOnly, "Confirmation")
        hrpass.Text = ""
        ' This must follow the clear, because clearing hrpass raises TextChanged, which re-enables
        ' the button; reversing the two lines would leave it enabled.
        Button2.Enabled = False
    End Sub

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        emphrrep.Text = My.Settings.HRRep
        emphruser.Text = My.Settings.HRUser
        emphrname.Text = My.Settings.HRName
        emphremail.Text = My.Settings.HRGroup
        gen1.Text = My.Settings.General1
        gen2.Text = My.Settings.General2
        gen3.Text = My.Settings.General3
        gen4.Text = My.Settings.General4
        gen5.Text = My.Settings.General5
        gen6.Text = My.Settings.General6
        fin1.Text = My.Settings.Finance1
        fin2.Text = My.Settings.Finance2
        fin3.Text = My.Settings.Finance3
        fin4.Text = My.Settings.Finance4
        fin5.Text = My.Settings.Finance5
        fin6.Text = My.Settings.Finance6
        pii1.Text = My.Settings.Pii1
        pii2.Text = My.Settings.Pii2
    End Sub

    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' Hands the clicked link text to the shell, which opens it with its default handler.
        Process.Start(e.LinkText)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        PrintForm1.Print()
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
