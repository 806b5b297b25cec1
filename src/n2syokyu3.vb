''' <summary>
''' Runs a puzzle where two scroll bars vanish once each has been dragged to its limits, and a
''' Label4 click records the solve. The value-changed handlers set "ok" flags in control tags, and
''' nothing resets them: the vertical bar's Tag at its maximum, the horizontal bar's own Tag at its
''' minimum, and the form's Tag at the horizontal maximum. Both handlers test all three flags, so
''' whichever change completes the set hides both bars, in any order.
''' </summary>
Public Class n2syokyu3
    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll

    End Sub

    Private Sub VScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar1.ValueChanged
        If VScrollBar1.Value = VScrollBar1.Maximum Then
            VScrollBar1.Tag = "ok"
        End If
        If VScrollBar1.Tag = "ok" And HScrollBar1.Tag = "ok" And Me.Tag = "ok" Then
            VScrollBar1.Visible = False
            HScrollBar1.Visible = False
        End If
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        If HScrollBar1.Value = HScrollBar1.Minimum Then
            HScrollBar1.Tag = "ok"
        End If
        If HScrollBar1.Value = HScrollBar1.Maximum Then
            Me.Tag = "ok"
        End If
        If VScrollBar1.Tag = "ok" And HScrollBar1.Tag = "ok" And Me.Tag = "ok" Then
            VScrollBar1.Visible = False
            HScrollBar1.Visible = False
        End If
    End Sub

    Private Sub n2syokyu3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' Label4_Click disables the timer before it closes the form, so the elapsed time is added
        ' here only when the form closes without a solve.
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2syokyu3t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2syokyu3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2syokyu3t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("タイトル：スクロールバーの十字架", "問題クリアー！！")
        main.Button53.ForeColor = Color.Red
        My.Settings.n2syokyu3c = True
        Me.Close()
    End Sub
End Class
