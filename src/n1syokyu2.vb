''' <summary>
''' Label1 appears only while TextBox1 holds exactly NAZO or nazo. Clicking it stops main's timer,
''' adds its Tag to the saved time, marks the puzzle solved, turns main.Button9 red and closes, and
''' every close shows main again.
''' </summary>
Public Class n1syokyu2
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1syokyu2t = My.Settings.n1syokyu2t + Val(main.Timer1.Tag)
        End If
        MessageBox.Show("どうですか？ムズカシイ？", "問題クリア！！")
        main.Button9.ForeColor = Color.Red
        My.Settings.n1syokyu2c = True
        Me.Close()
    End Sub

    Private Sub n1syokyu2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' Label1_Click has already disabled the timer before Me.Close, so this branch adds time
        ' only when the form is closed without solving.
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1syokyu2t = My.Settings.n1syokyu2t + Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = "NAZO" Or TextBox1.Text = "nazo" Then
            Label1.Visible = True
        Else
            Label1.Visible = False
        End If
    End Sub
End Class
