' Simulates an insulin pump's handheld screen: meal bolus dosing, basal schedule changes, sleep
' mode, emergency calls, messages to the doctor with a levels graph, and a timed notification.
' InitializeData must run once after construction and before the user acts, because it stores the
' Setup and Setup2 values that every handler reads and sets Initialized. Screens are panels
' stacked at the origin, and ShowPanel brings the wanted one to the front. The form menu is parked
' in Backup by HideMenu and restored by ShowMenu, so only the emergency, message and
' graph-from-message screens show it. The carbs text box drives the dose labels and the Deliver
' and Down buttons through its TextChanged handler.
Option Explicit On 

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the levels graph in code and adds it to the form's controls, so it exists before
    ''' ShowGraph moves, sizes and redraws it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        LevelsGraph = New Graph
        LevelsGraph.Location = New Point(50, 50)
        LevelsGraph.Visible = True
        Me.Controls.Add(LevelsGraph)

    End Sub

    ''' <summary>
    ''' HideMenu copies Menu here and ShowMenu copies it back, so HideMenu should only run while the
    ''' menu is showing. A second call in a row would copy Nothing into Backup.
    ''' </summary>
    Public Backup As System.Windows.Forms.Menu
    Private LevelsGraph As Graph

    ''' <summary>
    ''' Top / Bottom is the insulin units per gram of carbs. VB's / is floating division, so Top 1
    ''' and Bottom 10 give 45 grams -&gt; 4.5 units.
    ''' </summary>
    Public BolusRatio As Setup2.BolusFormula
    Public Levels As Setup2.LevelInfo
    Public TargetResponses, TolerableResponses As Setup2.Responses

    ''' <summary>
    ''' DailySchedule.Schedules maps each schedule name to its basal rate. DefaultSchedule names the
    ''' schedule used at start and on waking.
    ''' </summary>
    Public DoctorsInfo As Setup.DoctorInfo
    Public PersonalInfo1 As Setup.PersonalInfo
    Public DailySchedule As Setup.Schedule

    Public Setup As Setup2

    ''' <summary>
    ''' Stays False until InitializeData finishes, so tbxCarbs_TextChanged returns early when the
    ''' designer sets the carbs text before BolusRatio exists.
    ''' </summary>
    Public Initialized As Boolean = False
    ''' <summary>
    ''' Always a schedule name, that is a key of DailySchedule.Schedules. The Done button on the
    ''' schedule panel changes it and Awake resets it to the default.
    ''' </summary>
    Public CurrentSchedule As String

    ''' <summary>
    ''' The parameters are ByRef but only read. Each one is stored in the field that the handlers
    ''' use afterwards.
    ''' </summary>
    Sub InitializeData(ByRef Doc As Setup.DoctorInfo, ByRef Pers As Setup.PersonalInfo, ByRef Sched As Setup.Schedule, ByRef BR As Setup2.BolusFormula, ByRef Lev As Setup2.LevelInfo, ByRef ToR As Setup2.Responses, ByRef TaR As Setup2.Responses, ByRef SetupTwo As Setup2)
        BolusRatio = BR
        Levels = Lev
        TargetResponses = TaR
        TolerableResponses = ToR
        DoctorsInfo = Doc
        PersonalInfo1 = Pers
        DailySchedule = Sched
        Setup = SetupTwo

        CurrentSchedule = DailySchedule.DefaultSchedule
        ' The message screen shows the doctor's address also when Send this Graph opens it.
        tbxMessageEmail.Text = DoctorsInfo.Email
        ' Adds each schedule name to the list box in the dictionary's key order. SelectedItem is
        ' later compared with CurrentSchedule and used as a lookup key.
        Dim ScheduleNames As System.Collections.IEnumerator = DailySchedule.Schedules.Keys.GetEnumerator
        While ScheduleNames.MoveNext
            lbxSchedules.Items.Add(ScheduleNames.Current)
        End While

        ' Must be set before the handler call below, or that call would exit at once.
        Initialized = True
        ' The designer's 40 was set before Initialized, so run the handler once to set the dose and buttons for it.
        tbxCarbs_TextChanged(tbxCarbs, EventArgs.Empty)

        ' The home screen starts without a menu, and Backup now holds the designer's menu for
        ' ShowMenu.
        HideMenu()
    End Sub

    ''' <summary>
    ''' Panels are never hidden here. The new one is drawn over the previous one, which stays
    ''' visible underneath.
    ''' </summary>
    Private Sub ShowPanel(ByRef Pan As Panel)
        'move panel into visible area, show it
        Pan.Location = New Point(0, 0)
        Pan.Show()
        Pan.BringToFront()
    End Sub

    Private Sub HidePanel(ByRef Pan As Panel)
        'Hide the panel and send it to the back
        Pan.Hide()
        Pan.SendToBack()
    End Sub


    Private Sub ShowMenu()
        Menu = Backup
    End Sub

    Private Sub HideMenu()
        'make sure you backup any modified menu
        Backup = Menu
        Menu = Nothing
    End Sub

    'event handlers for panel buttons/controls

    '''MAIN MENU MEAL FORM
    'Meal Form section
    Private Sub btnEatMeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEatMeal.Click
        'don't have access to database, so just use 40
        'set label as well
        'show meal controls
        ' Index 0 is "Other", the first meal type in the designer list.
        cbxMealType.SelectedIndex = 0

        ' With Top 1 and Bottom 10 this shows "4 units". These labels are set directly because
        ' assigning 40 to text that already reads 40 raises no TextChanged.
        lblDose.Text = 40 * (BolusRatio.Top / BolusRatio.Bottom) & " units"
        lblDoseLong.Text = 40 & " " & " grams of carbs times " & BolusRatio.Top & " / " & BolusRatio.Bottom
        ' Assigning a new value raises TextChanged, which recomputes the labels and sets the
        ' Deliver and Down button states. Text that is 40 already has them set for it since InitializeData.
        tbxCarbs.Text = 40

        ' The panel is shown first, because a control on a hidden panel cannot take focus.
        ShowPanel(pnlEatMeal)
        tbxCarbs.Focus()
    End Sub
    ''' <summary>
    ''' Shared by the meal and schedule panels. It returns home without applying the carbs or the
    ''' schedule selection.
    ''' </summary>
    Private Sub btnMealCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMealCancel.Click, btnSchedCancel.Click
        'show main screen
        ShowPanel(pnlHome)
    End Sub


    ''' <summary>
    ''' Only digits and control keys such as backspace reach the box. Pasted non-numeric text still
    ''' gets in and is reset to 0 by the TextChanged parse.
    ''' </summary>
    Private Sub tbxCarbs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbxCarbs.KeyPress
        If (Char.IsDigit(e.KeyChar) = False) And (Char.IsControl(e.KeyChar) = False) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Up and Down mirror the buttons. Down is guarded by btnCarbsDown.Enabled, which TextChanged
    ''' turns off at 0, so the count never goes below zero. Enter starts the keyboard chain carbs
    ''' -&gt; meal type -&gt; Deliver.
    ''' </summary>
    Private Sub tbxCarbs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxCarbs.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                tbxCarbs.Text = Integer.Parse(tbxCarbs.Text) + 1
            Case Keys.Down
                If btnCarbsDown.Enabled Then tbxCarbs.Text = Integer.Parse(tbxCarbs.Text) - 1
            Case Keys.Enter
                cbxMealType.Focus()
        End Select
    End Sub

    Private Sub btnCarbsUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCarbsUp.Click
        tbxCarbs.Text = Integer.Parse(tbxCarbs.Text) + 1
    End Sub

    ''' <summary>
    ''' Only clickable while the count is above 0, because TextChanged disables the button at 0.
    ''' </summary>
    Private Sub btnCarbsDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCarbsDown.Click
        tbxCarbs.Text = Integer.Parse(tbxCarbs.Text) - 1
    End Sub

    ''' <summary>
    ''' Every change to the carbs text passes through here, including the changes made by this
    ''' handler, which re-enter it.
    ''' </summary>
    Private Sub tbxCarbs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCarbs.TextChanged
        If Initialized = False Then Exit Sub
        ' Writing "0" raises this handler again for the 0. SelectAll then lets the next digit
        ' typed replace the 0 instead of following it.
        If tbxCarbs.Text = "" Then
            tbxCarbs.Text = "0"
            tbxCarbs.SelectAll()
            btnCarbsDown.Enabled = False
            btnDeliver.Enabled = False
        End If

        Dim CarbAmount As Integer = 0
        ' Parse fails on text beyond Integer range, such as "99999999999". The text then becomes
        ' "0", which re-enters with a valid value.
        Try
            CarbAmount = Integer.Parse(tbxCarbs.Text)
        Catch ex As Exception
            CarbAmount = 0
            tbxCarbs.Text = "0"
        End Try

        ' Only a positive carb count enables Deliver and Down, so a zero dose can't be delivered.
        If CarbAmount > 0 Then
            btnCarbsDown.Enabled = True
            btnDeliver.Enabled = True
        Else
            btnCarbsDown.Enabled = False
            btnDeliver.Enabled = False
        End If

        ' 30 grams with Top 1 and Bottom 15 gives "2 units" and "30 grams of carbs times 1 / 15".
        lblDose.Text = CarbAmount * (BolusRatio.Top / BolusRatio.Bottom) & " units"
        lblDoseLong.Text = CarbAmount & " grams of carbs times " & BolusRatio.Top & " / " & BolusRatio.Bottom
    End Sub

    ''' <summary>
    ''' Recomputes the dose from the text, not from lblDose. OK reports delivery and returns home,
    ''' while Cancel leaves the meal panel open for editing.
    ''' </summary>
    Private Sub BtnDeliver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeliver.Click
        Dim CarbAmount As Integer = Integer.Parse(tbxCarbs.Text)
        Dim MsgStr As String

        MsgStr = "Deliver " & CarbAmount * (BolusRatio.Top / BolusRatio.Bottom) & " units of Insulin" & vbCrLf
        MsgStr = MsgStr & "for " & CarbAmount & " grams of carbohydrates?"

        If MsgBox(MsgStr, MsgBoxStyle.OKCancel, "Confirm Insulin Delivery") = MsgBoxResult.Ok Then
            MsgBox(CarbAmount * (BolusRatio.Top / BolusRatio.Bottom) & " units of insulin have been delivered.")
            ShowPanel(pnlHome)
        End If
    End Sub
    ''' <summary>
    ''' Enter here ends the keyboard chain by moving focus to Deliver, so pressing Enter again
    ''' delivers.
    ''' </summary>
    Private Sub cbxMealType_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbxMealType.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnDeliver.Focus()
        End If
    End Sub

    '''main menu buttons
    'change schedule button
    Private Sub btnChangeSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeSchedule.Click
        lbxSchedules.SelectedItem = CurrentSchedule
        ' A schedule selected already, as after a change, raises no SelectedIndexChanged.
        lbxSchedules_SelectedIndexChanged(lbxSchedules, EventArgs.Empty)
        ' Reads the rate of the preselected schedule by using the list item as the dictionary key.
        lblCurrentRate.Text = DailySchedule.Schedules.Item(lbxSchedules.SelectedItem) & " units/hour"

        ShowPanel(pnlSchedule)
    End Sub
    'done button
    Private Sub btnSchedDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSchedDone.Click
        ' With no selection there is nothing to apply.
        If lbxSchedules.SelectedIndex = -1 Then Exit Sub

        Dim msgresult As MsgBoxResult
        msgresult = MsgBox("Apply this schedule: " & vbCrLf & "New Schedule: " & lbxSchedules.SelectedItem & vbCrLf & "New Basal Rate: " & DailySchedule.Schedules.Item(lbxSchedules.SelectedItem), MsgBoxStyle.YesNoCancel, "Confirm Schedule Change")
        ' Only Yes applies the change. No and Cancel both keep the schedule panel open with its
        ' selection.
        If msgresult = MsgBoxResult.Yes Then
            CurrentSchedule = lbxSchedules.SelectedItem
            ShowPanel(pnlHome)
        End If

    End Sub

    ''' <summary>
    ''' The panel has three states. With no selection, Done is off. With the current schedule
    ''' selected, the new-rate labels are hidden and Done is off because nothing would change. With
    ''' any other schedule, its rate is shown and Done is on.
    ''' </summary>
    Private Sub lbxSchedules_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbxSchedules.SelectedIndexChanged
        If lbxSchedules.SelectedIndex = -1 Then
            btnSchedDone.Enabled = False
        ElseIf lbxSchedules.SelectedItem = CurrentSchedule Then
            lblNewRate.Visible = False
            lblNewRateTitle.Visible = False
            btnSchedDone.Enabled = False
        Else
            lblNewRate.Visible = True
            lblNewRateTitle.Visible = True
            lblNewRate.Text = DailySchedule.Schedules.Item(lbxSchedules.SelectedItem) & " units/hour"
            btnSchedDone.Enabled = True
        End If
    End Sub

    'sleep button
    Private Sub btnSleep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSleep.Click
        ' Shows the sleep panel without changing CurrentSchedule. Awake later resets it to the
        ' default whatever was active before.
        ShowPanel(pnlSleep)
    End Sub
    'awake button
    Private Sub btnAwake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAwake.Click
        MsgBox("Waking up... switching to default schedule.")
        CurrentSchedule = DailySchedule.DefaultSchedule
        ShowPanel(pnlHome)
    End Sub

    ''advanced menu buttons
    'corrective dose button
    Private Sub btnCorrectiveDose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrectiveDose.Click
        MsgBox("Currently Unsupported")
    End Sub

    ''also the main menu
    'view my levels button
    'ShowGraph is separate because it is also called when attaching or viewing a graph for a message
    Private Sub ShowGraph()
        ' The graph is a direct child of the form, like the panels. ShowGraph must follow
        ' ShowPanel(pnlGraph) so that BringToFront puts the graph above that panel.
        LevelsGraph.Size = New System.Drawing.Size(220, 180)
        LevelsGraph.Location = New Point(10, 70)

        LevelsGraph.Font = New Font("Tahoma", 8, FontStyle.Regular)
        LevelsGraph.Show()
        LevelsGraph.BringToFront()
        LevelsGraph.DrawWeekly()
    End Sub

    Private Sub btnViewLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewLevel.Click
        ' The button's text doubles as a mode flag: "Done" means the graph was opened from home
        ' and "Cancel" means from the message screen. btnLevelsDone_Click branches on it.
        btnLevelsDone.Text = "Done"
        ShowPanel(pnlGraph)
        ShowGraph()
    End Sub

    Private Sub cbxLevelView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxLevelView.SelectedIndexChanged
        ' Every view choice redraws the weekly graph.
        LevelsGraph.DrawWeekly()
    End Sub

    'done button
    Private Sub btnLevelsDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLevelsDone.Click
        ' The graph control isn't hidden here. The panel shown next covers it. The Cancel path
        ' restores the menu that btnAttach or btnViewGraph hid.
        If btnLevelsDone.Text = "Done" Then
            ShowPanel(pnlHome)
        Else
            ShowMenu()
            ShowPanel(pnlSendMessage)
        End If
    End Sub
    'enable screen
    Private Sub btnSendGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendGraph.Click
        'to message screen
        btnAttach.Text = "Detach Graph"
        ' The message panel opens with a graph already attached and keeps whatever email, subject
        ' and body it last held.
        btnViewGraph.Visible = True
        ShowPanel(pnlSendMessage)
        ShowMenu()
    End Sub

    'emergency call button
    Private Sub btnEmergency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmergency.Click
        ' The menu is restored before the panel is shown. Each way out of the emergency panel
        ' hides it again.
        ShowMenu()
        ShowPanel(pnlEmergency)
    End Sub

    'EMERGENCY CALL SECTION
    Private Sub btnCallCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallCancel.Click
        ShowPanel(pnlHome)
        HideMenu()
    End Sub

    ''' <summary>
    ''' Call is enabled only while a number has been typed.
    ''' </summary>
    Private Sub tbxPhone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxPhone.TextChanged
        If tbxPhone.Text.Length > 0 Then
            btnCall.Enabled = True
        Else
            btnCall.Enabled = False
        End If
    End Sub

    Private Sub btnCallDoctor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallDoctor.Click
        MsgBox("Calling " & DoctorsInfo.FName & " " & DoctorsInfo.LName & vbCrLf & "at " & DoctorsInfo.EmPhone, , "Dialing")
        ShowPanel(pnlHome)
        HideMenu()
    End Sub

    Private Sub btnCall911_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCall911.Click
        MsgBox("Calling 911", , "Dialing")
        ShowPanel(pnlHome)
        HideMenu()
    End Sub

    Private Sub btnCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCall.Click
        'MP ONLY:
        If tbxPhone.Text = "test" Then
            MsgBox("Beginning Notification Test")
            tmrNotify.Enabled = True
        Else
            MsgBox("Calling " & tbxPhone.Text, , "Dialing")
            ShowPanel(pnlHome)
            HideMenu()

        End If
        
    End Sub

    'SEND MESSAGE SECTION
    Private Sub btnMessageCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMessageCancel.Click
        'get backup menu, go back to start
        HideMenu()
        ShowPanel(pnlHome)
    End Sub

    ''' <summary>
    ''' Resets the message to a blank one addressed to the doctor, with no graph attached, so View
    ''' Graph is hidden.
    ''' </summary>
    Private Sub btnSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMessage.Click
        tbxMessageEmail.Text = DoctorsInfo.Email
        tbxMessageSubject.Text = ""
        tbxMessageBody.Text = ""
        tbxMessageSubject.Focus()
        btnAttach.Text = "Attach Graph"
        btnViewGraph.Visible = False

        ShowPanel(pnlSendMessage)
        ShowMenu()

    End Sub
    Private Sub btnMessageSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMessageSend.Click
        Dim msgresult As MsgBoxResult
        ' Sending is only simulated. Yes clears the subject and body for another message to the
        ' same address, and No resets the form and goes home.
        msgresult = MsgBox("Your message to" & vbCrLf & tbxMessageEmail.Text & " has been sent.  Would you like to send another?", MsgBoxStyle.YesNo, "Message Sent")
        If msgresult = MsgBoxResult.Yes Then
            tbxMessageSubject.Text = ""
            tbxMessageBody.Text = ""
            tbxMessageSubject.Focus()
            btnMessageSend.Enabled = False
        Else
            tbxMessageEmail.Text = DoctorsInfo.Email
            tbxMessageSubject.Text = ""
            tbxMessageBody.Text = ""

            tbxMessageSubject.Focus()
            HideMenu()
            ShowPanel(pnlHome)
        End If
    End Sub
    Private Sub tbxMessageBody_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxMessageBody.TextChanged, tbxMessageSubject.TextChanged
        ' In VB a String compared with Nothing is treated as "", so an empty box counts as
        ' Nothing. Send needs both the subject and the body filled.
        If tbxMessageBody.Text <> Nothing And tbxMessageSubject.Text <> Nothing Then
            btnMessageSend.Enabled = True
        Else
            btnMessageSend.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles on the button text. "Attach Graph" opens the graph in Cancel mode without the menu,
    ''' and any other text detaches the graph by hiding View Graph.
    ''' </summary>
    Private Sub btnAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttach.Click
        If btnAttach.Text = "Attach Graph" Then
            btnLevelsDone.Text = "Cancel"
            ShowPanel(pnlGraph)
            HideMenu()
            ShowGraph()
        Else
            btnViewGraph.Hide()
            btnAttach.Text = "Attach Graph"
        End If
    End Sub
    Private Sub btnViewGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewGraph.Click
        btnLevelsDone.Text = "Cancel"
        ShowPanel(pnlGraph)
        HideMenu()
        ShowGraph()
    End Sub

    ''' <summary>
    ''' Fires once. It plays the sound, shows the notification, stops itself and starts tmrEnable,
    ''' which enables the notification's buttons on its own tick.
    ''' </summary>
    Private Sub tmrNotify_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrNotify.Tick
        sndPlease.Play()
        ShowPanel(pnlNotify)
        tmrNotify.Enabled = False
        tmrEnable.Enabled = True
    End Sub

    Private Sub btnIgnore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIgnore.Click
        ' Hiding only this panel reveals whichever panel was showing beneath it.
        pnlNotify.Hide()
    End Sub

    Private Sub btnNotify1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotify1.Click
        ' The schedule screen's current rate and selection are set by Change My Schedule.
        btnChangeSchedule_Click(sender, e)
    End Sub
    Private Sub btnNotify2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotify2.Click
        ' Unlike btnEatMeal, this skips resetting the carbs and meal type, so the last values stay
        ' on the panel.
        ShowPanel(pnlEatMeal)
    End Sub

    ''' <summary>
    ''' One-shot. It enables the three notification buttons and stops itself until tmrNotify_Tick
    ''' starts it again.
    ''' </summary>
    Private Sub tmrEnable_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrEnable.Tick
        btnNotify1.Enabled = True
        btnNotify2.Enabled = True
        btnIgnore.Enabled = True
        tmrEnable.Enabled = False
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        MsgBox("Currently Unsupported")
    End Sub

    Private Sub btnAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjust.Click
        MsgBox("Currently Unsupported")
    End Sub

    Private Sub btnStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatus.Click
        MsgBox("Currently Unsupported")
    End Sub


End Class
