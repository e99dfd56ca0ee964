Imports System.Net.Mail

Public Class Form3
    Dim email As New MailMessage
    Dim smtp As New SmtpClient
    Dim mail As MailAddress
    Dim intro, outro As String

    Private Sub sendbutton_Click(sender As Object, e As EventArgs) Handles sendbutton.Click

        'Create email
        intro = "Contoso has initiated a separation of employment. Below you will find the information you need to perform separation of employment tasks."
        outro = "Please email HR if you have any questions." & vbCrLf
        ' The same MailMessage is reused for both notices and across clicks, so To and CC are
        ' cleared first to keep addresses from the previous send out of this one.
        email.To.Clear()
        email.CC.Clear()
        email.Subject = "Separation General Notification (" & empname.Text & ")"
        email.IsBodyHtml = True
        email.Body = "<img src=""https://www.contoso.example/wp-content/uploads/2019/05/hrlogoweb.png""><br><br>"
        ' The reason code is sent as the box shows it, blank when none is picked, as is a date
        ' that was never picked. Typed text is HTML-encoded so that it reads as typed.
        email.Body &= intro &
                "<br><br>Name: " & Net.WebUtility.HtmlEncode(empname.Text) &
                "<br>Position/Title: " & Net.WebUtility.HtmlEncode(emptitle.Text) &
                "<br>Location: " & Net.WebUtility.HtmlEncode(emploc.Text) &
                "<br>Separation Date: " & If(empend.Format = DateTimePickerFormat.Custom, "", CStr(empend.Value.Date())) &
                "<br>Reason Code: " & Net.WebUtility.HtmlEncode(empcode.Text) &
                "<br>Reason Description: " & Net.WebUtility.HtmlEncode(empreason.Text) &
                "<br><br>" & outro
        email.Body &= "<br><br><img src=""https://www.contoso.example/wp-content/uploads/2019/05/Company-Button.png"">"

        'define recipients
        If My.Settings.General1.Length > 0 Then email.To.Add(My.Settings.General1)
        If My.Settings.General2.Length > 0 Then email.To.Add(My.Settings.General2)
        If My.Settings.General3.Length > 0 Then email.To.Add(My.Settings.General3)
        If My.Settings.General4.Length > 0 Then email.To.Add(My.Settings.General4)
        If My.Settings.General5.Length > 0 Then email.To.Add(My.Settings.General5)
        If My.Settings.General6.Length > 0 Then email.To.Add(My.Settings.General6)
        If My.Settings.Pii1.Length > 0 Then email.To.Add(My.Settings.Pii1)
        If My.Settings.Pii2.Length > 0 Then email.To.Add(My.Settings.Pii2)
        ' An address the lists refuse, a refused sign-in or a server that cannot be reached shows
        ' the error and sends nothing further, leaving the password in the box.
        Try
            ' HRGroup is added without a length check, so that setting must hold an address on both
            ' sends.
            email.CC.Add(My.Settings.HRGroup)
            ' Typed addresses go in as entered, so each box must hold an address the CC list accepts
            ' or Add throws.
            If empsuper.TextLength > 0 Then email.CC.Add(empsuper.Text)
            If empadd1.TextLength > 0 Then email.CC.Add(empadd1.Text)
            If empadd2.TextLength > 0 Then email.CC.Add(empadd2.Text)
            If empadd3.TextLength > 0 Then email.CC.Add(empadd3.Text)
            If empadd4.TextLength > 0 Then email.CC.Add(empadd4.Text)

            'Identify  email strings
            smtp.EnableSsl = True
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost
            email.From = New MailAddress(My.Settings.HRRep)
            smtp.Credentials = New Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)
            ' Send blocks; if it throws, the finance notice is not sent and the password stays in the
            ' box.
            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try


        'Create email
        email.To.Clear()
        email.CC.Clear()
        ' To and CC were just cleared, so this notice goes only to the finance settings and
        ' HRGroup.
        email.Subject = "Separation Finance Notification (" & empname.Text & ")"
        email.IsBodyHtml = True
        email.Body = "<img src=""https://www.contoso.example/wp-content/uploads/2019/05/hrlogoweb.png""><br><br>"
        email.Body &= intro &
                "<br><br>Name: " & Net.WebUtility.HtmlEncode(empname.Text) &
                "<br>Position/Title: " & Net.WebUtility.HtmlEncode(emptitle.Text) &
                "<br>Location: " & Net.WebUtility.HtmlEncode(emploc.Text) &
                "<br>Separation Date: " & If(empend.Format = DateTimePickerFormat.Custom, "", CStr(empend.Value.Date())) &
                "<br>Reason Code: " & Net.WebUtility.HtmlEncode(empcode.Text) &
                "<br>Reason Description: " & Net.WebUtility.HtmlEncode(empreason.Text) &
                "<br>Finance Only Note: " & Net.WebUtility.HtmlEncode(empFinNote.Text) &
                "<br><br>" & outro
        email.Body &= "<br><br><img src=""https://www.contoso.example/wp-content/uploads/2019/05/Company-Button.png"">"

        'define recipients
        If My.Settings.Finance1.Length > 0 Then email.To.Add(My.Settings.Finance1)
        If My.Settings.Finance2.Length > 0 Then email.To.Add(My.Settings.Finance2)
        If My.Settings.Finance3.Length > 0 Then email.To.Add(My.Settings.Finance3)
        If My.Settings.Finance4.Length > 0 Then email.To.Add(My.Settings.Finance4)
        If My.Settings.Finance5.Length > 0 Then email.To.Add(My.Settings.Finance5)
        If My.Settings.Finance6.Length > 0 Then email.To.Add(My.Settings.Finance6)
        Try
            email.CC.Add(My.Settings.HRGroup)

            'Identify  email strings
            smtp.EnableSsl = True
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost
            email.From = New MailAddress(My.Settings.HRRep)
            smtp.Credentials = New Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)
            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try


        'notify user
        MsgBox("Separation emails have been dispatched.", , "Confirmation")
        ' Reached only after both sends succeed, so the password must be typed again for the next
        ' send.
        hrpass.Text = ""


    End Sub

    Private Sub Form3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Hide()
        StartupForm.Show()
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Find signature name
        HRName.Text = "Rep: " & My.Settings.HRName

        'Set initial date of dateTimePicker to blank
        empend.Format = DateTimePickerFormat.Custom
        ' A single-space custom format shows the picker as blank. Value still holds a date, so the
        ' send leaves the date blank while the format is custom.
        empend.CustomFormat = " "
    End Sub

    ''' <summary>
    ''' This only switches back once: after Format becomes Short the condition is false, so later
    ''' changes keep the normal display.
    ''' </summary>
    Private Sub empend_valuechanged(sender As Object, e As EventArgs) Handles empend.ValueChanged
        ' If the Format is Custom and CustomFormat is " " 
        If (empend.Format = DateTimePickerFormat.Custom AndAlso empend.CustomFormat = " ") Then

            ' Then revert back to default ("Short") format
            empend.Format = DateTimePickerFormat.Short

        End If
    End Sub
End Class
