''' <summary>
''' All three CheckedChanged handlers run the same test: once CheckBox1, CheckBox2 and CheckBox3 are
''' all checked, a message is shown and all three are cleared. Each clearing re-enters a handler,
''' but the test then fails because a box is unchecked, so the message appears once for each
''' completed set.
''' </summary>
Public Class n1saijokyu2c
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked And CheckBox2.Checked And CheckBox3.Checked Then
            MessageBox.Show("たえずふきつづける風のように…")
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox1.Checked And CheckBox2.Checked And CheckBox3.Checked Then
            MessageBox.Show("たえずふきつづける風のように…")
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox1.Checked And CheckBox2.Checked And CheckBox3.Checked Then
            MessageBox.Show("たえずふきつづける風のように…")
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub
End Class
