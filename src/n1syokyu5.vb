''' <summary>
''' A six-button code-entry puzzle: each digit button appends its digit to strPassWord, which keeps
''' only the last six presses, and a matching sequence reveals Button9. Clicking Button9 stops
''' main's Timer1, adds the numeric value of its Tag to a saved total, shows the answer, records the
''' clear and closes the form. Closing by any route shows main again.
''' </summary>
Public Class n1syokyu5
    Dim strPassWord As String = ""                                  'パスワード用
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click      'ヒント
        MessageBox.Show("ヒントじゃなくてピントです", "ピント")                                       'メッセージ表示
    End Sub

    ''' <summary>
    ''' Because Timer1 is disabled before its Tag is added, the close that Button9 triggers does not
    ''' add the time a second time.
    ''' </summary>
    Private Sub n1syokyu5_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True

        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1syokyu5t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        strPassWord = strPassWord + "1"
        ' Keeps a rolling window of the last six presses: a seventh digit drops the oldest, so
        ' "1234561" becomes "234561".
        If strPassWord.Length = 7 Then
            strPassWord = strPassWord.Substring(1)
        End If

        ' Only this handler compares, which is enough because the code ends in 1, so a match can
        ' first appear only after a Button1 press.
        If strPassWord = "364521" Then                              'パスワードと一致するか
            Button9.Visible = True                                'グリフォン表示
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        strPassWord = strPassWord + "2"
        If strPassWord.Length = 7 Then
            strPassWord = strPassWord.Substring(1)
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        strPassWord = strPassWord + "3"
        If strPassWord.Length = 7 Then
            strPassWord = strPassWord.Substring(1)
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        strPassWord = strPassWord + "4"
        If strPassWord.Length = 7 Then
            strPassWord = strPassWord.Substring(1)
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        strPassWord = strPassWord + "5"
        If strPassWord.Length = 7 Then
            strPassWord = strPassWord.Substring(1)
        End If
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        strPassWord = strPassWord + "6"
        If strPassWord.Length = 7 Then
            strPassWord = strPassWord.Substring(1)
        End If
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click     'グリフォン画像クリック時
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1syokyu5t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("ピント" & vbCrLf & vbCrLf & "1.カメラなどのレンズの焦点" & vbCrLf & _
                        "2.（話などの）要点、着眼点", "問題クリア！！")        'メッセージ表示
        main.Button6.ForeColor = Color.Red                            'Button6の文字の色を赤色に
        ' Saved in My.Settings, so the cleared state outlasts this form.
        My.Settings.n1syokyu5c = True                                 '問題クリアしたことを記録
        Me.Close()                                                  'フォームを閉じる
    End Sub
End Class
