''' <summary>
''' Opens the sub windows n2jokyu2a and n2jokyu2b with the stage and closes them along with it.
''' Button1 clears the stage: it banks Timer1's ticks into n2jokyu2t, marks Button44 and n2jokyu2c,
''' and closes. FormClosing then finds the timer already off and only restores the menu.
''' </summary>
Public Class n2jokyu2
    Private Sub n2jokyu2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n2jokyu2a.Close()
        n2jokyu2b.Close()
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2jokyu2t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2jokyu2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        n2jokyu2a.Show()
        n2jokyu2b.Show()
    End Sub

    ''' <summary>
    ''' n2jokyu2b enables this only while both sub windows lie on Label1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2jokyu2t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("「押すな」って言われると余計に押したくなるものです", "問題クリア！！")
        main.Button44.ForeColor = Color.Red
        My.Settings.n2jokyu2c = True
        Me.Close()
    End Sub
End Class
