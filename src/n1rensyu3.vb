''' <summary>
''' Runs a small mouse puzzle: Button1 reveals Label1 to Label10, touching Label1 to Label9 or
''' clicking the bare form hides them and restores the starting buttons, and clicking Label10 clears
''' it. On a clear or on closing, the main form's Timer1 is stopped and its Tag value is added to
''' the n1rensyu3t setting. Because Label10_Click disables the timer before closing the form, the
''' FormClosing check keeps that time from being added twice.
''' </summary>
Public Class n1rensyu3

    Private Sub n1rensyu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        ' Acts only while the labels are showing, so clicks on the form before Button1 is pressed
        ' do nothing.
        If Label1.Visible Then
            MessageBox.Show("この問題はクリック禁止", "警告")
            Label1.Visible = False
            Label2.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            Label7.Visible = False
            Label8.Visible = False
            Label9.Visible = False
            Label10.Visible = False
            Button2.Visible = True
            Button1.Enabled = True
        End If
    End Sub

    Private Sub n1rensyu3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            ' Val yields 0 when the Tag's text is not numeric, so nothing is added in that case.
            My.Settings.n1rensyu3t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MessageBox.Show("黒い所にさわるな", "ヒント")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Button2.Visible = False
        Button1.Enabled = False
    End Sub

    ''' <summary>
    ''' Label10 is not in this list, so it is the one label that can be touched without a reset.
    ''' </summary>
    Private Sub Label1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove, Label2.MouseMove, Label3.MouseMove, Label4.MouseMove, Label5.MouseMove, Label6.MouseMove, Label7.MouseMove, Label8.MouseMove, Label9.MouseMove
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Button2.Visible = True
        Button1.Enabled = True
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1rensyu3t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("まだまだ序の口", "問題クリア！！")
        ' The clear is recorded in two places: the main form's Button3 turns red, and the
        ' n1rensyu3c setting is set.
        main.Button3.ForeColor = Color.Red
        My.Settings.n1rensyu3c = True
        Me.Close()
    End Sub

End Class
