''' <summary>
''' A puzzle form with six labels that each turn black when clicked, and the Beep call sounds while
''' the mouse moves over a label that is not black yet. Each click handler blackens its own label
''' and then checks all six; once all six are black, the hidden Label7 is shown. Clicking Label7
''' clears the puzzle: it stops main.Timer1, adds the numeric value of its Tag to n1cyukyu4t, turns
''' main.Button12 red, sets n1cyukyu4c and closes. Closing by any route shows main again.
''' </summary>
Public Class n1cyukyu4

  ''' <summary>
  ''' The timer is stopped before Me.Close so that FormClosing sees Enabled as False and skips its
  ''' own add, which means the Tag value is added to n1cyukyu4t once, not twice.
  ''' </summary>
  Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click
    If main.Timer1.Enabled = True Then
      main.Timer1.Enabled = False
      My.Settings.n1cyukyu4t += Val(main.Timer1.Tag)
    End If
    MessageBox.Show("かゆいところを探すような問題です", "問題クリア！！")
    main.Button12.ForeColor = Color.Red
    My.Settings.n1cyukyu4c = True
    Me.Close()
  End Sub
  ''' <summary>
  ''' The six click handlers share one pattern: the clicked label is blackened before the check, so
  ''' the check counts it; clicking a label that is already black only repeats the check.
  ''' </summary>
  Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
    Label1.BackColor = Color.Black
    ' Label7 appears on whichever click blackens the last remaining label, in any click order.
    If Label1.BackColor = Color.Black And Label2.BackColor = Color.Black And Label3.BackColor = Color.Black And Label4.BackColor = Color.Black And Label5.BackColor = Color.Black And Label6.BackColor = Color.Black Then
      Label7.Visible = True
    End If
  End Sub

  Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
    Label2.BackColor = Color.Black
    If Label1.BackColor = Color.Black And Label2.BackColor = Color.Black And Label3.BackColor = Color.Black And Label4.BackColor = Color.Black And Label5.BackColor = Color.Black And Label6.BackColor = Color.Black Then
      Label7.Visible = True
    End If
  End Sub

  Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
    Label3.BackColor = Color.Black
    If Label1.BackColor = Color.Black And Label2.BackColor = Color.Black And Label3.BackColor = Color.Black And Label4.BackColor = Color.Black And Label5.BackColor = Color.Black And Label6.BackColor = Color.Black Then
      Label7.Visible = True
    End If
  End Sub

  Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
    Label6.BackColor = Color.Black
    If Label1.BackColor = Color.Black And Label2.BackColor = Color.Black And Label3.BackColor = Color.Black And Label4.BackColor = Color.Black And Label5.BackColor = Color.Black And Label6.BackColor = Color.Black Then
      Label7.Visible = True
    End If
  End Sub

  Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
    Label5.BackColor = Color.Black
    If Label1.BackColor = Color.Black And Label2.BackColor = Color.Black And Label3.BackColor = Color.Black And Label4.BackColor = Color.Black And Label5.BackColor = Color.Black And Label6.BackColor = Color.Black Then
      Label7.Visible = True
    End If
  End Sub

  Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
    Label4.BackColor = Color.Black
    If Label1.BackColor = Color.Black And Label2.BackColor = Color.Black And Label3.BackColor = Color.Black And Label4.BackColor = Color.Black And Label5.BackColor = Color.Black And Label6.BackColor = Color.Black Then
      Label7.Visible = True
    End If
  End Sub

  ''' <summary>
  ''' Also covers closing without clearing the puzzle: the timer is still enabled then, so its Tag
  ''' value is added here instead of in Label7_Click.
  ''' </summary>
  Private Sub n1cyukyu4_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    main.Visible = True
    If main.Timer1.Enabled = True Then
      main.Timer1.Enabled = False
      My.Settings.n1cyukyu4t += Val(main.Timer1.Tag)
    End If
  End Sub

  Private Sub n1cyukyu4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

  End Sub

  ''' <summary>
  ''' The six MouseMove handlers beep on each mouse-move event over a label that is not black, and
  ''' stop once that label is clicked.
  ''' </summary>
  Private Sub Label1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
    If Label1.BackColor <> Color.Black Then
      Beep()
    End If


  End Sub

  Private Sub Label2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
    If Label2.BackColor <> Color.Black Then
      Beep()
    End If
  End Sub

  Private Sub Label3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
    If Label3.BackColor <> Color.Black Then
      Beep()
    End If
  End Sub

  Private Sub Label4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
    If Label4.BackColor <> Color.Black Then
      Beep()
    End If
  End Sub

  Private Sub Label5_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label5.MouseMove
    If Label5.BackColor <> Color.Black Then
      Beep()
    End If
  End Sub

  Private Sub Label6_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseMove
    If Label6.BackColor <> Color.Black Then
      Beep()
    End If
  End Sub
End Class
