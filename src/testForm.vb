Public Class testForm
    Private Test As New Graph

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        Me.Controls.Add(Test)

    End Sub

    ''' <summary>
    ''' Fires only for taps on the grey background; taps landing on the chart panel go to the panel.
    ''' </summary>
    Private Sub testForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Test.DrawWeekly()
    End Sub

    Private Sub testForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Test.Location = New System.Drawing.Point(10, 70)
        Test.Size = New System.Drawing.Size(220, 180)
        Test.Font = New System.Drawing.Font("Tahoma", 8, System.Drawing.FontStyle.Regular)
        Test.Show()
        Test.BringToFront()
        ' Runs after the location, size and font above are set.
        Test.DrawWeekly()
    End Sub

End Class
