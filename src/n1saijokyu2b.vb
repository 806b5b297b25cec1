''' <summary>
''' When HScrollBar1 reaches 30 it shows a message and resets to 0, which fires ValueChanged again
''' without repeating the message.
''' </summary>
Public Class n1saijokyu2b
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll

    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        If HScrollBar1.Value = 30 Then
            MessageBox.Show("おおぞらをはばたく鳥のように…")
            HScrollBar1.Value = 0
        End If
    End Sub
End Class
