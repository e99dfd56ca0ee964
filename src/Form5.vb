' Builds an HTML finance-change notice from the form's fields and sends it over SMTP to the
' configured finance addresses, with the HR group copied. The message and client are form-level
' fields reused on every click, so each send clears the recipient lists before filling them again.
' On load the effective-date picker is blanked, and its first value change switches it to a short
' date. The send handler reads that format to decide whether a date goes in the body. Closing the
' form hides it and shows the startup form again.
Imports System.Net.Mail

Public Class Form5
    ''' <summary>
    ''' One message lives as long as the form. Each send assigns Body afresh, but To and CC keep
    ''' their entries until cleared.
    ''' </summary>
    Dim email As New MailMessage()
    Dim smtp As New SmtpClient
    Dim mail As MailAddress
    Dim intro As String
    Dim outro As String

    Private Sub sendbutton_Click(sender As Object, e As EventArgs) Handles sendbutton.Click
        intro = "DRADETO has initiated an employee finance change. Below you will find the information you need to perform employee finance change tasks."
        outro = "Please email HR if you have any questions." + "<br>"

        ' Without these clears, a second send would also go to every recipient added by the
        ' earlier sends.
        email.To.Clear()
        email.CC.Clear()
        ' The subject is plain text, so the name goes in unencoded; a name of Ann Lee gives
        ' "Finance Notification (Ann Lee)".
        email.Subject = "Finance Notification" + " (" + empname.Text + ")"
        email.IsBodyHtml = True
        email.Body = "<img src=" + Chr(34) + "https://www.hr-portal.example/wp-content/uploads/2019/05/hrlogoweb.png" + Chr(34) + ">" + "<br><br>"
        ' Typed text is HTML-encoded so that it reads as typed; a date never picked is left blank.
        email.Body += intro + "<br><br>" + "Name: " + Net.WebUtility.HtmlEncode(empname.Text) + "<br>" + "Worker's Comp: " + Net.WebUtility.HtmlEncode(empwcomp.Text) + "<br>" + "Effective Date: " + If(empchange.Format = DateTimePickerFormat.Custom, "", CStr(empchange.Value.Date)) + "<br>" + "Salary: " + Net.WebUtility.HtmlEncode(empsalary.Text) + "<br>" + "2nd Shift: " + Net.WebUtility.HtmlEncode(empshift2.Text) + "<br>" + "3rd Shift: " + Net.WebUtility.HtmlEncode(empshift3.Text) + "<br>" + "End of Tour Bonus: " + Net.WebUtility.HtmlEncode(emptourbonus.Text) + "<br>" + "Vacation: " + Net.WebUtility.HtmlEncode(empvac.Text) + "<br>" + "Holiday: " + Net.WebUtility.HtmlEncode(emphol.Text) + "<br>" + "Floating Holiday: " + Net.WebUtility.HtmlEncode(empfhol.Text) + "<br>" + "Sick Days: " + Net.WebUtility.HtmlEncode(empsick.Text) + "<br>" + "Timesheet Approver: " + Net.WebUtility.HtmlEncode(emptappr.Text) + "<br>" + "Health/Wellness: " + Net.WebUtility.HtmlEncode(emphw.Text) + "<br>" + "Additional Notes: " + Net.WebUtility.HtmlEncode(empnotes.Text) + "<br><br>" + outro
        email.Body += "<br><br>" + "<img src=" + Chr(34) + "https://www.hr-portal.example/wp-content/uploads/2019/05/DRADETO-Button.png" + Chr(34) + ">"
        ' Each of the six finance settings is added only when it is non-empty, so blank slots are
        ' skipped. With only Finance1 and Finance3 set, To holds two addresses.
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
        ' An address the lists refuse, a refused sign-in or a server that cannot be reached shows
        ' the error and sends nothing, leaving the password in the box.
        Try
            email.CC.Add(My.Settings.HRGroup)


            ' SSL, port 587 and the host are set again on each send, so a changed host setting
            ' takes effect on the next click.
            smtp.EnableSsl = True
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost
            email.From = New MailAddress(My.Settings.HRRep)
            ' The user name comes from settings and the password from the form's box.
            smtp.Credentials = New Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)

            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        ' Reached only after a successful send, so the password box is cleared only then.
        MsgBox("Finance emails have been dispatched.", MsgBoxStyle.OkOnly, "Confirmation")
        hrpass.Text = ""

    End Sub

    Private Sub Form5_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Close the current form and show the original form
        Me.Hide()
        StartupForm.Show()
    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows the representative name from settings.
        HRName.Text = "Rep: " + My.Settings.HRName
        'Make Date Custom Format
        empchange.Format = DateTimePickerFormat.Custom
        ' A single-space custom format shows the picker blank until a date is chosen, and the body
        ' leaves the date blank meanwhile.
        empchange.CustomFormat = " "

    End Sub

    Private Sub empchange_valuechanged(sender As Object, e As EventArgs) Handles empchange.ValueChanged
        ' Only the blank single-space state is switched to a short date, so later changes leave
        ' the format alone.
        If (empchange.Format = DateTimePickerFormat.Custom) Then
            If (empchange.CustomFormat = " ") Then
                empchange.Format = DateTimePickerFormat.Short
            End If
        End If
    End Sub

End Class
