''' <summary>
''' A puzzle form that shows a scroll bar's value in Label1 and shows the hidden Label3 only while
''' that value is exactly 7465. Two timers hand off to each other, so Button1's caption alternates
''' between two look-alike strings, and the button's message depends on the caption at click time.
''' Clicking Label3 stops main.Timer1, adds its Tag value to n1cyukyu5t, turns main.Button11 red and
''' sets n1cyukyu5c.
''' </summary>
Public Class n1cyukyu5

  Private Sub HScrollBar1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
  End Sub

  Private Sub HScrollBar1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles HScrollBar1.ValueChanged
    Label1.Text = HScrollBar1.Value
    ' Any other value hides Label3 again, so scrolling from 7465 to 7466 makes it disappear.
    If HScrollBar1.Value = 7465 Then
      Label3.Visible = True
    Else
      Label3.Visible = False
    End If
  End Sub

  Private Sub n1cyukyu5_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    main.Visible = True
    If main.Timer1.Enabled = True Then
      main.Timer1.Enabled = False
      My.Settings.n1cyukyu5t += Val(main.Timer1.Tag)
    End If
  End Sub

  Private Sub n1cyukyu5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

  End Sub

  ''' <summary>
  ''' Each tick disables its own timer and enables the other, so only one timer runs at a time.
  ''' </summary>
  Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
    Button1.Text = "ヒント"
    Timer1.Enabled = False
    Timer2.Enabled = True
  End Sub

  Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
    Button1.Text = "ヒソト"
    Timer1.Enabled = True
    Timer2.Enabled = False
  End Sub

  Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
    If Button1.Text = "ヒソト" Then
      MessageBox.Show("ヒントじゃなくてヒソトだったりしてー", "ヒソト")
    Else
      MessageBox.Show("74?5", "よくぞ気づいた")
    End If
  End Sub

  Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
    If main.Timer1.Enabled = True Then
      main.Timer1.Enabled = False
      My.Settings.n1cyukyu5t += Val(main.Timer1.Tag)
    End If
    MessageBox.Show("ヒソト" + vbCrLf + vbCrLf + "ヒソトに一致する情報は見つかりませんでした…", "問題クリアー！！")
    main.Button11.ForeColor = Color.Red
    My.Settings.n1cyukyu5c = True
    Me.Close()
  End Sub

End Class
