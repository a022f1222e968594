''' <summary>
''' Helpers for driving the program's forms as a user would.
''' </summary>
Module UI

    ''' <summary>Starts the home screen as Sub Main does, from the settings, and shows it.</summary>
    Function StartHome() As MainForm
        Dim Home As MainForm = CType(Program.StartForm(New String() {}), MainForm)
        Home.Show()
        Application.DoEvents()
        Return Home
    End Function

    ''' <summary>The panel at the front of the visible area: the screen the user sees.</summary>
    Function Front(ByVal f As Form) As Panel
        Return f.Controls.OfType(Of Panel)().First(Function(p) p.Visible AndAlso p.Location.IsEmpty)
    End Function

    ''' <summary>Types Text into Box as keystrokes (WM_CHAR), through the box's own key handling.</summary>
    Sub Type(ByVal Box As TextBox, ByVal Text As String)
        For Each c As Char In Text
            Send(Box, &H102, AscW(c))
        Next
    End Sub

    ''' <summary>Presses Key in Box (WM_KEYDOWN).</summary>
    Sub Press(ByVal Box As TextBox, ByVal Key As Keys)
        Send(Box, &H100, Key)
    End Sub

    Private Sub Send(ByVal Box As TextBox, ByVal Msg As Integer, ByVal Param As Integer)
        Dim m As Message = Message.Create(Box.Handle, Msg, New IntPtr(Param), IntPtr.Zero)
        GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Box, New Object() {m})
    End Sub

    ''' <summary>Lets the form's timers run until Done holds, for five seconds at most.</summary>
    Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim Until As Date = Date.Now.AddSeconds(5)
        While Not Done() AndAlso Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(Done())
    End Sub

    ''' <summary>What the screen shows of c.</summary>
    Function Shot(ByVal c As Control) As Drawing.Bitmap
        Dim Bmp As New Drawing.Bitmap(c.Width, c.Height)
        Using g As Drawing.Graphics = Drawing.Graphics.FromImage(Bmp)
            g.CopyFromScreen(c.PointToScreen(Drawing.Point.Empty), Drawing.Point.Empty, Bmp.Size)
        End Using
        Return Bmp
    End Function

    ''' <summary>
    ''' Runs Act and answers the message boxes it opens, in turn, with the buttons named in Answers.
    ''' Returns the text of each box; a box past the answers is closed unanswered. Under Mono a
    ''' message box is a form of its own, whose text is kept in its field msgbox_text.
    ''' </summary>
    Function Answering(ByVal Act As Action, ByVal ParamArray Answers() As String) As List(Of String)
        Dim Said As New List(Of String)
        Dim Clicker As New Timer With {.Interval = 20}
        AddHandler Clicker.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Box.GetType().Name <> "MessageBoxForm" OrElse Not Box.Visible Then Continue For
                    Said.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Box)))
                    If Said.Count <= Answers.Length Then
                        Box.Controls.OfType(Of Button)().First(Function(b) b.Text = Answers(Said.Count - 1)).PerformClick()
                    Else
                        Box.Close()
                    End If
                Next
            End Sub
        Clicker.Start()
        Act()
        Clicker.Dispose()
        Return Said
    End Function

End Module
