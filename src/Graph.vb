Imports System.Drawing.Point
Imports System
Imports System.Windows.Forms
Imports System.data
Imports System.Drawing
Imports System.Drawing.Drawing2D


Public Class Graph
  Inherits Control
  Private Days As String() = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}


  Public Sub DrawWeeklyAxes(ByVal Min As Integer, ByVal Max As Integer)

    Dim g As Graphics = Me.CreateGraphics
    g.Clear(Color.White)
    'draw colors
    g.FillRectangle(Brushes.Lime, 15, 180 - Max, Me.Width - 15, Max - Min)
    ' This ends at 180-Max, directly above the green band.
    g.FillRectangle(Brushes.Yellow, 15, 20, Me.Width - 15, 180 - Max - 20)
    ' This starts at 180-Min, directly below the green band.
    g.FillRectangle(Brushes.Yellow, 15, 180 - Max + (Max - Min), Me.Width - 15, 30)
    ' draw the Y axis
    g.DrawLine(Pens.Gray, 15, 0, 15, Height - 15)
    For i As Integer = 1 To 18
      ' Labels sit at y=180-value: "10" at y=170, "180" at y=0.
      g.DrawString(10 * i, Me.Font, Brushes.Black, 0, 180 - 10 * i)
    Next
    ' draw the X axis
    g.DrawLine(Pens.Gray, 15, Height - 15, 220, Height - 15)

    For i As Integer = 1 To 7
      'draw each days of the week label
      g.DrawString(Days(i - 1), Me.Font, Brushes.Black, i * 30 - 10, 170)
    Next
    g.Dispose()

  End Sub

  'Example of how to draw a random sensor reading between min and max
  Public Sub DrawWeekly()
    Dim g As Graphics
    Dim Max As Integer = 150
    Dim Min As Integer = 90
    g = Me.CreateGraphics

    Dim Rando As New Random

    ' The green band spans y=30 to y=90.
    DrawWeeklyAxes(Min, Max)

    For i As Integer = 0 To 6
      'draw each random data point
      Dim Y As Integer = (180 - (Min + (Rando.Next Mod (Max - Min))))
      g.FillEllipse(Brushes.Black, 20 + 30 * (i), Y, 3, 3)
    Next
    g.Dispose()

  End Sub

  Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
    ' Each repaint draws fresh random dots.
    DrawWeekly()
  End Sub

End Class
