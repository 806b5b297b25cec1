''' <summary>
''' A puzzle form where Button7 through Button2 must be clicked in that order, each click marking
''' its button with "*" only once the button before it is marked. When Button2 is marked, Label4
''' appears, and clicking it clears the puzzle. Clearing stops the main form's Timer1, adds its Tag
''' value to the saved time, saves the cleared flag, colours main.Button59 red and closes the form.
''' Closing by any route shows the main form again.
''' </summary>
Public Class n2chuto2
    Private Sub n2chuto2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' Label4_Click disables the timer before calling Close, so a cleared puzzle skips this
        ' branch and its time is added only once.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2chuto2t += Val(main.Timer1.Tag)

        End If
    End Sub


    Private Sub n2chuto2_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("右側のボタンから順番に押す", "ヒント")

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' First link of the chain, marked unconditionally.
        Button7.Text = "*"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Each link checks only its predecessor's mark, and marks are never cleared, so an
        ' out-of-order click just does nothing.
        If Button7.Text = "*" Then Button6.Text = "*"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Button6.Text = "*" Then Button5.Text = "*"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Button5.Text = "*" Then Button4.Text = "*"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Button4.Text = "*" Then Button3.Text = "*"

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Button3.Text = "*" Then
            Button2.Text = "*"
            Label4.Visible = True

        End If

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Stopping the timer here keeps FormClosing, triggered by Close below, from adding the
        ' same time again.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2chuto2t += Val(main.Timer1.Tag)

        End If
        MessageBox.Show("簡単なヒントは最初だけよ", "問題クリア！！")
        main.Button59.ForeColor = Color.Red
        My.Settings.n2chuto2c = True
        Me.Close()


    End Sub
End Class
