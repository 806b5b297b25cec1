''' <summary>
''' Runs a practice puzzle in which ten digit buttons feed a rolling four-character buffer, and the
''' hidden Label1 appears once the last four presses read 5816, the same text Button1 writes into
''' the title bar while minimizing the form. Clicking the revealed label stops the main form's
''' Timer1, adds Val of its Tag to n1rensyu4t, marks the clear and closes the form. Closing re-shows
''' the main form and repeats the timer bookkeeping only if the timer is still enabled, so a clear
''' followed by the close adds the time once.
''' </summary>
Public Class n1rensyu4
    ''' <summary>
    ''' Keeps at most the last four digits pressed; it starts empty, so the first three presses can
    ''' never match.
    ''' </summary>
    Dim inputCode As String = ""
    Private Sub n1rensyu4_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '練習4が閉じられた
        My.Forms.main.Visible = True
        ' The Enabled check prevents a double count, because Label1_Click disables the timer
        ' before calling Me.Close, which raises this event. Val returns 0 when Tag holds no
        ' leading number.
        If My.Forms.main.Timer1.Enabled = True Then
            My.Forms.main.Timer1.Enabled = False
            My.Settings.n1rensyu4t += Val(My.Forms.main.Timer1.Tag)
        End If
    End Sub

    Private Sub n1rensyu4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'ヒント
        MessageBox.Show("ウインドウの上部に注目", "ヒント")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '最小化と偽る
        Me.WindowState = FormWindowState.Minimized
        ' The code becomes readable in the title, for example on the taskbar button, while the
        ' window is minimized.
        Me.Text = "5816"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '0が押された
        inputCode = inputCode & "0"
        ' Each press adds exactly one character, so the length reaches 5 at most before this trim.
        ' For example, "5816" followed by 0 gives "58160", and Substring(1) drops the oldest
        ' digit, leaving "8160".
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        ' Nothing hides Label1 again, so it stays visible even if later presses change the buffer.
        If inputCode = "5816" Then Label1.Visible = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '1が押された
        inputCode = inputCode & "1"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        '2が押された
        inputCode = inputCode & "2"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        '3が押された
        inputCode = inputCode & "3"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        '4が押された
        inputCode = inputCode & "4"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        '5が押された
        inputCode = inputCode & "5"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        '6が押された
        inputCode = inputCode & "6"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        '7が押された
        inputCode = inputCode & "7"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        '8が押された
        inputCode = inputCode & "8"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        '9が押された
        inputCode = inputCode & "9"
        If inputCode.Length = 5 Then inputCode = inputCode.Substring(1)
        If inputCode = "5816" Then Label1.Visible = True
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        'タイマー
        If My.Forms.main.Timer1.Enabled = True Then
            My.Forms.main.Timer1.Enabled = False
            My.Settings.n1rensyu4t += Val(My.Forms.main.Timer1.Tag)
        End If

        'ラベルがクリックされた
        MessageBox.Show("このゲームは観察力も大事", "問題クリア！！")
        'クリアボタンの文字色を赤くして、クリアを記録
        My.Forms.main.Button4.ForeColor = Color.Red
        ' The main form reads the setting after the form closes.
        My.Settings.n1rensyu4c = True
        ' Close raises FormClosing, which shows the main form again; the timer is already off, so
        ' no second addition happens.
        Me.Close()
    End Sub
End Class
