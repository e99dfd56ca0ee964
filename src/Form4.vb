' Builds an HTML personnel-change email from the form's fields and sends it over SMTP. The sign-in
' uses the HR user name stored in settings and a password typed into the form. Each send click
' clears the reused message's recipient lists and rebuilds the subject and body. It then adds
' every non-empty settings address to To, and inside the guarded block adds the CC addresses,
' configures the client and sends. The load and value-changed handlers on the date picker track
' whether an effective date has been picked, which the body relies on.
Imports System.Net.Mail
Public Class Form4
    ''' <summary>
    ''' The message and client are created once and reused for every send, so each click must reset
    ''' whatever it does not overwrite.
    ''' </summary>
    Dim email As MailMessage = New MailMessage()
    Dim smtp As SmtpClient = New SmtpClient()
    Dim mail As MailAddress
    Dim intro As String
    Dim outro As String
    Private Sub sendbutton_Click(sender As Object, e As EventArgs) Handles sendbutton.Click
        intro = "Contoso has initiated a personnel change. Below you will find the information you need to perform personnel change tasks."

        outro = "Please email HR if you have any questions.<br>"

        ' Without clearing, addresses from earlier clicks would pile up on the reused message and
        ' be mailed again.
        email.To.Clear()
        email.CC.Clear()

        email.Subject = "Personnel Change Notification" & " " & "(" & empname.Text & ")"
        email.IsBodyHtml = True

        email.Body = "<img src=""https://www.contoso.example/wp-content/uploads/2019/05/hrlogoweb.png"">" & "<br><br>"
        ' Typed text is HTML-encoded so that it reads as typed; a date never picked is left blank.
        email.Body += intro & "<br><br>" & "Name: " & Net.WebUtility.HtmlEncode(empname.Text) & "<br>" & "Position/Title: " & Net.WebUtility.HtmlEncode(emptitle.Text) & "<br>" & "Labor Cat: " & Net.WebUtility.HtmlEncode(emplabor.Text) & "<br>" & "Charge: " & Net.WebUtility.HtmlEncode(empcharge.Text) & "<br>" & "Effective Date: " & If(empchange.Format = DateTimePickerFormat.Custom, "", CStr(empchange.Value.Date)) & "<br>" & "Supervisor: " & Net.WebUtility.HtmlEncode(empsuper.Text) & "<br>" & "Location: " & Net.WebUtility.HtmlEncode(emploc.Text) & "<br>" & "Program: " & Net.WebUtility.HtmlEncode(empprog.Text) & "<br>" & "CBA: " & Net.WebUtility.HtmlEncode(empcba.Text) & "<br>" & "Technology Needs: " & Net.WebUtility.HtmlEncode(emptech.Text) & "<br>" & "Additional Notes: " & Net.WebUtility.HtmlEncode(empnotes.Text) & "<br><br>" & outro
        email.Body += "<br><br>" & "<img src=""https://www.contoso.example/wp-content/uploads/2019/05/Contoso-Button.png"">"

        ' Fourteen settings slots (six General, six Finance, two Pii) are checked in turn, and
        ' only non-empty ones are added, so unused slots can be left blank.
        If My.Settings.General1.Length > 0 Then
            email.To.Add(My.Settings.General1)
        End If

        If My.Settings.General2.Length > 0 Then
            email.To.Add(My.Settings.General2)
        End If

        If My.Settings.General3.Length > 0 Then
            email.To.Add(My.Settings.General3)
        End If

        If My.Settings.General4.Length > 0 Then
            email.To.Add(My.Settings.General4)
        End If

        If My.Settings.General5.Length > 0 Then
            email.To.Add(My.Settings.General5)
        End If

        If My.Settings.General6.Length > 0 Then
            email.To.Add(My.Settings.General6)
        End If

        If My.Settings.Finance1.Length > 0 Then
            email.To.Add(My.Settings.Finance1)
        End If

        If My.Settings.Finance2.Length > 0 Then
            email.To.Add(My.Settings.Finance2)
        End If

        If My.Settings.Finance3.Length > 0 Then
            email.To.Add(My.Settings.Finance3)
        End If

        If My.Settings.Finance4.Length > 0 Then
            email.To.Add(My.Settings.Finance4)
        End If

        If My.Settings.Finance5.Length > 0 Then
            email.To.Add(My.Settings.Finance5)
        End If

        If My.Settings.Finance6.Length > 0 Then
            email.To.Add(My.Settings.Finance6)
        End If

        If My.Settings.Pii1.Length > 0 Then
            email.To.Add(My.Settings.Pii1)
        End If

        If My.Settings.Pii2.Length > 0 Then
            email.To.Add(My.Settings.Pii2)
        End If

        ' An address the lists refuse, a refused sign-in or a server that cannot be reached shows
        ' the error and sends nothing, leaving the password in the box.
        Try
            ' The HR group is always copied. The supervisor and four extra boxes are copied only
            ' when they hold text, so the Supervisor box's text serves both as a body line and as
            ' a CC address.
            email.CC.Add(My.Settings.HRGroup)

            If empsuper.TextLength > 0 Then
                email.CC.Add(empsuper.Text)
            End If

            If empadd1.TextLength > 0 Then
                email.CC.Add(empadd1.Text)
            End If

            If empadd2.TextLength > 0 Then
                email.CC.Add(empadd2.Text)
            End If

            If empadd3.TextLength > 0 Then
                email.CC.Add(empadd3.Text)
            End If

            If empadd4.TextLength > 0 Then
                email.CC.Add(empadd4.Text)
            End If

            ' SSL on port 587 is the SMTP submission setup. Host, sender and credentials are
            ' re-read from settings on every click.
            smtp.EnableSsl = True
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost
            email.From = New MailAddress(My.Settings.HRRep)

            ' The password comes only from the form's box and is cleared only after a send that
            ' did not throw.
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)

            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        ' This is reached only when Send returned without an exception.
        MsgBox("Personnel change emails have been dispatched.", , "Confirmation")
        hrpass.Text = ""

    End Sub

    Private Sub Form4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The form hides before the close proceeds, and the startup form is brought back.
        Hide()
        StartupForm.Show()
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HRName.Text = "Rep: " + My.Settings.HRName
        ' A single-space custom format shows the picker blank until the user picks a date. Value
        ' still holds a date meanwhile, so the body leaves the date blank while the format is custom.
        empchange.Format = DateTimePickerFormat.Custom
        empchange.CustomFormat = " "
    End Sub

    Private Sub empchange_valuechanged(sender As Object, e As EventArgs) Handles empchange.ValueChanged
        ' On the first value change while the blank format is active, the picker switches to
        ' Short. The date then shows and is included in the body, and later changes leave the
        ' format alone.
        If empchange.Format = DateTimePickerFormat.Custom Then
            If empchange.CustomFormat = " " Then
                empchange.Format = DateTimePickerFormat.Short
            End If
        End If
    End Sub
End Class
