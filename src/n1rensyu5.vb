' Runs a practice form whose clear button is enabled only while the vertical scroll bar rests
' exactly on 1500. Clicking that button stops the main form's Timer1, adds Val of its Tag to
' n1rensyu5t, marks the clear and closes the form. Closing re-shows the main form and adds the
' time only if the timer is still running.
Imports System.Windows.Forms

Public Class n1rensyu5
    Private Sub n1rensyu5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '練習5が閉じられた
        My.Forms.main.Visible = True
        ' Button2_Click disables the timer before Me.Close, so this check keeps the time from
        ' being counted twice.
        If My.Forms.main.Timer1.Enabled = True Then
            My.Forms.main.Timer1.Enabled = False
            My.Settings.n1rensyu5t += Val(My.Forms.main.Timer1.Tag)
        End If
    End Sub

    Private Sub n1rensyu5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'ヒント
        MessageBox.Show("ど真ん中", "ヒント")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'タイマー
        If My.Forms.main.Timer1.Enabled = True Then
            My.Forms.main.Timer1.Enabled = False
            My.Settings.n1rensyu5t += Val(My.Forms.main.Timer1.Tag)
        End If
        MessageBox.Show("このゲームは辛抱も大事", "問題クリア！！")
        'クリアボタンの文字色を赤くして、クリアを記録
        My.Forms.main.Button5.ForeColor = Color.Red
        My.Settings.n1rensyu5c = True
        Me.Close()
    End Sub

    Private Sub VScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar1.ValueChanged
        'スクロールバーの値が変わった
        Label1.Text = VScrollBar1.Value
        ' Scrolling past 1500 disables the button again on the next value, so the thumb must be
        ' left on 1500 for the click to be possible.
        If VScrollBar1.Value = 1500 Then
            'ボタンを有効にする
            Button2.Enabled = True
        Else
            'ボタンを無効にする
            Button2.Enabled = False
        End If
    End Sub
End Class
