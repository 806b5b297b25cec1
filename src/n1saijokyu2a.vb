''' <summary>
''' Shows the same fixed message each time Button1 is clicked.
''' </summary>
Public Class n1saijokyu2a
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MessageBox.Show("いのちをかがやかせながらさく花のように…")
    End Sub
End Class
