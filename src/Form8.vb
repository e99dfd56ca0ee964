' Builds an HTML new-hire update from the name, start date and notes fields and sends it over SMTP
' to every non-empty recipient setting, with the HR group copied, signing in as the HR user with
' the typed password. One message and one client live for the life of the form and are reused by
' each click. The date picker starts blank and switches to a real format on its first change, and
' the send handler reads that format to tell whether a date was picked.
Imports System.Net.Mail
Public Class Form8
    ''' <summary>
    ''' Shared by every send, so recipients would pile up across clicks unless each send clears them
    ''' first.
    ''' </summary>
    Dim email As New MailMessage
    Dim smtp As New SmtpClient
    Dim mail As MailAddress
    Dim intro As String
    Dim outro As String
    Private Sub sendbutton_Click(sender As Object, e As EventArgs) Handles sendbutton.Click
        intro = "DRADETO has updated the itinerary for a new employee. Below you will find the information you need to perform new hire tasks."
        outro = "Please email HR if you have any questions.<br>"
        ' CC is cleared too, because the HR group is added to it again on every send.
        email.To.Clear()
        email.CC.Clear()
        ' The subject is plain text, so the name goes in unencoded here, unlike in the HTML body.
        email.Subject = "New Hire Update Notification - (" & empname.Text & ")"
        email.IsBodyHtml = True
        email.Body = "<img src=" & Chr(34) & "https://www.dradeto-hq.example/wp-content/uploads/2019/05/hrlogoweb.png" & Chr(34) & ">" & "<br><br>"
        ' .Date has a midnight time, so VB string conversion prints only the date, in the current
        ' culture's short format; a date never picked is left blank. Typed text is HTML-encoded so
        ' that it reads as typed.
        email.Body &= intro & "<br><br>Name: " & Net.WebUtility.HtmlEncode(empname.Text) & "<br>Start Date: " & If(empchange.Format = DateTimePickerFormat.Custom, "", CStr(empchange.Value.Date)) & "<br>Notes: " & Net.WebUtility.HtmlEncode(empnotes.Text) & "<br><br>" & outro
        email.Body &= "<br><br>" & "<img src=" & Chr(34) & "https://www.dradeto-hq.example/wp-content/uploads/2019/05/DRADETO-Button.png" & Chr(34) & ">"
        ' Each setting is added only when non-empty, because an empty string is rejected by the
        ' address collection's Add.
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
            ' An empty or malformed HR group setting fails here, inside the Try, so it is reported
            ' and nothing is sent.
            email.CC.Add(My.Settings.HRGroup)

            ' Port 587 with EnableSsl makes SmtpClient upgrade the plain connection through
            ' STARTTLS.
            smtp.EnableSsl = True
            smtp.Port = 587
            smtp.Host = My.Settings.SmtpHost

            email.From = New MailAddress(My.Settings.HRRep)
            ' The credential is rebuilt from the box on each send, so a retyped password takes
            ' effect on the next click.
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.HRUser, hrpass.Text)
            smtp.Send(email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            Exit Sub
        End Try
        MsgBox("Itinerary emails have been dispatched.", vbOKOnly, "Confirmation")
        ' Cleared only after a successful send.
        hrpass.Text = ""
    End Sub
    Private Sub Form8_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Hide()
        My.Forms.StartupForm.Show()
    End Sub
    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HRName.Text = "Rep: " & My.Settings.HRName
        ' A one-space custom format shows an empty field until a date is chosen.
        empchange.Format = DateTimePickerFormat.Custom
        empchange.CustomFormat = " "
    End Sub

    Private Sub empchange_valuechanged(sender As Object, e As EventArgs) Handles empchange.ValueChanged
        ' Switching only out of the blank state means a later change leaves the format alone.
        If empchange.Format = DateTimePickerFormat.Custom AndAlso
           empchange.CustomFormat = " " Then
            empchange.Format = DateTimePickerFormat.Short
        End If
    End Sub
End Class
