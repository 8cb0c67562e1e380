''' <summary>
''' A mouse-path game in which clicking Button1 hides it and starts a run, reaching Panel7 wins, and
''' touching the form's own surface loses. Button1's visibility is the only run state, and Button2
''' appears after a win and leads to Form2.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Hide()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Show()
        Me.Hide()
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button2.Hide()
    End Sub

    Private Sub Form4_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        ' Only a running game (Button1 hidden) can lose; otherwise pointer entry does nothing.
        If Button1.Visible = False Then
            MsgBox("the lose")
            Button1.Show()
            Button2.Hide()
        Else
        End If
    End Sub

    Private Sub Panel7_MouseEnter(sender As Object, e As EventArgs) Handles Panel7.MouseEnter
        If Button1.Visible = False Then
            MsgBox("the win")
            Button2.Show()
            Button1.Show()
        Else
        End If
    End Sub

    Private Sub Panel7_Paint(sender As Object, e As PaintEventArgs) Handles Panel7.Paint

    End Sub
End Class
