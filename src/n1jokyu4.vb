Public Class n1jokyu4
    ''' <summary>
    ''' Closing shows the message unless Label6_Click has set Label6.Tag to "OK", then empties the
    ''' clipboard, shows main again, and if main.Timer1 is still running stops it and adds Val of
    ''' its Tag to My.Settings.n1jokyu4t.
    ''' </summary>
    Private Sub n1jokyu4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Label6.Tag <> "OK" Then MessageBox.Show("記憶消去完了", "メッセージ")
        Clipboard.Clear()
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n1jokyu4t += Val(main.Timer1.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Puts the five question lines on the clipboard when the form opens; FormClosing clears it
    ''' again.
    ''' </summary>
    Private Sub n1jokyu4_Load(sender As Object, e As EventArgs) Handles Me.Load
        Clipboard.SetText("Q1.2685+2594=" & vbCrLf & "Q2.犬は英語で何という" & vbCrLf & "Q3.アルミの元素記号は" & vbCrLf & "Q4.日本で一番面積の広い都道府県は" & vbCrLf & "Q5.「僕はオコっている」カタカナを漢字にすると")
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Label6 is only shown after Button1 accepts every answer; stopping Timer1 here means
    ''' FormClosing skips adding its time a second time.
    ''' </summary>
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n1jokyu4t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("絶対に解けない問題はないからガンバレ!", "問題クリア！！")
        Label6.Tag = "OK"
        main.Button17.ForeColor = Color.Red
        My.Settings.n1jokyu4c = True
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll

    End Sub

    Private Sub VScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar1.ValueChanged
        ' The scroll value is used directly as the form height in pixels.
        Height = VScrollBar1.Value
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each box must hold one exact index (third, second, fourth, first, third item); an empty
        ' box has index -1 and fails.
        If ComboBox1.SelectedIndex = 2 And ComboBox2.SelectedIndex = 1 And ComboBox3.SelectedIndex = 3 And ComboBox4.SelectedIndex = 0 And ComboBox5.SelectedIndex = 2 Then
            MessageBox.Show("全問正解！！", "やったね！")
            Label6.Visible = True
            Button1.Enabled = False
        Else
            MessageBox.Show("ぶー", "ちがう")
        End If
    End Sub
End Class
