''' <summary>
''' Forms one half of a two-window puzzle with n2syokyu5a: each window keeps its Label4's position
''' (form corner plus label offset) current on load and on move. Clicking either Label4 reads the
''' other window's position and counts as a solve when the two labels lie within 8 pixels
''' horizontally and 2 pixels vertically. A solve banks the timer, marks the puzzle cleared and
''' closes n2syokyu5a, whose closing also closes this form.
''' </summary>
Public Class n2syokyu5
    Dim x1, y1, x2, y2 As Integer
    Private Sub n2syokyu5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2syokyu5t += Val(main.Timer1.Tag)
        End If
        n2syokyu5a.Close()
    End Sub


    Private Sub n2syokyu5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        x1 = Me.Left + Label4.Left
        y1 = Me.Top + Label4.Top
    End Sub

    Private Sub n2syokyu5_Move(sender As Object, e As EventArgs) Handles Me.Move
        x1 = Me.Left + Label4.Left
        y1 = Me.Top + Label4.Top
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        x2 = n2syokyu5a.Left + n2syokyu5a.Label4.Left
        y2 = n2syokyu5a.Top + n2syokyu5a.Label4.Top
        If x1 >= x2 - 8 And x1 <= x2 + 8 And y1 >= y2 - 2 And y1 <= y2 + 2 Then
            If main.Timer1.Enabled Then
                main.Timer1.Enabled = False
                My.Settings.n2syokyu5t += Val(main.Timer1.Tag)
            End If
            MessageBox.Show("多少ズレていてもクリック出来る事は秘密だよ", "問題クリアー！！")
            main.Button51.ForeColor = Color.Red
            My.Settings.n2syokyu5c = True
            n2syokyu5a.Close()
        End If
    End Sub
End Class
