''' <summary>
''' Puzzle form whose icon turns blank while the scroll bar is at 380 to 385. Closing it at such a
''' value is refused and reveals Label4 instead. Clicking Label4 stops main's timer, adds its
''' elapsed value to the saved time, marks the puzzle cleared, sets Tag to "ok" and closes, so the
''' close goes through. Any other close shows main again and banks the time the same way.
''' </summary>
Public Class n2jokyu3

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        ' Only values 380 to 385 show the blank icon; with LargeChange 1 the bar can reach 800.
        ' The replaced icon is released.
        Dim old As Icon = Me.Icon
        If HScrollBar1.Value >= 380 And HScrollBar1.Value <= 385 Then
            Me.Icon = New Icon(Me.GetType(), "nazo250none.ico")
        Else
            Me.Icon = New Icon(Me.GetType(), "nazo250.ico")
        End If
        old.Dispose()
    End Sub

    Private Sub n2jokyu3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If (HScrollBar1.Value >= 380 And HScrollBar1.Value <= 385) And Me.Tag <> "ok" Then
            e.Cancel = True
            Label4.Visible = True
        Else
            main.Visible = True
            ' Checking and disabling the timer first means its value is added only once, even
            ' though Label4's click and this close both bank the time.
            If main.Timer1.Enabled = True Then
                main.Timer1.Enabled = False
                My.Settings.n2jokyu3t += Val(main.Timer1.Tag)
            End If
        End If
    End Sub

    Private Sub n2jokyu3_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2jokyu3t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("勤務中にナゾってするな！（結構いる）", "問題クリア！！")
        main.Button43.ForeColor = Color.Red
        My.Settings.n2jokyu3c = True
        ' Tag must be set before Close, or the handler above would cancel the close again.
        Me.Tag = "ok"
        Me.Close()
    End Sub
End Class
