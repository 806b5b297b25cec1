''' <summary>
''' Closing this form shows main again and, if main's Timer1 is running, stops it and adds the
''' number in its Tag to the n2cyukyu2t setting; Button1 opens n2cyukyu2a.
''' </summary>
Public Class n2cyukyu2

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub n2cyukyu2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            ' Val reads the leading number from Tag's text, so a Tag of "12abc" adds 12, and text
            ' that does not start with a number adds 0.
            My.Settings.n2cyukyu2t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2cyukyu2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ShowDialog blocks this form until n2cyukyu2a is closed.
        n2cyukyu2a.ShowDialog()

    End Sub
End Class
