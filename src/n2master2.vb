''' <summary>
''' Runs a puzzle in which Timer1 moves the mouse cursor one pixel per axis on each tick toward
''' screen point (100, 100), and the scroll bar sets the tick period in milliseconds. Button1 can be
''' clicked only while the cursor is exactly at that point. Clicking it records the clear and closes
''' the form, and closing always shows main again and adds main's timer time to the total.
''' </summary>
Public Class n2master2
    Dim x As Integer
    Dim y As Integer
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        ' Interval rejects values below 1, so the scroll bar's minimum must stay at 1 or more.
        Timer1.Interval = HScrollBar1.Value
    End Sub

    Private Sub n2master2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        main.Visible = True
        ' Main's timer is switched off before its time is added, so calling Close from
        ' Button1_Click cannot add the same time twice.
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2master2t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' For example, a cursor at (150, 40) gives x = -1 and y = 1, so it moves to (149, 41).
        Select Case Cursor.Position.X
            Case Is > 100
                x = -1
            Case Is < 100
                x = 1
            Case 100
                x = 0
        End Select
        Select Case Cursor.Position.Y
            Case Is > 100
                y = -1
            Case Is < 100
                y = 1
            Case 100
                y = 0
        End Select
        If x = 0 And y = 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
            Cursor.Position = New Point(Cursor.Position.X + x, Cursor.Position.Y + y)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Enabled = False
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2master2t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("ここまで来たなら、最期まで…", "問題クリア！！")
        main.Button34.ForeColor = Color.Red
        My.Settings.n2master2c = True
        Me.Close()
    End Sub

End Class
