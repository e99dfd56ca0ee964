Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Net

Public Class Form6
    ''' <summary>
    ''' One message and one client serve both emails, so recipients are cleared and the body is
    ''' reassigned before each send.
    ''' </summary>
    Dim email As New System.Net.Mail.MailMessage
    Dim smtp As New System.Net.Mail.SmtpClient
    Dim mail As MailAddress
    Dim intro As String
    Dim outro As String
    Private Sub sendbutton_Click(sender As Object, e As EventArgs) Handles sendbutton.Click
        'Opening and closing notification email

        intro = "Northbridge has hired a temp agency employee. Below you will find the information you need to perform new hire tasks."
        outro = "Please email HR if you have any questions.<br>"

        'GENERAL INFORMATION

        'HR email sent that has general information for all groups to perform new-hire tasks. 
        '--empstart = start date

        email.To.Clear()
        email.CC.Clear()

        'Set the subject for HR email
        email.Subject = "Temp Agency Notification - General Info (" + empname.Text + ")"
        email.IsBodyHtml = True
        ' This assigns rather than appends, so no text from an earlier send carries over.
        email.Body = "<img src=""https://www.northbridge.example/wp-content/uploads/2019/05/hrlogoweb.png"">" + "<br><br>"
        'Set the body of the email -- .Body = email.Body adds to the previous body. Otherwise might be overwritten.
        ' Typed text is HTML-encoded so that it reads as typed; a date never picked is left blank.
        email.Body = email.Body + intro + "<br><br>" + "Name: " + WebUtility.HtmlEncode(empname.Text) + "<br>" + "Personal Email: " + WebUtility.HtmlEncode(empemail.Text) + "<br>" + "Personal Phone: " + WebUtility.HtmlEncode(empphone.Text) + "<br>" + "Position/Title: " + WebUtility.HtmlEncode(emptitle.Text) + "<br>" + "Start Date: " + If(empstart.Format = DateTimePickerFormat.Custom, "", CStr(empstart.Value.Date)) + "<br>" + "Supervisor: " + WebUtility.HtmlEncode(empsuper.Text) + "<br>" + "Location: " + WebUtility.HtmlEncode(emploc.Text) + "<br>" + "Program: " + WebUtility.HtmlEncode(empprog.Text) + "<br>" + "Technology Needs: " + WebUtility.HtmlEncode(emptech.Text) + "<br>" + "Additional Notes: " + WebUtility.HtmlEncode(empnotes.Text) + "<br><br>" + outro

        email.Body = email.Body + "<br><br>" + "<img src=""https://www.northbridge.example/wp-content/uploads/2019/05/Northbridge-Button.png"">"

        'Add departmental email to 'To' field
        If My.Settings.General1.Length > 0 Then
            ' Blank settings are skipped because adding an empty string to an address collection
            ' throws.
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

        ' An address the lists refuse, a refused sign-in or a server that cannot be reached shows
        ' the error and sends nothing further, leaving the password in the box.
        Try
            ' HRGroup is added with no length check, so it must hold an address.
            email.CC.Add(My.Settings.HRGroup)

            'adds supervisor email to HR email cc fields
            If empsuper.TextLength > 0 Then
                ' These fields go in as addresses, so they must hold email addresses, not names.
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

            smtp.EnableSsl = True
            ' With EnableSsl on port 587, SmtpClient upgrades the connection with STARTTLS.
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost

            email.From = New MailAddress(My.Settings.HRRep)
            ' The login comes from HRUser while the sender comes from HRRep.
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)

            ' An exception here ends the handler before the finance email is sent, and the password
            ' stays in the box.
            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try

        'FINANCE

        email.To.Clear()
        ' The finance email is copied only to HRGroup, not to the supervisor or the additional
        ' contacts.
        email.CC.Clear()

        'Set the subject for HR email
        email.Subject = "Temp Agency Notification - Finance Info (" + empname.Text + ")"
        email.IsBodyHtml = True
        email.Body = "<img src=""https://www.northbridge.example/wp-content/uploads/2019/05/hrlogoweb.png"">" + "<br><br>"
        'Set the body of the email -- .Body = email.Body adds to the previous body. Otherwise might be overwritten.
        email.Body = email.Body + intro + "<br><br>" + "Name: " + WebUtility.HtmlEncode(empname.Text) + "<br>" + "Personal Email: " + WebUtility.HtmlEncode(empemail.Text) + "<br>" + "Personal Phone: " + WebUtility.HtmlEncode(empphone.Text) + "<br>" + "Position/Title: " + WebUtility.HtmlEncode(emptitle.Text) + "<br>" + "Agency: " + WebUtility.HtmlEncode(empagency.Text) + "<br>" + "Start Date: " + If(empstart.Format = DateTimePickerFormat.Custom, "", CStr(empstart.Value.Date)) + "<br>" + "Supervisor: " + WebUtility.HtmlEncode(empsuper.Text) + "<br>" + "Location: " + WebUtility.HtmlEncode(emploc.Text) + "<br>" + "Program: " + WebUtility.HtmlEncode(empprog.Text) + "<br>" + "Bill Rate: " + WebUtility.HtmlEncode(empbillrate.Text) + "<br>" + "Timesheet Approver: " + WebUtility.HtmlEncode(emptappr.Text) + "<br>" + "Additional Notes: " + WebUtility.HtmlEncode(empnotes.Text) + "<br><br>" + outro


        email.Body = email.Body + "<br><br>" + "<img src=""https://www.northbridge.example/wp-content/uploads/2019/05/Northbridge-Button.png"">"

        'Add departmental email to 'To' field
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

        Try
            email.CC.Add(My.Settings.HRGroup)

            smtp.EnableSsl = True
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost

            email.From = New MailAddress(My.Settings.HRRep)
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)

            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        MsgBox("Temp Agency emails have been dispatched.", , "Confirmation")
        ' The password is cleared only after both sends succeed.
        hrpass.Text = ""

    End Sub

    Private Sub Form6_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' e.Cancel is not set, so the form still closes after it is hidden.
        Me.Hide()
        StartupForm.Show()

    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        HRName.Text = "Rep: " + My.Settings.HRName

        empstart.Format = DateTimePickerFormat.Custom

        ' A single space as the custom format shows the picker blank until a date is chosen. Value
        ' still holds its default, which is today, so the bodies leave the date blank meanwhile.
        empstart.CustomFormat = " "

    End Sub

    Private Sub empstart_valuechanged(sender As Object, e As EventArgs) Handles empstart.ValueChanged
        'Changes the date format for the dateTimePicker to perform validation  
        If empstart.Format = DateTimePickerFormat.Custom AndAlso empstart.CustomFormat = " " Then
            ' This switches the format on the first pick only, since the custom check no longer
            ' matches afterwards.
            empstart.Format = DateTimePickerFormat.Short

        End If


    End Sub

End Class
