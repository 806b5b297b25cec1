''' <summary>
''' Hosts a group of four forms: the A–D menu items show n1saijokyu2a to n1saijokyu2d, and Button1
''' records completion by setting n1saijokyu2c, turning main.Button24 red and closing. Both Button1
''' and FormClosing stop main.Timer1 when it is running and add Val of its Tag to the n1saijokyu2t
''' setting; for example, a Tag of "45" adds 45. Button1 disables the timer before calling Close, so
''' the time is added only once. Closing by any route also closes the four forms and makes main
''' visible again.
''' </summary>
Public Class n1saijokyu2

    Private Sub n1saijokyu2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    Private Sub n1saijokyu2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n1saijokyu2a.Close()
        n1saijokyu2b.Close()
        n1saijokyu2c.Close()
        n1saijokyu2d.Close()
        main.Visible = True
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n1saijokyu2t = My.Settings.n1saijokyu2t + Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n1saijokyu2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub AToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AToolStripMenuItem.Click
        n1saijokyu2a.Show()
    End Sub

    Private Sub BToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BToolStripMenuItem.Click
        n1saijokyu2b.Show()
    End Sub

    Private Sub CToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CToolStripMenuItem.Click
        n1saijokyu2c.Show()
    End Sub

    Private Sub DToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DToolStripMenuItem.Click
        n1saijokyu2d.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n1saijokyu2t = My.Settings.n1saijokyu2t + Val(main.Timer1.Tag)
        End If
        MessageBox.Show("やがて、約束の日は訪れる…", "問題クリア！！")
        main.Button24.ForeColor = Color.Red
        My.Settings.n1saijokyu2c = True
        Me.Close()
    End Sub
End Class
