''' <summary>
''' Shows the form n1chukyu1a pinned to the top and lets the scroll bar slide it sideways; closing
''' this window also closes that form, shows main again and adds the elapsed time to the saved
''' total.
''' </summary>
Public Class n1chukyu1
    Private Sub n1chukyu1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        n1chukyu1a.Close()
        main.Visible = True

        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            ' The timer is stopped before adding, so a close that follows Label3_Click, which
            ' already stopped it, does not add the time again.
            My.Settings.n1cyukyu1t += Val(main.Timer1.Tag)
        End If


    End Sub

    Private Sub n1chukyu1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        n1chukyu1a.Show()
        n1chukyu1a.Top = 0
        n1chukyu1a.Left = -220
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        If HScrollBar1.Value = 0 Then
            n1chukyu1a.Show()
            n1chukyu1a.Top = 0
            n1chukyu1a.Left = -220
            n1chukyu1a.Width = 93
            n1chukyu1a.Height = 77
        End If

        ' For example, a value of 100 puts the form at Left -120.
        n1chukyu1a.Left = -220 + HScrollBar1.Value

    End Sub
End Class
