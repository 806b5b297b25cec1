''' <summary>
''' A puzzle window: hovering Label8 opens the n1omake2a slider panel that moves its labels, and
''' clicking Label7 records the clear; on any close, main is shown again and the running main.Timer1
''' is stopped and its Tag added to n1omake2t.
''' </summary>
Public Class n1omake2
    Private Sub n1omake2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing the puzzle also closes its slider panel, so the panel does not stay open after
        ' the labels it moves are gone.
        n1omake2a.Close()
        main.Visible = True
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1omake2t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n1omake2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseHover
        n1omake2a.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            ' Disabling the timer before Me.Close means the FormClosing handler finds it already
            ' stopped and does not add the time a second time.
            My.Settings.n1omake2t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("個人的にいい問題だと思います", "問題クリア！！")
        main.Button29.ForeColor = Drawing.Color.Red
        My.Settings.n1omake2c = True
        Me.Close()
    End Sub
End Class
