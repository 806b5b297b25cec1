Public Class n1saijokyu5a
    ''' <summary>
    ''' n1saijokyu5b closes this window when the stage ends, cleared or not.
    ''' </summary>
    Private Sub n1saijokyu5a_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n1saijokyu5b.Close()
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n1saijokyu5t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n1saijokyu5a_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        n1saijokyu5b.Show()
    End Sub
End Class
