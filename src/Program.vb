Module Program

    Sub Main(ByVal args As String())
        Application.Run(StartForm(args))
    End Sub

    ''' <summary>
    ''' The form the program opens: testForm when started with the argument testForm, else the home
    ''' screen with the patient's profile read from the settings (App.config appSettings).
    ''' </summary>
    Function StartForm(ByVal args As String()) As Form
        If args.Length > 0 AndAlso args(0) = "testForm" Then Return New testForm

        Dim Settings As System.Collections.Specialized.NameValueCollection = System.Configuration.ConfigurationManager.AppSettings
        Dim Doc As New Setup.DoctorInfo
        Doc.FName = Settings("DoctorFirstName")
        Doc.LName = Settings("DoctorLastName")
        Doc.EmPhone = Settings("DoctorPhone")
        Doc.Email = Settings("DoctorEmail")

        ' Each key "Schedule.<name>" holds that schedule's basal rate in units/hour.
        Dim Sched As New Setup.Schedule
        Sched.DefaultSchedule = Settings("DefaultSchedule")
        For Each Key As String In Settings.AllKeys
            If Key.StartsWith("Schedule.") Then
                Sched.Schedules.Add(Key.Substring("Schedule.".Length), Double.Parse(Settings(Key), Globalization.CultureInfo.InvariantCulture))
            End If
        Next

        Dim BR As New Setup2.BolusFormula
        BR.Top = Integer.Parse(Settings("BolusTop"))
        BR.Bottom = Integer.Parse(Settings("BolusBottom"))

        Dim Home As New MainForm
        Home.InitializeData(Doc, New Setup.PersonalInfo, Sched, BR, New Setup2.LevelInfo, New Setup2.Responses, New Setup2.Responses, New Setup2)
        Return Home
    End Function

End Module
