''' <summary>
''' Runs a hover puzzle with four labels, each showing a random number of seconds. Each label has
''' its own timer, which hides the label once the pointer has stayed on it that long. Entering a
''' label starts its timer and leaving stops it, so the count starts again on the next entry. Once
''' all four labels are hidden, Button1 (the reroll) is disabled and Button2 is enabled. Button2
''' adds main's time to n2master3t, sets n2master3c, colors main.Button33 red and closes the form,
''' and closing always shows main again.
''' </summary>
Public Class n2master3
    Private Sub n2master3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        main.Visible = True
        ' Time is added only while main's timer is running, and that timer is switched off first
        ' so that calling Close from Button2_Click adds nothing more.
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2master3t += Val(main.Timer1.Tag)
        End If
    End Sub
    Private Sub n2master3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim n1, n2, n3, n4 As Integer
        Dim random As New Random
        ' The upper bound of Next is exclusive, so each value is from 5 to 30. For example, n1 =
        ' 12 gives Timer1 an interval of 12000 ms and Label1 shows 12.
        n1 = random.Next(5, 31)
        n2 = random.Next(5, 31)
        n3 = random.Next(5, 31)
        n4 = random.Next(5, 31)
        Timer1.Interval = n1 * 1000
        Timer2.Interval = n2 * 1000
        Timer3.Interval = n3 * 1000
        Timer4.Interval = n4 * 1000
        Label1.Text = n1
        Label2.Text = n2
        Label3.Text = n3
        Label4.Text = n4
    End Sub
    ''' <summary>
    ''' Rerolls all four waits the same way as Load. Labels that are already hidden stay hidden and
    ''' still count toward the all-hidden check.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim n1, n2, n3, n4 As Integer
        Dim random As New Random
        n1 = random.Next(5, 31)
        n2 = random.Next(5, 31)
        n3 = random.Next(5, 31)
        n4 = random.Next(5, 31)
        Timer1.Interval = n1 * 1000
        Timer2.Interval = n2 * 1000
        Timer3.Interval = n3 * 1000
        Timer4.Interval = n4 * 1000
        Label1.Text = n1
        Label2.Text = n2
        Label3.Text = n3
        Label4.Text = n4
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Timer1.Enabled = True
    End Sub
    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Any of the four timer ticks can hide the last visible label, so each handler repeats the
    ''' same all-hidden check that unlocks Button2.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label1.Visible = False
        If Label1.Visible = False And Label2.Visible = False And Label3.Visible = False And Label4.Visible = False Then
            ' The reroll is disabled here so the intervals cannot change once every label is
            ' hidden.
            Button1.Enabled = False
            Button2.Enabled = True
        End If
    End Sub
    Private Sub Label2_MouseEnter(sender As Object, e As EventArgs) Handles Label2.MouseEnter
        Timer2.Enabled = True
    End Sub
    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Timer2.Enabled = False
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Label2.Visible = False
        If Label1.Visible = False And Label2.Visible = False And Label3.Visible = False And Label4.Visible = False Then
            Button1.Enabled = False
            Button2.Enabled = True

        End If
    End Sub
    Private Sub Label3_MouseEnter(sender As Object, e As EventArgs) Handles Label3.MouseEnter
        Timer3.Enabled = True
    End Sub
    Private Sub Label3_MouseLeave(sender As Object, e As EventArgs) Handles Label3.MouseLeave
        Timer3.Enabled = False
    End Sub
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Label3.Visible = False
        If Label1.Visible = False And Label2.Visible = False And Label3.Visible = False And Label4.Visible = False Then
            Button1.Enabled = False
            Button2.Enabled = True
        End If
    End Sub
    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        Timer4.Enabled = True
    End Sub
    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Timer4.Enabled = False
    End Sub
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Label4.Visible = False
        If Label1.Visible = False And Label2.Visible = False And Label3.Visible = False And Label4.Visible = False Then
            Button1.Enabled = False
            Button2.Enabled = True
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Stopping main's timer here means the FormClosing handler that runs after Close finds it
        ' off and does not add the time again.
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n2master3t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("自力で解いた感動を君に…" & vbCrLf & "（ナゾってウイン2キャッチフレーズより）", "問題クリアー！！")
        main.Button33.ForeColor = Color.Red
        My.Settings.n2master3c = True
        Me.Close()
    End Sub
End Class
