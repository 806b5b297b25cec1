''' <summary>
''' Button1 does nothing when TextBox1 is empty. The exact text "花鳥風月" enables n1saijokyu2.Button1,
''' disables its menu and closes forms a–c and this one. Any other text shows a message.
''' </summary>
Public Class n1saijokyu2d
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" Then
            If TextBox1.Text = "花鳥風月" Then
                n1saijokyu2.Button1.Enabled = True
                n1saijokyu2.MenuStrip1.Enabled = False
                n1saijokyu2a.Close()
                n1saijokyu2b.Close()
                n1saijokyu2c.Close()
                Me.Close()
            Else
                MessageBox.Show("そして、あなたをてらしつづける月のように…")
            End If
        End If
    End Sub
End Class
