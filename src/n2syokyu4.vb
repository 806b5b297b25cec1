''' <summary>
''' Lets the player drag Button1 across the form with the right mouse button, while clicking it
''' shows a hint and clicking Label4 records the solve. MouseDown stores the cursor's offset in x
''' and y and arms the drag through the button's Tag. MouseMove follows the cursor while the right
''' button is held, and MouseUp places the button once more and disarms the drag. Closing shows main
''' again and banks any still-running timer time.
''' </summary>
Public Class n2syokyu4
    Private Sub n2syokyu4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2syokyu4t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2syokyu4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Dim x, y As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("反対側を使用", "ヒント")
    End Sub

    Private Sub Button1_MouseDown(sender As Object, e As MouseEventArgs) Handles Button1.MouseDown
        If MouseButtons = Windows.Forms.MouseButtons.Right Then
            ' Move and MouseUp subtract the same terms, so the grab point stays under the cursor:
            ' with the cursor at 300, the form at 100 and the button at 150, x is 50, and moving
            ' the cursor to 320 sets Left to 170.
            x = MousePosition.X - (Button1.Left + Me.Left)
            y = MousePosition.Y - (Button1.Top + Me.Top)
            Button1.Tag = "ok"
        Else
            Button1.Tag = ""
        End If
    End Sub

    Private Sub Button1_MouseMove(sender As Object, e As MouseEventArgs) Handles Button1.MouseMove

        If Button1.Tag = "ok" And MouseButtons = Windows.Forms.MouseButtons.Right Then
            Button1.Left = MousePosition.X - (Me.Left + x)
            Button1.Top = MousePosition.Y - (Me.Top + y)
        End If
    End Sub

    Private Sub Button1_MouseUp(sender As Object, e As MouseEventArgs) Handles Button1.MouseUp
        If Button1.Tag = "ok" Then
            Button1.Left = MousePosition.X - (Me.Left + x)
            Button1.Top = MousePosition.Y - (Me.Top + y)
            Button1.Tag = ""
        End If
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2syokyu4t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("×アイコンは色々な手段で隠されているよ", "問題クリアー！！")
        main.Button52.ForeColor = Color.Red
        My.Settings.n2syokyu4c = True
        Me.Close()
    End Sub
End Class
