''' <summary>
''' A hidden-trick puzzle form. A click on a tiny spot of Button1 unlocks Button2 and Button3; any
''' other click shows n2saijokyu5a modally. Button2 starts Timer1, which cycles Label2 through
''' twelve label images, and Button3 stops it and picks the final image. The winning Label3 image,
''' tagged "OK", appears only when the form has been moved so far down that Label1 sits below the
''' primary screen's bottom edge. Clicking Label2 in that state saves the clear flag and elapsed
''' time to My.Settings, and closing the form always makes main visible again.
''' </summary>
Public Class n2saijokyu5

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cp As Point = Button1.PointToClient(Cursor.Position)
        Dim x As Integer = cp.X
        Dim y As Integer = cp.Y
        ' The target is only x 128–132 and y 68–72 in the button's own client pixels, a 5×5 square
        ' around (130, 70).
        If x > 127 And x < 133 And y > 67 And y < 73 Then
            Button1.Enabled = False
            Button2.Enabled = True
            Me.Height = 380
            Button2.Focus()
            Exit Sub
        End If
        n2saijokyu5a.ShowDialog()
    End Sub


    Private Sub n2saijokyu5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' The time is added only while main.Timer1 runs, and Label2_Click stops it first, so
        ' closing after a clear never adds the time twice.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2saijokyu5t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2saijokyu5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        If Label2.Tag = "" Then
            MessageBox.Show("形が違うのでだめー", "ダメ")
            Exit Sub
        End If
        ' While spinning, the tag is "kaiten", which matches neither check, so a click on Label2
        ' does nothing until Button3 settles it.
        If Label2.Tag = "OK" Then
            If main.Timer1.Enabled = True Then
                main.Timer1.Enabled = False
                My.Settings.n2saijokyu5t += Val(main.Timer1.Tag)
            End If
            MessageBox.Show("制作者の愛を感じ取れましたか？", "問題クリアー！！")
            main.Button36.ForeColor = Color.Red
            My.Settings.n2saijokyu5c = True
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label2.Tag = "kaiten"
        Timer1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Button3.Focus()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim k As Integer
        Dim rdn As System.Random = New System.Random()
        ' Next(12) gives 0–11, so the winning Label3 image can flash by during the spin.
        k = rdn.Next(12)
        Select Case k
            Case 0
                Label2.Image = Label3.Image
            Case 1
                Label2.Image = Label4.Image
            Case 2
                Label2.Image = Label5.Image
            Case 3
                Label2.Image = Label6.Image
            Case 4
                Label2.Image = Label7.Image
            Case 5
                Label2.Image = Label8.Image
            Case 6
                Label2.Image = Label9.Image
            Case 7
                Label2.Image = Label10.Image
            Case 8
                Label2.Image = Label11.Image
            Case 9
                Label2.Image = Label12.Image
            Case 10
                Label2.Image = Label13.Image
            Case 11
                Label2.Image = Label14.Image
        End Select
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim max As Integer
        Dim min As Integer
        Dim x As Integer
        Dim rdn As System.Random

        min = 1
        max = 12
        Button2.Enabled = True
        Button3.Enabled = False
        Timer1.Enabled = False
        Button2.Focus()
        rdn = New System.Random()

        '高さを取得
        Dim sh = Screen.PrimaryScreen.Bounds.Height

        '値を取得
        x = rdn.Next(min, max)
        ' Label1's approximate screen y is the form's top plus Label1.Top plus the title bar, the
        ' border and 4. For example, on a 1080-pixel screen with the form's top at 900, Label1.Top
        ' 200, a 23-pixel caption and a 4-pixel border, the sum is 1131, which exceeds 1080, so
        ' the result is "OK".
        If sh < Me.Top + Label1.Top + SystemInformation.CaptionHeight + SystemInformation.HorizontalResizeBorderThickness + 4 Then
            Label2.Tag = "OK"
            Label2.Image = Label3.Image
        Else
            Label2.Tag = ""
            Select Case x
                Case 1
                    Label2.Image = Label4.Image
                Case 2
                    Label2.Image = Label5.Image
                Case 3
                    Label2.Image = Label6.Image
                Case 4
                    Label2.Image = Label7.Image
                Case 5
                    Label2.Image = Label8.Image
                Case 6
                    Label2.Image = Label9.Image
                Case 7
                    Label2.Image = Label10.Image
                Case 8
                    Label2.Image = Label11.Image
                Case 9
                    Label2.Image = Label12.Image
                Case 10
                    Label2.Image = Label13.Image
                Case 11
                    Label2.Image = Label14.Image
            End Select
        End If
    End Sub
End Class
