''' <summary>
''' Runs a pointer game: clicking Button1 hides it to start a run, then the pointer reaching the
''' form's own surface shows a loss and reaching Panel9 shows a win.
''' </summary>
Public Class Form6

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A hidden Button1 marks a run in progress and is what both MouseEnter handlers test.
        Button1.Hide()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2.Show()
        Me.Hide()

    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button2.Hide()
    End Sub

    Private Sub Form6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        ' Showing Button1 again ends the run, so the message appears once per run.
        If Button1.Visible = False Then
            MsgBox("the lose")
            Button1.Show()
        End If

    End Sub


    Private Sub Panel9_MouseEnter(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles Panel9.MouseEnter
        If Button1.Visible = False Then
            MsgBox("congratulations, you finished the game")
            Button1.Show()
            ' Button2, hidden at load, becomes reachable only by winning.
            Button2.Show()
        End If

    End Sub

    Private Sub Panel9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel9.Paint

    End Sub
End Class
