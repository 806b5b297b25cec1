''' <summary>
''' Runs a countdown on a vertical scroll bar, and the button caption mirrors the scroll bar's
''' value. The timer lowers the value by one per tick, and reaching zero, by timer or by the user,
''' disables the button and timer and closes n2saijokyu4a. Clicking the button shows n2saijokyu4a
''' only when the form fills the screen. Closing the form restores main, stops main's timer while
''' adding its Tag to the n2saijokyu4t setting, and closes n2saijokyu4a.
''' </summary>
Public Class n2saijokyu4
    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll

    End Sub

    Private Sub VScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar1.ValueChanged
        Button1.Text = VScrollBar1.Value
        If VScrollBar1.Value = 0 Then
            Button1.Enabled = False
            Timer1.Enabled = False
            n2saijokyu4a.Close()
        Else
            Button1.Enabled = True
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub n2saijokyu4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' The check keeps the Tag from being added twice, since n2saijokyu4a's Label4_Click adds
        ' it and disables this timer; Val turns a non-numeric Tag into 0.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2saijokyu4t = My.Settings.n2saijokyu4t + Val(main.Timer1.Tag)
        End If
        n2saijokyu4a.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        VScrollBar1.Value -= 1
        If VScrollBar1.Value = 0 Then
            Button1.Enabled = False
            Timer1.Enabled = False
            n2saijokyu4a.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The hidden window appears only when the button is clicked while this form is maximized.
        ' Mono never reports Maximized on 64-bit X11, so a window covering the working area counts too.
        If Me.WindowState = FormWindowState.Maximized Or Me.Bounds.Contains(Screen.FromControl(Me).WorkingArea) Then n2saijokyu4a.Show()
    End Sub

    Private Sub n2saijokyu4_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.TopMost = True
    End Sub
End Class
