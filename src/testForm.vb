''' <summary>
''' Hosts a Graph control: it is created with the form, added to the form's controls in the
''' constructor, sized and drawn weekly on load, and redrawn weekly on each click.
''' </summary>
Public Class testForm
    Private LevelsGraph As New Graph

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        Me.Controls.Add(LevelsGraph)

    End Sub

    ''' <summary>
    ''' Only clicks on the form's own surface raise this; clicks landing on the graph or other child
    ''' controls go to those controls instead.
    ''' </summary>
    Private Sub testForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        LevelsGraph.DrawWeekly()
    End Sub

    Private Sub testForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LevelsGraph.Location = New System.Drawing.Point(10, 70)
        LevelsGraph.Size = New System.Drawing.Size(220, 180)
        LevelsGraph.Font = New System.Drawing.Font("Tahoma", 8, System.Drawing.FontStyle.Regular)
        LevelsGraph.Show()
        LevelsGraph.BringToFront()
        LevelsGraph.DrawWeekly()
    End Sub

End Class
