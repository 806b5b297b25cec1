''' <summary>
''' A puzzle form whose Button1 is enabled and focused while the pointer moves over the form, but
''' disabled as soon as the pointer moves over Button1 or Label2, so it cannot be clicked with the
''' mouse. Because it keeps focus while the pointer rests on the form, it can still be pressed from
''' the keyboard. Clicking it reveals Label4. Clicking Label4 stops main's Timer1, adds its Tag to
''' the saved time, saves the cleared flag, colours main.Button58 red and closes.
''' </summary>
Public Class n2chuto3

    Private Sub n2chuto3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2chuto3t += Val(main.Timer1.Tag)

        End If

    End Sub

    Private Sub n2chuto3_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label4.Visible = True

    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter

    End Sub

    Private Sub Button1_MouseLeave(sender As Object, e As EventArgs) Handles Button1.MouseLeave

    End Sub

    Private Sub n2chuto3_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' Every move over the form re-enables Button1 and restores its focus.
        Button1.Enabled = True
        Button1.Focus()


    End Sub

    Private Sub Label2_MouseMove(sender As Object, e As MouseEventArgs) Handles Label2.MouseMove
        Button1.Enabled = False


    End Sub

    Private Sub Button1_MouseMove(sender As Object, e As MouseEventArgs) Handles Button1.MouseMove
        ' The pointer reaching the button disables it before a mouse click can land.
        Button1.Enabled = False

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' The timer is stopped first so FormClosing does not add this time a second time.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2chuto3t += Val(main.Timer1.Tag)

        End If
        MessageBox.Show("マウス操作だけじゃクリアできません", "問題クリア！！")
        main.Button58.ForeColor = Color.Red
        My.Settings.n2chuto3c = True
        Me.Close()


    End Sub
End Class
