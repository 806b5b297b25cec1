''' <summary>
''' Clicking Label1 stops main's timer, adds its Tag to the saved time, marks the puzzle solved,
''' turns main.Button10 red and closes. Any close shows main again and banks the time if the timer
''' is still running.
''' </summary>
Public Class n1syokyu1
    Private Sub n1syokyu1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1syokyu1t = My.Settings.n1syokyu1t + Val(main.Timer1.Tag)
        End If
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1syokyu1t = My.Settings.n1syokyu1t + Val(main.Timer1.Tag)
        End If
        MessageBox.Show("些細な変化に気付きましたね", "問題クリア！！")
        main.Button10.ForeColor = Color.Red
        My.Settings.n1syokyu1c = True
        Me.Close()
    End Sub
End Class
