''' <summary>
''' Slider panel for n1omake2: each of the five scroll bars drives one label's Top or Left, snapped
''' down to a multiple of 10, and Load seeds the bars from the labels' current positions. Button1
''' checks that all five labels sit at one fixed layout and, if so, hides Label6 and Label8 on
''' n1omake2 and closes the panel.
''' </summary>
Public Class n1omake2a
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All five coordinates must match exactly; And evaluates every comparison, and a miss
        ' leaves the panel open with no message.
        If n1omake2.Label1.Top = 30 And n1omake2.Label2.Left = 60 And n1omake2.Label3.Top = 60 And n1omake2.Label4.Left = 130 And n1omake2.Label5.Top = 140 Then
            n1omake2.Label6.Visible = False
            n1omake2.Label8.Visible = False
            Me.Close()
        End If
    End Sub

    Private Sub VScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar3.Scroll
        ' Rounds down before moving the label, e.g. 47 becomes 40, so labels only land on the same
        ' 10-pixel grid as the targets in Button1_Click.
        VScrollBar3.Value -= VScrollBar3.Value Mod 10
        n1omake2.Label5.Top = VScrollBar3.Value
    End Sub
    Private Sub VScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar2.Scroll
        VScrollBar2.Value -= VScrollBar2.Value Mod 10
        n1omake2.Label3.Top = VScrollBar2.Value

    End Sub
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        HScrollBar1.Value -= HScrollBar1.Value Mod 10
        n1omake2.Label2.Left = HScrollBar1.Value

    End Sub
    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        VScrollBar1.Value -= VScrollBar1.Value Mod 10
        n1omake2.Label1.Top = VScrollBar1.Value

    End Sub
    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        HScrollBar2.Value -= HScrollBar2.Value Mod 10
        n1omake2.Label4.Left = HScrollBar2.Value

    End Sub

    Private Sub n1omake2a_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeding the bars from the labels lets a reopened panel resume from the current layout.
        VScrollBar1.Value = n1omake2.Label1.Top
        HScrollBar1.Value = n1omake2.Label2.Left
        VScrollBar2.Value = n1omake2.Label3.Top
        HScrollBar2.Value = n1omake2.Label4.Left
        VScrollBar3.Value = n1omake2.Label5.Top
    End Sub
End Class
