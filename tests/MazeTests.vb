''' <summary>
''' Tests the start-up form, the menu and each maze's rules against the same default instances the
''' app uses. Maze(n) maps a number to a maze form and its controls, and Reach mimics the pointer
''' entering a control. Reach calls the protected OnMouseEnter through reflection while a 50 ms
''' timer closes open modal forms and counts them. Because default instances persist between tests,
''' any test that shows a form hides it again before it returns.
''' </summary>
Public Class MazeTests

    ' The pointer reaching a control: raises its MouseEnter and returns how many message boxes
    ' that showed, closing each one.
    Private Shared Function Reach(target As Control) As Integer
        Dim boxes = 0
        ' The handler must run while the mouse-enter handler is still blocked, so closing relies
        ' on ticks reaching it from inside the modal loop.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                        box.Close()
                                        boxes += 1
                                    Next
                                End Sub
        closer.Start()
        ' The call is synchronous, so every counted close has happened by the time it returns.
        GetType(Control).GetMethod("OnMouseEnter", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
        ' Stops further ticks from closing forms after the count is taken.
        closer.Dispose()
        Return boxes
    End Function

    ' Each maze's default instance, as the menu opens it, with START, "torna al menu" and the goal.
    Private Shared Function Maze(n As Integer) As (Form As Form, Start As Button, Back As Button, Goal As Panel)
        ' Any n other than 3, 4 or 5 falls to Case Else, so Maze(7) returns Form6.
        With MyProject.Forms
            Select Case n
                Case 3 : Return (.Form3, .Form3.Button1, .Form3.Button2, .Form3.Panel16)
                Case 4 : Return (.Form4, .Form4.Button1, .Form4.Button2, .Form4.Panel7)
                Case 5 : Return (.Form5, .Form5.Button1, .Form5.Button2, .Form5.Panel7)
                Case Else : Return (.Form6, .Form6.Button1, .Form6.Button2, .Form6.Panel9)
            End Select
        End With
    End Function

    Private Class Start
        Inherits MyApplication

        Function MainFormOnStart() As Form
            ' OnCreateMainForm is protected, so the subclass calls it to set MainForm without
            ' running the application.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartShowsTheMenu()
        Assert.Same(MyProject.Forms.Form2, New Start().MainFormOnStart())
    End Sub

    <Fact>
    Public Sub MenuOpensEachMaze()
        Dim menu = MyProject.Forms.Form2
        For Each choice In {(menu.Button1, 3), (menu.Button2, 4), (menu.Button3, 5), (menu.Button4, 6)}
            ' Shown again on each pass because the previous click hid it.
            menu.Show()
            choice.Item1.PerformClick()
            Assert.True(Maze(choice.Item2).Form.Visible)
            Assert.False(menu.Visible)
            Maze(choice.Item2).Form.Hide()
        Next
    End Sub

    ''' <summary>
    ''' The flag is True only for mazes 3 and 4, whose loss is also checked to hide Back.
    ''' </summary>
    <Theory, InlineData(3, True), InlineData(4, True), InlineData(5, False), InlineData(6, False)>
    Public Sub MazeIsWonAtTheGoalAndLostOnTheBareForm(n As Integer, lossHidesBack As Boolean)
        Dim m = Maze(n)
        m.Form.Show()
        m.Start.PerformClick()
        Assert.Equal(1, Reach(m.Goal))
        Assert.True(m.Start.Visible AndAlso m.Back.Visible)
        ' A second START begins a new round after the win, so the loss can be tested.
        m.Start.PerformClick()
        Assert.Equal(1, Reach(m.Form))
        Assert.True(m.Start.Visible)
        If lossHidesBack Then Assert.False(m.Back.Visible)
        m.Form.Hide()
    End Sub

    <Fact>
    Public Sub TornaAlMenuHidesTheMazeAndShowsTheMenu()
        For n = 3 To 6
            Dim m = Maze(n)
            m.Form.Show()
            m.Start.PerformClick()
            ' Winning first leaves Back visible for the click below.
            Reach(m.Goal)
            m.Back.PerformClick()
            Assert.False(m.Form.Visible)
            Assert.True(MyProject.Forms.Form2.Visible)
            MyProject.Forms.Form2.Hide()
        Next
    End Sub

    <Fact>
    Public Sub OnlyARunningRoundIsLostOrWonAndWonOnce()
        For n = 3 To 6
            Dim m = Maze(n)
            m.Form.Show()
            Dim back = m.Back.Visible
            ' Before START, neither the bare form nor the goal may show a box, so the sum must be
            ' 0.
            Assert.Equal(0, Reach(m.Form) + Reach(m.Goal))
            Assert.True(m.Start.Visible)
            Assert.Equal(back, m.Back.Visible)
            m.Start.PerformClick()
            Assert.Equal(1, Reach(m.Goal))
            ' A second reach of the goal shows nothing because the won round has ended.
            Assert.Equal(0, Reach(m.Goal))
            m.Form.Hide()
        Next
    End Sub
End Class
