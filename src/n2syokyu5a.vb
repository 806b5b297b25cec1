''' <summary>
''' Mirrors n2syokyu5 from the other window: it tracks its own Label4 position in x2 and y2, and a
''' Label4 click reads n2syokyu5's label into x1 and y1 and applies the same 8-by-2 pixel tolerance.
''' A solve banks the timer and closes n2syokyu5, and closing this window closes n2syokyu5 as well,
''' so both end together.
''' </summary>
Public Class n2syokyu5a
    Dim x1, y1, x2, y2 As Integer
    Private Sub n2syokyu5a_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n2syokyu5.Close()
    End Sub

    Private Sub n2syokyu5a_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        x2 = Me.Left + Label4.Left
        y2 = Me.Top + Label4.Top
    End Sub

    Private Sub n2syokyu5a_Move(sender As Object, e As EventArgs) Handles Me.Move
        x2 = Me.Left + Label4.Left
        y2 = Me.Top + Label4.Top
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        x1 = n2syokyu5.Left + n2syokyu5.Label4.Left
        y1 = n2syokyu5.Top + n2syokyu5.Label4.Top
        If x1 >= x2 - 8 And x1 <= x2 + 8 And y1 >= y2 - 2 And y1 <= y2 + 2 Then
            If main.Timer1.Enabled Then
                main.Timer1.Enabled = False
                My.Settings.n2syokyu5t += Val(main.Timer1.Tag)
            End If
            MessageBox.Show("多少ズレていてもクリック出来る事は秘密だよ", "問題クリアー！！")
            main.Button51.ForeColor = Color.Red
            My.Settings.n2syokyu5c = True
            n2syokyu5.Close()
        End If
    End Sub
End Class
