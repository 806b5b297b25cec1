''' <summary>
''' Draws a dial-less analog clock on each timer tick. A new bitmap, sized to the picture box, gets
''' three hands drawn from the centre (150,150): a red 140-pixel second hand, a 100-pixel minute
''' hand and a 60-pixel hour hand. The bitmap then replaces the shown image. The fields x and y hold
''' each hand's endpoint offset in turn. Closing the form makes main visible again.
''' </summary>
Public Class n2saijokyu3
    Dim x, y As Integer

    Private Sub n2saijokyu3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
    End Sub

    Private Sub n2saijokyu3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClientSize = New Size(300, 300)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim ms As Integer = DateTime.Now.Millisecond
        Dim s As Integer = DateTime.Now.Second
        Dim m As Integer = DateTime.Now.Minute
        Dim h As Integer = DateTime.Now.Hour
        Dim bmp As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)

        '針の座標を計算する
        x = 140 * Math.Cos(((s * 6 - 90) + ms * 0.006) * Math.PI / 180)
        ' Subtracting 90 degrees points zero straight up, and ms*0.006 adds the 6 degrees per
        ' second gradually; at s=15, ms=0 the angle is 0, so the tip lands at (290,150).
        y = 140 * Math.Sin(((s * 6 - 90) + ms * 0.006) * Math.PI / 180)
        '第2針を描く
        g.DrawLine(Pens.Red, 150, 150, x + 150, y + 150)

        '針の座標を計算する
        x = 100 * Math.Cos(((m * 6 - 90) + s * 0.1) * Math.PI / 180)
        y = 100 * Math.Sin(((m * 6 - 90) + s * 0.1) * Math.PI / 180)
        '分針を描く
        g.DrawLine(Pens.Black, 150, 150, x + 150, y + 150)

        '針の座標を計算する
        x = 60 * Math.Cos(((h * 30 - 90) + m * 0.5) * Math.PI / 180)
        ' Hour runs 0 to 23, so h=15 gives 360 degrees, the same as 3; m*0.5 spreads each
        ' 30-degree hour step over the hour.
        y = 60 * Math.Sin(((h * 30 - 90) + m * 0.5) * Math.PI / 180)
        '時針を描く
        g.DrawLine(Pens.Black, 150, 150, x + 150, y + 150)

        g.Dispose()
        ' The last tick's picture is released once the new one is shown.
        Dim old As Image = PictureBox1.Image
        PictureBox1.Image = bmp
        If old IsNot Nothing Then old.Dispose()

        Text = "最上級3   " & TimeString

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub
End Class
