''' <summary>
''' Hidden-text puzzle: moving HScrollBar1 slides a five-character window over scrollText, shown in
''' the title once the value reaches 100. Each time the bar hits its Maximum and then returns to 0,
''' Maximum grows by one; when the window shows the target text, Button1 is enabled and the bar
''' locked, and Button1 records the clear and closes.
''' </summary>
Public Class n1omake3
    Private scrollText As String = "                                                                                                                         …                             ……                              なんだこれは？                                        クリアだよ　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

    Private Sub n1omake3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        main.Visible = True
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            My.Settings.n1omake3t += Val(main.Timer1.Tag)

        End If
    End Sub


    Private Sub n1omake3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        If HScrollBar1.Value >= 100 Then
            Me.Text = "おまけ3     " + scrollText.Substring(HScrollBar1.Value, 5)

        Else
            Me.Text = "おまけ3          "
        End If
        ' Example: with Maximum 150, reaching 150 sets Tag to OK; scrolling back to 0 makes
        ' Maximum 151 and clears Tag, so each round trip lets the window start one character
        ' further.
        If HScrollBar1.Value = HScrollBar1.Maximum Then
            HScrollBar1.Tag = "OK"
        ElseIf (HScrollBar1.Value = 0) And (HScrollBar1.Tag = "OK") Then
            HScrollBar1.Maximum += 1
            HScrollBar1.Tag = ""
        End If
        ' Disabling the bar freezes the window on the target, leaving Button1 as the only way on.
        If scrollText.Substring(HScrollBar1.Value, 5) = "クリアだよ" Then
            Button1.Enabled = True
            HScrollBar1.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If main.Timer1.Enabled Then
            main.Timer1.Enabled = False
            ' Stopping the timer here keeps the FormClosing handler from adding the same time
            ' again when Me.Close runs.
            My.Settings.n1omake3t += Val(main.Timer1.Tag)

        End If
        MessageBox.Show("もうネタ切れです", "問題クリア！！")
        main.Button28.ForeColor = Drawing.Color.Red
        My.Settings.n1omake3c = True
        Me.Close()
    End Sub
End Class
