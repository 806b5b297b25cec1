Public Class n2saijokyu4a
    ''' <summary>
    ''' x starts at 240 and wraps from 255 to 0, so the grey background fades to white, then drops
    ''' to black.
    ''' </summary>
    Dim x As Integer = 240
    Private Sub n2saijokyu4a_Click(sender As Object, e As EventArgs) Handles Me.Click
        Me.Height = 18
        Me.Width = 18
        Label4.Visible = True
    End Sub

    Private Sub n2saijokyu4a_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window starts at 2x2, or at the smallest window the system allows. A click grows it to
        ' 18x18 so the 16x16 close mark at (1,1) fits. Mono wraps a Height or Width this small to a
        ' huge window far off the screen, but not a ClientSize.
        Me.ClientSize = New Size(2, 2)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        x = x + 1
        If x = 256 Then
            x = 0
        End If
        Me.BackColor = Color.FromArgb(x, x, x)
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Timer1.Enabled = False
        n2saijokyu4.Timer1.Enabled = False
        ' Stopping main.Timer1 here means the stage's own closing handler adds no time again.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2saijokyu4t = My.Settings.n2saijokyu4t + Val(main.Timer1.Tag)
        End If
        MessageBox.Show("ナゾってウインはパソコンをこよなく愛する人たちのために作られたゲームです" & vbCrLf & "（ナゾってウイン2キャッチフレーズより）", "問題クリアー！！")
        main.Button37.ForeColor = Color.Red
        My.Settings.n2saijokyu4c = True
        n2saijokyu4.Close()
    End Sub
End Class
