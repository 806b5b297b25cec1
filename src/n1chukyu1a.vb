''' <summary>
''' Clicking Label3 clears the puzzle: it stops main's timer, adds the time to n1cyukyu1t, turns
''' Button15 red, saves the cleared flag and closes n1chukyu1.
''' </summary>
Public Class n1chukyu1a
    Private Sub n1chukyu1a_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1cyukyu1t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("隠すのは得意です！", "問題クリア！！")

        main.Button15.ForeColor = Color.Red
        My.Settings.n1cyukyu1c = True
        n1chukyu1.Close()

    End Sub
End Class
