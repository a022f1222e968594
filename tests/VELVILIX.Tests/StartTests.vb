<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks what Program.StartForm builds, for both kinds of start, before any button is pressed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub HomeScreenStartsAloneWithTheSchedulesOfTheSettings()
        Using Home As MainForm = UI.StartHome()
            Assert.Equal(240, Home.ClientSize.Width)
            Assert.Same(Home.pnlHome, UI.Front(Home))
            ' The schedules come from a Hashtable, whose order is not fixed, so the list is sorted
            ' before comparing.
            Assert.Equal(New String() {"Exercise", "Weekday", "Weekend"}, Home.lbxSchedules.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray())
            Assert.Equal("Weekday", Home.CurrentSchedule)
        End Using
    End Sub

    <Fact>
    Public Sub TestFormShowsTheWeeklyGraph()
        Using f As Form = Program.StartForm(New String() {"testForm"})
            Assert.IsType(Of testForm)(f)
            f.Show()
            Application.DoEvents()
            Dim Chart As Graph = f.Controls.OfType(Of Graph)().Single()
            Assert.Equal(New Drawing.Rectangle(10, 70, 220, 180), Chart.Bounds)
            Chart.DrawWeekly()
            ' The target band, 90 to 150 at y=30 to y=90, is green; above and below it is yellow.
            Using Shot As Drawing.Bitmap = UI.Shot(Chart)
                Assert.Equal(Drawing.Color.Lime.ToArgb(), Shot.GetPixel(100, 35).ToArgb())
                Assert.Equal(Drawing.Color.Lime.ToArgb(), Shot.GetPixel(100, 85).ToArgb())
                Assert.Equal(Drawing.Color.Yellow.ToArgb(), Shot.GetPixel(100, 25).ToArgb())
                Assert.Equal(Drawing.Color.Yellow.ToArgb(), Shot.GetPixel(100, 100).ToArgb())
            End Using

            ' The readings, 90 to 150, fall in the target band whatever the chart's height.
            Chart.Height = 120
            Chart.DrawWeekly()
            Using Shot As Drawing.Bitmap = UI.Shot(Chart)
                ' Columns 51, 81, 111, 141, 171 and 201, six in all, are scanned; pixels darker
                ' than 0.25 brightness count as reading dots, and every dot must lie between y=30
                ' and y=93, the band plus three pixels, though the chart is now 120 high instead
                ' of 180.
                For x As Integer = 51 To 201 Step 30
                    Dim Dot As Integer = x
                    Dim Ys = Enumerable.Range(0, 120).Where(Function(y) Shot.GetPixel(Dot, y).GetBrightness() < 0.25).ToList()
                    Assert.NotEmpty(Ys)
                    Assert.InRange(Ys.Min(), 30, 93)
                    Assert.InRange(Ys.Max(), 30, 93)
                Next
            End Using
        End Using
    End Sub

End Class
