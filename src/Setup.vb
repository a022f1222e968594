''' <summary>
''' The patient's profile as MainForm reads it: the doctor to call or write to, and the basal
''' schedules to choose from.
''' </summary>
Public Class Setup

    Public Class DoctorInfo
        Public FName As String
        Public LName As String
        Public EmPhone As String
        Public Email As String
    End Class

    Public Class PersonalInfo
    End Class

    Public Class Schedule
        ' The name of the schedule that is current at start and on waking.
        Public DefaultSchedule As String
        ' Schedule name -> basal rate in units/hour.
        Public Schedules As New Hashtable
    End Class

End Class
