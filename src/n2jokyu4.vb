''' <summary>
''' Puzzle form that hides the pointer while it is over the form. Timer1 gives Label1 the f8.cur
''' cursor once. Pressing F8 switches that cursor to f3.cur and sets Tag to "ok". Only after that
''' does F3 reveal Label4, show the pointer and restore the default cursor. Clicking Label4 banks
''' main's elapsed time, marks the puzzle cleared and closes, and closing shows main again.
''' </summary>
Public Class n2jokyu4

    Private Sub n2jokyu4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' No MouseLeave comes when the form closes under the pointer, so the Hide from MouseEnter
        ' is undone here.
        Dim pointer As Point = PointToClient(Cursor.Position)
        If ClientRectangle.Contains(pointer) AndAlso GetChildAtPoint(pointer) Is Nothing Then Cursor.Show()
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2jokyu4t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2jokyu4_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Setting Tag makes this step run at most once and unlocks the F3 step below.
        If e.KeyData = Keys.F8 And Me.Tag = "" Then
            Label1.Cursor = New Cursor(Me.GetType(), "f3.cur")
            Me.Tag = "ok"
        End If
        ' F3 pressed before F8 does nothing.
        If e.KeyData = Keys.F3 And Me.Tag = "ok" Then
            Label4.Visible = True
            Cursor.Show()
            Label1.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub n2jokyu4_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub n2jokyu4_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        Cursor.Hide()
    End Sub

    Private Sub n2jokyu4_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Cursor.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Cursor = New Cursor(Me.GetType(), "f8.cur")
        ' Disabling on the first tick makes the cursor change happen only once.
        Timer1.Enabled = False
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2jokyu4t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("ちなみに、問題1つ考えるのに2週間かかりました", "問題クリア！！")
        main.Button42.ForeColor = Color.Red
        My.Settings.n2jokyu4c = True
        ' The closing handler skips the time here because the timer is already disabled.
        Me.Close()
    End Sub
End Class
