''' <summary>
''' Runs a stage whose CheckBox4 shows or closes the window n2master4d, which is also closed when
''' the stage closes. Button1 clears only while its caption equals NAZO; with any other caption a
''' click does nothing. A clear banks Timer1's ticks into n2master4t, turns Button32 red, sets
''' n2master4c and closes. FormClosing then finds the timer off and only restores the menu.
''' </summary>
Public Class n2master4
    Private Sub n2master4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n2master4d.Close()
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2master4t += Val(main.Timer1.Tag)
        End If
    End Sub

    ''' <summary>
    ''' The fourth letter is set in n2master4d, which this box opens and closes.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            n2master4d.Show()
        Else
            n2master4d.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text = "NAZO" Then
            If main.Timer1.Enabled = True Then
                main.Timer1.Enabled = False
                My.Settings.n2master4t += Val(main.Timer1.Tag)
            End If
            MessageBox.Show("出来なくてトーゼン　出来ればきっとクレイジー！！" & vbCrLf & "（ナゾってウイン2キャッチフレーズより）", "問題クリアー！！")
            main.Button32.ForeColor = Color.Red
            My.Settings.n2master4c = True
            Me.Close()
        End If
    End Sub
End Class
