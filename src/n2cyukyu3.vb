''' <summary>
''' On closing, shows the main form again, stops main.Timer1 if it is running and adds its Tag value
''' to the n2cyukyu3t setting, then closes n2cyukyu3a.
''' </summary>
Public Class n2cyukyu3

    Private Sub n2cyukyu3_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled = True Then '使用中かどうか
            main.Timer1.Enabled = False
            My.Settings.n2cyukyu3t = My.Settings.n2cyukyu3t + Val(main.Timer1.Tag)
        End If
        n2cyukyu3a.Close()
    End Sub

    Private Sub n2cyukyu3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
