''' <summary>
''' Each job of the home screen, run on MainForm as Sub Main starts it from the settings
''' (Top 1, Bottom 10; schedules Weekday 0.8 by default, Weekend 0.7, Exercise 0.5).
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' The profile's formula is grams times 1 / 10, so the meal screen opens at 4 units, which is
    ''' 40 grams; one press of the up button makes 41 grams and 4.1 units.
    ''' </summary>
    <Fact>
    Public Sub EatAMealDoseFollowsTheAmountAndDeliverGoesHome()
        Using Home As MainForm = UI.StartHome()
            Home.btnEatMeal.PerformClick()
            Assert.Same(Home.pnlEatMeal, UI.Front(Home))
            Assert.Equal("4 units", Home.lblDose.Text)
            Assert.True(Home.btnDeliver.Enabled)
            Home.btnCarbsUp.PerformClick()
            Assert.Equal("4.1 units", Home.lblDose.Text)
            Assert.Equal("41 grams of carbs times 1 / 10", Home.lblDoseLong.Text)
            ' The Down key in the box and the down button together take the amount from 41 down to
            ' 39.
            UI.Press(Home.tbxCarbs, Keys.Down)
            Home.btnCarbsDown.PerformClick()
            Assert.Equal("39", Home.tbxCarbs.Text)

            ' Cancelled, the dose is not delivered and the meal screen stays.
            Dim Said = UI.Answering(Sub() Home.btnDeliver.PerformClick(), "Cancel")
            ' The question quotes the dose worked out from 39 grams: 39 × 1 / 10 = 3.9 units.
            Assert.Equal({"Deliver 3.9 units of Insulin" & vbCrLf & "for 39 grams of carbohydrates?"}, Said)
            Assert.Same(Home.pnlEatMeal, UI.Front(Home))

            ' Confirmed, two boxes open in turn, the question and then the notice, so the notice
            ' is Said(1); after it the home screen is in front.
            Said = UI.Answering(Sub() Home.btnDeliver.PerformClick(), "OK", "OK")
            Assert.Equal("3.9 units of insulin have been delivered.", Said(1))
            Assert.Same(Home.pnlHome, UI.Front(Home))
        End Using
    End Sub

    <Fact>
    Public Sub CarbsTakeDigitsOnlyAndAnEmptyAmountIsZero()
        Using Home As MainForm = UI.StartHome()
            Home.btnEatMeal.PerformClick()
            Home.tbxCarbs.SelectAll()
            ' The x is dropped as a keystroke, so the box keeps 65 grams and the dose is 65 × 1 /
            ' 10 = 6.5 units.
            UI.Type(Home.tbxCarbs, "6x5")
            Assert.Equal("65", Home.tbxCarbs.Text)
            Assert.Equal("6.5 units", Home.lblDose.Text)

            Home.tbxCarbs.SelectAll()
            ' Deleting the whole amount leaves an empty box, which shows as 0 and gives a 0 dose;
            ' with nothing to deliver and no lower amount, Deliver and the down button turn off.
            UI.Type(Home.tbxCarbs, vbBack)
            Assert.Equal("0", Home.tbxCarbs.Text)
            Assert.Equal("0 units", Home.lblDose.Text)
            Assert.False(Home.btnDeliver.Enabled)
            Assert.False(Home.btnCarbsDown.Enabled)

            ' The 0 is selected, so the next digit replaces it.
            UI.Type(Home.tbxCarbs, "7")
            ' Any amount above zero turns Deliver back on.
            Assert.Equal("7", Home.tbxCarbs.Text)
            Assert.True(Home.btnDeliver.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeMyScheduleAppliesOnlyWhenConfirmed()
        Using Home As MainForm = UI.StartHome()
            Home.btnChangeSchedule.PerformClick()
            Assert.Same(Home.pnlSchedule, UI.Front(Home))
            ' The current rate is the default schedule's, Weekday at 0.8, and Done stays off until
            ' another schedule is chosen.
            Assert.Equal("0.8 units/hour", Home.lblCurrentRate.Text)
            Assert.False(Home.btnSchedDone.Enabled)

            ' Choosing Weekend shows its rate beside the current one; answering No to the question
            ' leaves Weekday current.
            Home.lbxSchedules.SelectedItem = "Weekend"
            Assert.True(Home.lblNewRate.Visible)
            Assert.Equal("0.7 units/hour", Home.lblNewRate.Text)
            Dim Said = UI.Answering(Sub() Home.btnSchedDone.PerformClick(), "No")
            Assert.Equal({"Apply this schedule: " & vbCrLf & "New Schedule: Weekend" & vbCrLf & "New Basal Rate: 0.7"}, Said)
            Assert.Equal("Weekday", Home.CurrentSchedule)

            ' Cancelled and reopened, the screen again shows the Weekday rate, so the refused
            ' choice left nothing behind.
            Home.btnSchedCancel.PerformClick()
            Home.btnChangeSchedule.PerformClick()
            Assert.Equal("0.8 units/hour", Home.lblCurrentRate.Text)
            Home.lbxSchedules.SelectedItem = "Weekend"
            ' Yes applies Weekend and takes the user home.
            UI.Answering(Sub() Home.btnSchedDone.PerformClick(), "Yes")
            Assert.Equal("Weekend", Home.CurrentSchedule)
            Assert.Same(Home.pnlHome, UI.Front(Home))

            ' Opened again, the applied schedule is the current one and cannot be applied twice.
            Home.btnChangeSchedule.PerformClick()
            Assert.Equal("0.7 units/hour", Home.lblCurrentRate.Text)
            Assert.False(Home.lblNewRate.Visible)
            Assert.False(Home.btnSchedDone.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AwakeGoesBackToTheDefaultSchedule()
        Using Home As MainForm = UI.StartHome()
            Home.btnChangeSchedule.PerformClick()
            Home.lbxSchedules.SelectedItem = "Exercise"
            UI.Answering(Sub() Home.btnSchedDone.PerformClick(), "Yes")

            ' Waking sets the schedule back to DefaultSchedule from the settings, Weekday, not the
            ' Exercise schedule applied before sleeping.
            Home.btnSleep.PerformClick()
            Assert.Same(Home.pnlSleep, UI.Front(Home))
            Dim Said = UI.Answering(Sub() Home.btnAwake.PerformClick(), "OK")
            Assert.Equal({"Waking up... switching to default schedule."}, Said)
            Assert.Same(Home.pnlHome, UI.Front(Home))
            Assert.Equal("Weekday", Home.CurrentSchedule)
        End Using
    End Sub

    <Fact>
    Public Sub ViewMyLevelsShowsTheGraphUntilDone()
        Using Home As MainForm = UI.StartHome()
            ' As a user would, the tab holding the button is selected before the button is
            ' pressed.
            Home.TabControl1.SelectedTab = Home.tbpRest
            Home.btnViewLevel.PerformClick()
            Assert.Same(Home.pnlGraph, UI.Front(Home))
            Dim Chart As Graph = Home.Controls.OfType(Of Graph)().Single()
            ' Controls(0) is the front of the form's z-order, so the chart lies over the panels
            ' rather than hidden under one; its bounds put it at 10, 70, 220 wide and 180 high.
            Assert.Same(Chart, Home.Controls(0))
            Assert.Equal(New Drawing.Rectangle(10, 70, 220, 180), Chart.Bounds)

            ' Each drawing places the readings anew.
            Application.DoEvents()
            ' DoEvents lets the chart paint before its pixels are copied from the screen; choosing
            ' the second view must then change those pixels.
            Dim Before As Drawing.Bitmap = UI.Shot(Chart)
            Home.cbxLevelView.SelectedIndex = 1
            Assert.NotEqual(Pixels(Before), Pixels(UI.Shot(Chart)))

            Home.btnLevelsDone.PerformClick()
            Assert.Same(Home.pnlHome, UI.Front(Home))
        End Using
    End Sub

    <Fact>
    Public Sub SendThisGraphAttachesItToAMessageToTheDoctor()
        Using Home As MainForm = UI.StartHome()
            Home.TabControl1.SelectedTab = Home.tbpRest
            Home.btnViewLevel.PerformClick()
            ' Reached from the graph screen, the message opens with the graph attached: the button
            ' offers to detach it, View Graph shows, and the address is the doctor's from the
            ' settings.
            Home.btnSendGraph.PerformClick()
            Assert.Same(Home.pnlSendMessage, UI.Front(Home))
            Assert.Equal("Detach Graph", Home.btnAttach.Text)
            Assert.True(Home.btnViewGraph.Visible)
            Assert.Equal("jane.doe@example.com", Home.tbxMessageEmail.Text)

            ' Detaching hides View Graph and turns the button back to Attach.
            Home.btnAttach.PerformClick()
            Assert.False(Home.btnViewGraph.Visible)
            Assert.Equal("Attach Graph", Home.btnAttach.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SendMessageNeedsSubjectAndBodyAndMaySendAnother()
        Using Home As MainForm = UI.StartHome()
            Home.TabControl1.SelectedTab = Home.tbpRest
            Home.btnSendMessage.PerformClick()
            Assert.Same(Home.pnlSendMessage, UI.Front(Home))
            ' The message screen brings a menu of its own; it is null again once the user is back
            ' home.
            Assert.NotNull(Home.Menu)
            Assert.Equal("jane.doe@example.com", Home.tbxMessageEmail.Text)
            Home.tbxMessageSubject.Text = "Levels"
            ' Send needs both subject and body: a subject alone leaves it off.
            Assert.False(Home.btnMessageSend.Enabled)
            Home.tbxMessageBody.Text = "High after lunch."
            Assert.True(Home.btnMessageSend.Enabled)

            ' Yes to sending another keeps the message screen and clears both fields, so Send is
            ' off until they are filled again.
            Dim Said = UI.Answering(Sub() Home.btnMessageSend.PerformClick(), "Yes")
            Assert.Equal({"Your message to" & vbCrLf & "jane.doe@example.com has been sent.  Would you like to send another?"}, Said)
            Assert.Same(Home.pnlSendMessage, UI.Front(Home))
            Assert.Equal("", Home.tbxMessageSubject.Text & Home.tbxMessageBody.Text)
            Assert.False(Home.btnMessageSend.Enabled)

            Home.tbxMessageSubject.Text = "Again"
            Home.tbxMessageBody.Text = "Still high."
            ' No goes home.
            UI.Answering(Sub() Home.btnMessageSend.PerformClick(), "No")
            Assert.Same(Home.pnlHome, UI.Front(Home))
            Assert.Null(Home.Menu)
        End Using
    End Sub

    <Fact>
    Public Sub AttachGraphShowsTheGraphAndCancelGoesBackToTheMessage()
        Using Home As MainForm = UI.StartHome()
            Home.TabControl1.SelectedTab = Home.tbpRest
            Home.btnSendMessage.PerformClick()
            ' With no graph attached, Attach opens the graph screen; its Done button reads Cancel
            ' and the message menu is removed while it shows.
            Home.btnAttach.PerformClick()
            Assert.Same(Home.pnlGraph, UI.Front(Home))
            Assert.Equal("Cancel", Home.btnLevelsDone.Text)
            Assert.Null(Home.Menu)

            ' Cancelling returns to the message with its menu and attaches nothing, so the button
            ' still reads Attach.
            Home.btnLevelsDone.PerformClick()
            Assert.Same(Home.pnlSendMessage, UI.Front(Home))
            Assert.NotNull(Home.Menu)
            Assert.Equal("Attach Graph", Home.btnAttach.Text)

            Home.btnMessageCancel.PerformClick()
            Assert.Same(Home.pnlHome, UI.Front(Home))
        End Using
    End Sub

    <Fact>
    Public Sub EmergencyCallDialsTheNumberTheDoctorOr911()
        Using Home As MainForm = UI.StartHome()
            Home.TabControl1.SelectedTab = Home.tbpRest
            Home.btnEmergency.PerformClick()
            Assert.Same(Home.pnlEmergency, UI.Front(Home))
            ' Call stays off until the box holds a number.
            Assert.False(Home.btnCall.Enabled)
            Home.tbxPhone.Text = "5551234"
            Assert.Equal({"Calling 5551234"}, UI.Answering(Sub() Home.btnCall.PerformClick(), "OK"))
            Assert.Same(Home.pnlHome, UI.Front(Home))

            Home.btnEmergency.PerformClick()
            ' Call Doctor quotes the doctor's name and phone from the settings; each call, once
            ' its box is answered, goes home.
            Assert.Equal({"Calling Jane Doe" & vbCrLf & "at 555-0100"}, UI.Answering(Sub() Home.btnCallDoctor.PerformClick(), "OK"))
            Assert.Same(Home.pnlHome, UI.Front(Home))

            Home.btnEmergency.PerformClick()
            Assert.Equal({"Calling 911"}, UI.Answering(Sub() Home.btnCall911.PerformClick(), "OK"))
            Assert.Same(Home.pnlHome, UI.Front(Home))
            ' The emergency screen's menu is gone once home.
            Assert.Null(Home.Menu)
        End Using
    End Sub

    <Fact>
    Public Sub NotificationTestAlertsAndOffersItsChoices()
        Using Home As MainForm = UI.StartHome()
            Home.TabControl1.SelectedTab = Home.tbpRest
            Home.btnEmergency.PerformClick()
            Home.tbxPhone.Text = "test"
            ' The word test starts a notification test instead of a call: one box, then tmrNotify
            ' runs while the emergency screen stays in front.
            Assert.Equal({"Beginning Notification Test"}, UI.Answering(Sub() Home.btnCall.PerformClick(), "OK"))
            Assert.True(Home.tmrNotify.Enabled)
            Assert.Same(Home.pnlEmergency, UI.Front(Home))

            ' The test need not wait the minute of the alert or the two seconds before its choices.
            Home.tmrNotify.Interval = 10
            Home.tmrEnable.Interval = 10
            ' When the alert shows, tmrNotify stops, and the three choices stay off until
            ' tmrEnable ticks.
            UI.WaitFor(Function() UI.Front(Home) Is Home.pnlNotify)
            Assert.False(Home.tmrNotify.Enabled)
            Assert.False(Home.btnIgnore.Enabled)
            UI.WaitFor(Function() Home.btnIgnore.Enabled AndAlso Home.btnNotify1.Enabled AndAlso Home.btnNotify2.Enabled)

            ' The first choice opens the schedule screen at the current Weekday rate.
            Home.btnNotify1.PerformClick()
            Assert.Same(Home.pnlSchedule, UI.Front(Home))
            Assert.Equal("0.8 units/hour", Home.lblCurrentRate.Text)

            ' Turning tmrNotify back on raises the alert again; the second choice opens the meal
            ' screen ready to deliver.
            Home.tmrNotify.Enabled = True
            UI.WaitFor(Function() UI.Front(Home) Is Home.pnlNotify)
            Home.btnNotify2.PerformClick()
            Assert.Same(Home.pnlEatMeal, UI.Front(Home))
            Assert.True(Home.btnDeliver.Enabled)

            Home.tmrNotify.Enabled = True
            UI.WaitFor(Function() UI.Front(Home) Is Home.pnlNotify)
            ' Ignore closes the alert and leaves the meal screen that was in front before it.
            Home.btnIgnore.PerformClick()
            Assert.Same(Home.pnlEatMeal, UI.Front(Home))
        End Using
    End Sub

    <Fact>
    Public Sub UnsupportedButtonsSaySo()
        Using Home As MainForm = UI.StartHome()
            Home.TabControl1.SelectedTab = Home.tbpRest
            ' Each of these four buttons opens exactly one box saying it is unsupported.
            For Each b As Button In {Home.btnCorrectiveDose, Home.btnView, Home.btnAdjust, Home.btnStatus}
                Assert.Equal({"Currently Unsupported"}, UI.Answering(Sub() b.PerformClick(), "OK"))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Writes every pixel's ARGB value, column by column, into one string, so two shots compare by
    ''' content rather than as Bitmap references.
    ''' </summary>
    Private Function Pixels(ByVal Bmp As Drawing.Bitmap) As String
        Dim s As New Text.StringBuilder
        For x As Integer = 0 To Bmp.Width - 1
            For y As Integer = 0 To Bmp.Height - 1
                s.Append(Bmp.GetPixel(x, y).ToArgb())
            Next
        Next
        Return s.ToString()
    End Function

End Class
