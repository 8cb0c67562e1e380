''' <summary>
''' Runs a round driven by where the mouse goes: clicking Button1 hides both buttons to start it,
''' and Button1's visibility is the shared flag for whether a round is running. Touching the form's
''' own surface ends the round as a loss, while reaching Panel16 ends it as a win and reveals
''' Button2, which switches to Form2.
''' </summary>
Public Class Form3

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Button2 stays hidden until a win reveals it.
        Button2.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Hide()
        Button2.Hide()
    End Sub

    Private Sub Form3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        ' The check keeps both outcomes to a running round, so each round ends once.
        If (Not Button1.Visible) Then
            MsgBox("the lose")
            Button1.Show()
            Button2.Hide()

        End If
    End Sub

    Private Sub Panel16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel16.MouseEnter
        If (Not Button1.Visible) Then
            MsgBox("the win")
            Button1.Show()
            Button2.Show()
        End If
    End Sub

    Private Sub Panel16_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel16.Paint

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2.Show()
        ' Hiding rather than closing keeps this form instance alive.
        Me.Hide()
    End Sub
End Class
