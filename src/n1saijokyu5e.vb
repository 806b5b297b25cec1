''' <summary>
''' Clicking Button1 counts its number down, and at zero Button2 appears. Button2 stops main's
''' running timer, adds its Tag to the saved time, marks the puzzle solved and closes. Closing this
''' form also closes n1saijokyu5b.
''' </summary>
Public Class n1saijokyu5e
    Private Sub n1saijokyu5e_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n1saijokyu5b.Close()
    End Sub
    Private Sub n1saijokyu5e_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1saijokyu5t = My.Settings.n1saijokyu5t + Val(main.Timer1.Tag)
        End If
        MessageBox.Show("ナゾってウイン2もやってね", "問題クリア！！")
        main.Button21.ForeColor = Color.Red
        My.Settings.n1saijokyu5c = True
        Close()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val reads the current number, so a text of 3 becomes 2.
        Button1.Text = Val(Button1.Text) - 1
        If Button1.Text = "0" Then
            Button1.Visible = False
            Button2.Visible = True
        End If
    End Sub
End Class
