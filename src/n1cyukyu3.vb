''' <summary>
''' Runs a puzzle whose answer is Label3. Label3 is shown while the mouse moves over the form and
''' hidden while it moves over Label1. Pressing a mouse button on the form shows two message boxes
''' and hides Label3. Clicking Label3 stops main's timer, adds its time to n1cyukyu3t, turns
''' Button13 red, saves the cleared flag and closes the window. Closing by any route shows main
''' again.
''' </summary>
Public Class n1cyukyu3
    Private Sub n1cyukyu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub n1cyukyu3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        main.Visible = True

        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            ' The time is counted only while the timer runs, so a close that follows Label3_Click,
            ' which already stopped it, adds nothing more.
            My.Settings.n1cyukyu3t += Val(main.Timer1.Tag)
        End If


    End Sub

    Private Sub n1cyukyu3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub n1cyukyu3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub

    Private Sub n1cyukyu3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        MessageBox.Show("この問題はクリック禁止", "警告")
        MessageBox.Show("ヒントはなしだヨン", "隠しメッセージ")
        ' Label3 is hidden after the warnings, and the next mouse movement over the form shows it
        ' again.
        Label3.Visible = False

    End Sub

    Private Sub n1cyukyu3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Label3.Visible = True

    End Sub

    Private Sub n1cyukyu3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click


    End Sub

    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Label3.Visible = False


    End Sub

    Private Sub Label1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseUp

    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1cyukyu3t += Val(main.Timer1.Tag)
        End If

        MessageBox.Show("この問題はいろんな解き方があるようです", "問題クリア！！")

        main.Button13.ForeColor = Color.Red
        My.Settings.n1cyukyu3c = True
        Me.Close()
    End Sub
End Class
