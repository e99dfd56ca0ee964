''' <summary>
''' Each sending form filled in and sent to the SMTP stand-in, as a user sends it; then the rules
''' the sends rest on.
''' </summary>
Public Class NoticeTests
    ''' <summary>
    ''' One fixed date is picked in every form. Expected body lines turn it into text with CStr, so
    ''' they follow the test thread's current culture.
    ''' </summary>
    Private Shared ReadOnly Picked As New Date(2026, 12, 31)
    ''' <summary>
    ''' FillCopies types these into the supervisor box and the four extra copy boxes, in that order.
    ''' Where copies are kept, the expected Cc list is the saved group address followed by these
    ''' five, in the same order.
    ''' </summary>
    Private Shared ReadOnly Copied As String() = {"boss@corp.example", "it@corp.example", "desk@corp.example", "badge@corp.example", "fleet@corp.example"}

    ''' <summary>The start window's button for each sending form, and the form's date picker, password box and send button.</summary>
    Private Shared ReadOnly SendingForms As New Dictionary(Of Func(Of StartupForm, Button), Func(Of Form, Control())) From {
        {Function(start) start.sepbutton, Function(f) {DirectCast(f, Form3).empend, DirectCast(f, Form3).hrpass, DirectCast(f, Form3).sendbutton}},
        {Function(start) start.pcbutton, Function(f) {DirectCast(f, Form4).empchange, DirectCast(f, Form4).hrpass, DirectCast(f, Form4).sendbutton}},
        {Function(start) start.finbutton, Function(f) {DirectCast(f, Form5).empchange, DirectCast(f, Form5).hrpass, DirectCast(f, Form5).sendbutton}},
        {Function(start) start.tempbutton, Function(f) {DirectCast(f, Form6).empstart, DirectCast(f, Form6).hrpass, DirectCast(f, Form6).sendbutton}},
        {Function(start) start.itinbutton, Function(f) {DirectCast(f, Form8).empchange, DirectCast(f, Form8).hrpass, DirectCast(f, Form8).sendbutton}}}

    ''' <summary>
    ''' Box i gets Copied(i), so at most five boxes may be passed; passing fewer leaves the later
    ''' addresses unused.
    ''' </summary>
    Private Shared Sub FillCopies(ParamArray boxes As TextBox())
        For i = 0 To boxes.Length - 1
            boxes(i).Text = Copied(i)
        Next
    End Sub

    ''' <summary>
    ''' Sends with the password from the environment, then requires a box titled Confirmation and an
    ''' emptied password box. Closing the form matters because Ui.Open picks the single visible
    ''' form, so a form left open would make the next Open throw.
    ''' </summary>
    Private Shared Sub SendAndConfirm(form As Form, password As TextBox, send As Control)
        password.Text = Mail.Password
        Assert.Equal("Confirmation", Ui.ClickAndConfirm(send))
        Assert.Equal("", password.Text)
        form.Close()
    End Sub

    ''' <summary>
    ''' Each expected line is wrapped in &lt;br&gt; on both sides, so it matches only a whole body
    ''' line. For example, "Reason Code: " becomes "&lt;br&gt;Reason Code: &lt;br&gt;", which is
    ''' found only when no code follows.
    ''' </summary>
    Private Shared Sub AssertBody(sent As Message, ParamArray lines As String())
        For Each line In lines
            Assert.Contains("<br>" & line & "<br>", sent.Body)
        Next
    End Sub

    <Fact>
    Sub SeparationSendsTheGeneralThenTheFinanceNotice()
        ' All window work runs inside Ui.Run on the one STA worker thread. The mail checks below
        ' run after Run returns, once the send has finished or its exception has been rethrown
        ' here.
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   Dim form = Ui.Open(Of Form3)(Function(start) start.sepbutton)
                   form.empname.Text = "Sam Smith"
                   form.emptitle.Text = "Analyst"
                   form.emploc.Text = "Denver"
                   form.empend.Value = Picked
                   form.empcode.SelectedItem = "Resignation"
                   form.empreason.Text = "Moving away"
                   form.empFinNote.Text = "Pay out leave"
                   FillCopies(form.empsuper, form.empadd1, form.empadd2, form.empadd3, form.empadd4)
                   SendAndConfirm(form, form.hrpass, form.sendbutton)
               End Sub)
        ' Received returns only files it has not returned before, sorted by path. The two notices
        ' from this send therefore come back in the order their files sort, and the general notice
        ' is expected first.
        Dim sent = Mail.Received()
        Assert.Equal(2, sent.Count)
        Assert.Equal("Separation General Notification (Sam Smith)", sent(0).Header("Subject"))
        ' Assert.Equal on sequences compares order, so To must list the six general addresses and
        ' then the two PII addresses, exactly as they were saved.
        Assert.Equal(Mail.General.Concat(Mail.Pii), sent(0).List("To"))
        Assert.Equal({"group@hr.example"}.Concat(Copied), sent(0).List("Cc"))
        AssertBody(sent(0), "Name: Sam Smith", "Position/Title: Analyst", "Location: Denver", "Separation Date: " & CStr(Picked),
                   "Reason Code: Resignation", "Reason Description: Moving away")
        Assert.DoesNotContain("Pay out leave", sent(0).Body)
        Assert.Equal("Separation Finance Notification (Sam Smith)", sent(1).Header("Subject"))
        Assert.Equal(Mail.Finance, sent(1).List("To"))
        ' The finance notice copies only the group address; none of the typed copy addresses reach
        ' it.
        Assert.Equal({"group@hr.example"}, sent(1).List("Cc"))
        AssertBody(sent(1), "Name: Sam Smith", "Reason Code: Resignation", "Finance Only Note: Pay out leave")
    End Sub

    <Fact>
    Sub PersonnelChangeGoesToEveryList()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   Dim form = Ui.Open(Of Form4)(Function(start) start.pcbutton)
                   form.empname.Text = "Sam Smith"
                   form.emptitle.Text = "Lead"
                   form.emplabor.Text = "L3"
                   form.empcharge.SelectedItem = "Indirect"
                   form.empchange.Value = Picked
                   form.emploc.Text = "Denver"
                   form.empprog.Text = "Atlas"
                   form.empcba.Text = "Local 12"
                   form.emptech.Text = "Email Only"
                   form.empnotes.Text = "Moves desks"
                   FillCopies(form.empsuper, form.empadd1, form.empadd2, form.empadd3, form.empadd4)
                   SendAndConfirm(form, form.hrpass, form.sendbutton)
               End Sub)
        Dim sent = Mail.Received().Single()
        Assert.Equal("Personnel Change Notification (Sam Smith)", sent.Header("Subject"))
        Assert.Equal(Mail.General.Concat(Mail.Finance).Concat(Mail.Pii), sent.List("To"))
        Assert.Equal({"group@hr.example"}.Concat(Copied), sent.List("Cc"))
        ' The Supervisor line carries Copied(0), the text FillCopies put in the supervisor box.
        AssertBody(sent, "Name: Sam Smith", "Position/Title: Lead", "Labor Cat: L3", "Charge: Indirect", "Effective Date: " & CStr(Picked),
                   "Supervisor: boss@corp.example", "Location: Denver", "Program: Atlas", "CBA: Local 12",
                   "Technology Needs: Email Only", "Additional Notes: Moves desks")
    End Sub

    <Fact>
    Sub FinanceChangeGoesToFinance()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   Dim form = Ui.Open(Of Form5)(Function(start) start.finbutton)
                   ' Each box gets its own name plus " value", so every expected line names its
                   ' source box, for example "Salary: empsalary value". A value under the wrong
                   ' label shows at once which box was mixed up.
                   Dim boxes = {form.empname, form.empwcomp, form.empsalary, form.empshift2, form.empshift3, form.emptourbonus,
                                form.empvac, form.emphol, form.empfhol, form.empsick, form.emptappr, form.emphw}
                   For Each box In boxes
                       box.Text = box.Name & " value"
                   Next
                   form.empchange.Value = Picked
                   form.empnotes.Text = "Raise approved"
                   SendAndConfirm(form, form.hrpass, form.sendbutton)
               End Sub)
        Dim sent = Mail.Received().Single()
        Assert.Equal("Finance Notification (empname value)", sent.Header("Subject"))
        Assert.Equal(Mail.Finance, sent.List("To"))
        Assert.Equal({"group@hr.example"}, sent.List("Cc"))
        AssertBody(sent, "Name: empname value", "Worker's Comp: empwcomp value", "Effective Date: " & CStr(Picked),
                   "Salary: empsalary value", "2nd Shift: empshift2 value", "3rd Shift: empshift3 value",
                   "End of Tour Bonus: emptourbonus value", "Vacation: empvac value", "Holiday: emphol value",
                   "Floating Holiday: empfhol value", "Sick Days: empsick value", "Timesheet Approver: emptappr value",
                   "Health/Wellness: emphw value", "Additional Notes: Raise approved")
    End Sub

    <Fact>
    Sub TempAgencyHireSendsTheGeneralThenTheFinanceInfo()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   Dim form = Ui.Open(Of Form6)(Function(start) start.tempbutton)
                   form.empname.Text = "Sam Smith"
                   form.empemail.Text = "sam@home.example"
                   form.empphone.Text = "555-0100"
                   form.emptitle.Text = "Clerk"
                   form.empagency.Text = "Staffers"
                   form.empstart.Value = Picked
                   form.emploc.Text = "Denver"
                   form.empprog.Text = "Atlas"
                   form.emptech.Text = "Yes"
                   form.empnotes.Text = "Needs a badge"
                   form.empbillrate.Text = "42.50"
                   form.emptappr.Text = "Kim Lee"
                   FillCopies(form.empsuper, form.empadd1, form.empadd2, form.empadd3, form.empadd4)
                   SendAndConfirm(form, form.hrpass, form.sendbutton)
               End Sub)
        Dim sent = Mail.Received()
        Assert.Equal(2, sent.Count)
        Assert.Equal("Temp Agency Notification - General Info (Sam Smith)", sent(0).Header("Subject"))
        Assert.Equal(Mail.General, sent(0).List("To"))
        Assert.Equal({"group@hr.example"}.Concat(Copied), sent(0).List("Cc"))
        AssertBody(sent(0), "Name: Sam Smith", "Personal Email: sam@home.example", "Personal Phone: 555-0100",
                   "Position/Title: Clerk", "Start Date: " & CStr(Picked), "Supervisor: boss@corp.example",
                   "Location: Denver", "Program: Atlas", "Technology Needs: Yes", "Additional Notes: Needs a badge")
        Assert.DoesNotContain("42.50", sent(0).Body)
        Assert.Equal("Temp Agency Notification - Finance Info (Sam Smith)", sent(1).Header("Subject"))
        Assert.Equal(Mail.Finance, sent(1).List("To"))
        Assert.Equal({"group@hr.example"}, sent(1).List("Cc"))
        AssertBody(sent(1), "Name: Sam Smith", "Agency: Staffers", "Start Date: " & CStr(Picked),
                   "Bill Rate: 42.50", "Timesheet Approver: Kim Lee", "Additional Notes: Needs a badge")
    End Sub

    <Fact>
    Sub ItineraryUpdateLeavesOutTheSixthGeneralAddress()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   Dim form = Ui.Open(Of Form8)(Function(start) start.itinbutton)
                   form.empname.Text = "Sam Smith"
                   form.empchange.Value = Picked
                   form.empnotes.Text = "Flies in on Monday"
                   SendAndConfirm(form, form.hrpass, form.sendbutton)
               End Sub)
        Dim sent = Mail.Received().Single()
        Assert.Equal("New Hire Update Notification - (Sam Smith)", sent.Header("Subject"))
        ' Take(5) drops only the sixth general address. The other five, all six finance addresses
        ' and both PII addresses follow in saved order.
        Assert.Equal(Mail.General.Take(5).Concat(Mail.Finance).Concat(Mail.Pii), sent.List("To"))
        Assert.Equal({"group@hr.example"}, sent.List("Cc"))
        AssertBody(sent, "Name: Sam Smith", "Start Date: " & CStr(Picked), "Notes: Flies in on Monday")
    End Sub

    <Fact>
    Sub EverySendingFormShowsTheRepAndABlankDateUntilOneIsPicked()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   ' Each of the five sending forms must show the saved rep name (settings box 2)
                   ' in its HRName label. Its date picker must start in Custom format with a
                   ' one-space pattern, so it shows nothing, and must switch to Short once a value
                   ' is assigned.
                   For Each pair In SendingForms
                       ' Opening as the base Form type works only because the click hides the
                       ' start window and the previous form was closed, which leaves exactly one
                       ' visible form.
                       Dim form = Ui.Open(Of Form)(pair.Key)
                       Assert.Equal("Rep: Pat Rep", form.Controls.Find("HRName", True).Single().Text)
                       Dim picker = DirectCast(pair.Value(form)(0), DateTimePicker)
                       Assert.Equal(DateTimePickerFormat.Custom, picker.Format)
                       Assert.Equal(" ", picker.CustomFormat)
                       picker.Value = Picked
                       Assert.Equal(DateTimePickerFormat.Short, picker.Format)
                       form.Close()
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub BlankSettingsAndBlankCopyBoxesAreSkipped()
        Ui.Run(Sub()
                   ' Blanks are saved in place of one general, one finance and one PII address.
                   ' The send must skip those empty recipients.
                   Mail.SaveSettings("general2@hr.example", "finance6@hr.example", "pii1@hr.example")
                   Dim form = Ui.Open(Of Form4)(Function(start) start.pcbutton)
                   form.empname.Text = "Sam Smith"
                   ' Only the supervisor box and the third extra copy box are filled; the other
                   ' three copy boxes stay empty.
                   form.empsuper.Text = "boss@corp.example"
                   form.empadd3.Text = "desk@corp.example"
                   SendAndConfirm(form, form.hrpass, form.sendbutton)
               End Sub)
        Dim sent = Mail.Received().Single()
        ' Except keeps the order of the first sequence, so the expected To list is the full saved
        ' order minus the three blanked addresses.
        Dim expected = Mail.General.Concat(Mail.Finance).Concat(Mail.Pii).Except({"general2@hr.example", "finance6@hr.example", "pii1@hr.example"})
        Assert.Equal(expected, sent.List("To"))
        ' The group address comes first, then the two filled boxes in box order, with nothing
        ' added for the empty ones.
        Assert.Equal({"group@hr.example", "boss@corp.example", "desk@corp.example"}, sent.List("Cc"))
    End Sub

    <Fact>
    Sub ADateNeverPickedAndNoReasonCodeAreSentBlank()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   ' No field is filled in, so every date picker stays unpicked and the separation
                   ' reason code stays unselected.
                   For Each pair In SendingForms
                       Dim form = Ui.Open(Of Form)(pair.Key)
                       Dim controls = pair.Value(form)
                       SendAndConfirm(form, DirectCast(controls(1), TextBox), controls(2))
                   Next
               End Sub)
        Dim sent = Mail.Received()
        ' Five forms give seven messages because separation and temp hire each send two. The
        ' indices below assume the dictionary yields entries in the order they were added: 0–1
        ' separation, 2 personnel change, 3 finance, 4–5 temp hire, 6 itinerary.
        Assert.Equal(7, sent.Count)
        ' A label wrapped in <br> with nothing after it matches only an empty value. These checks
        ' show that a never-picked date and an unset reason code go out blank.
        AssertBody(sent(0), "Separation Date: ", "Reason Code: ")
        AssertBody(sent(1), "Separation Date: ", "Reason Code: ")
        AssertBody(sent(2), "Effective Date: ")
        AssertBody(sent(3), "Effective Date: ")
        AssertBody(sent(4), "Start Date: ")
        AssertBody(sent(5), "Start Date: ")
        AssertBody(sent(6), "Start Date: ")
    End Sub

    <Fact>
    Sub RefusedPasswordShowsTheErrorKeepsThePasswordAndSendsNothingFurther()
        Ui.Run(Sub()
                   Mail.SaveSettings()
                   For Each pair In SendingForms
                       Dim form = Ui.Open(Of Form)(pair.Key)
                       Dim controls = pair.Value(form)
                       ' Per the SendingForms entries, controls(1) is the password box and
                       ' controls(2) the send button.
                       controls(1).Text = "wrong"
                       ' ClickAndConfirm returns the title of the modal box it closed. A refused
                       ' password must give Error and must stay in the box.
                       Assert.Equal("Error", Ui.ClickAndConfirm(controls(2)))
                       Assert.Equal("wrong", controls(1).Text)
                       form.Close()
                   Next
                   Dim settings = Ui.Open(Of Form7)(Function(start) start.setbutton)
                   settings.hrpass.Text = "wrong"
                   Assert.Equal("Error", Ui.ClickAndConfirm(settings.Button2))
                   Assert.Equal("wrong", settings.hrpass.Text)
                   settings.Close()
               End Sub)
        ' Received reports only files that no earlier call returned, so an empty list means no
        ' message reached the folder during this test.
        Assert.Empty(Mail.Received())
    End Sub
End Class
