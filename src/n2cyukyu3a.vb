''' <summary>
''' The hidden window of n2cyukyu3, shown first so that the empty window covers it.
''' </summary>
Public Class n2cyukyu3a
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2cyukyu3t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("このあたりからだんだんむずかしくなるよー", "問題クリア！！")
        main.Button48.ForeColor = Color.Red
        My.Settings.n2cyukyu3c = True
        ' Closing the stage also closes this window.
        n2cyukyu3.Close()
    End Sub
End Class
