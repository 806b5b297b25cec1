''' <summary>
''' Runs a staged button puzzle in which a click removes a revealed button only if the required
''' modifier keys were held, and clearing a whole tier enables the next one. Button1 opens the Shift
''' tier (Button2 and Button3). That tier opens the Ctrl tier (Button4 to Button7), which opens the
''' Ctrl plus Shift tier (Button8 to Button15), which opens the sixteen finishing buttons (Button16
''' to Button31). The modifier check is passed through each button's Cursor: MouseEnter gives the
''' hovered button focus so it receives key events, KeyDown sets Cursors.Hand when the right
''' modifiers are down, KeyUp resets it to Default, and Click hides the button only when the cursor
''' is Hand. Finishing or closing stops main.Timer1 if it is running, adds its Tag to
''' My.Settings.n2saijokyu2t and shows main again; finishing also sets My.Settings.n2saijokyu2c and
''' turns main.Button39 red.
''' </summary>
Public Class n2saijokyu2
    ''' <summary>
    ''' Entry step of the chain, and the only place in this form that enables Button2 and Button3.
    ''' Hiding Button1 means it can be clicked only once while this form is open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Visible = False
        Button2.Enabled = True
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs on every close, including the Me.Close at the end of the finishing handler, so main
    ''' becomes visible again however the user leaves this form.
    ''' </summary>
    Private Sub n2saijokyu2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' The Enabled test stops the Tag from being added twice. After a finish, the finishing
        ' handler has already turned the timer off and added the Tag before it calls Me.Close, so
        ' this branch is skipped. On an early close the timer may still be running, and the time
        ' spent so far is banked here instead.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            ' Val turns the tag into a Double, and storing the sum in the Integer setting rounds
            ' it back. For example, 120 plus a tag of "35" gives 155.
            My.Settings.n2saijokyu2t = My.Settings.n2saijokyu2t + Val(main.Timer1.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Removes Button2 only if its last KeyDown left the cursor as Hand, which means Shift was down
    ''' while it had focus. A plain click leaves the button showing but still runs the tier check
    ''' below.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Button2.Cursor = Cursors.Hand Then Button2.Visible = False
        ' Both Shift buttons must be hidden before the Ctrl tier opens. A hidden button cannot be
        ' clicked, so the check passes on the click that hides the second one. Example: after a
        ' Shift click hides Button3, a Shift click on Button2 hides it, finds both Visible values
        ' False, and enables Button4 to Button7.
        If Button2.Visible = False And Button3.Visible = False Then
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Button7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Button2_Click with the roles swapped. Hiding the pair in either order reaches
    ''' the same enable step.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Button3.Cursor = Cursors.Hand Then Button3.Visible = False
        If Button2.Visible = False And Button3.Visible = False Then
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Button7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Arms Button2. KeyDown fires on the focused control, and pressing Shift counts as a key
    ''' press. Control.ModifierKeys reads the live keyboard state rather than e, so any key pressed
    ''' while Shift is held also arms the button.
    ''' </summary>
    Private Sub Button2_KeyDown(sender As Object, e As KeyEventArgs) Handles Button2.KeyDown
        ' Only the Shift bit is tested, so Shift together with Ctrl or Alt also gives Hand in this
        ' tier.
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button2.Cursor = Cursors.Hand
        Else
            Button2.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Releasing any key disarms the button. The click has to come while the key is still held; if
    ''' Shift is let go first, the cursor is back to Default and the click only reruns the tier
    ''' check.
    ''' </summary>
    Private Sub Button2_KeyUp(sender As Object, e As KeyEventArgs) Handles Button2.KeyUp
        Button2.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same arming rule as Button2_KeyDown, applied to Button3.
    ''' </summary>
    Private Sub Button3_KeyDown(sender As Object, e As KeyEventArgs) Handles Button3.KeyDown
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button3.Cursor = Cursors.Hand
        Else
            Button3.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Any key release returns Button3 to Default, as for Button2.
    ''' </summary>
    Private Sub Button3_KeyUp(sender As Object, e As KeyEventArgs) Handles Button3.KeyUp
        Button3.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Hovering moves focus to the button under the mouse so the KeyDown and KeyUp handlers fire on
    ''' that button. Without this, key presses go to whichever control last had focus and the
    ''' hovered button is not armed.
    ''' </summary>
    Private Sub Button2_MouseEnter(sender As Object, e As EventArgs) Handles Button2.MouseEnter
        Button2.Focus()
    End Sub

    Private Sub Button3_MouseEnter(sender As Object, e As EventArgs) Handles Button3.MouseEnter
        Button3.Focus()
    End Sub

    ''' <summary>
    ''' The same focus-follows-mouse step for each Ctrl tier button, Button4 to Button7.
    ''' </summary>
    Private Sub Button4_MouseEnter(sender As Object, e As EventArgs) Handles Button4.MouseEnter
        Button4.Focus()
    End Sub

    Private Sub Button5_MouseEnter(sender As Object, e As EventArgs) Handles Button5.MouseEnter
        Button5.Focus()
    End Sub

    Private Sub Button6_MouseEnter(sender As Object, e As EventArgs) Handles Button6.MouseEnter
        Button6.Focus()
    End Sub

    Private Sub Button7_MouseEnter(sender As Object, e As EventArgs) Handles Button7.MouseEnter
        Button7.Focus()
    End Sub

    ''' <summary>
    ''' The third tier arms on Ctrl instead of Shift. Shift alone leaves the cursor at Default, so a
    ''' Shift click from the previous tier does not hide these buttons.
    ''' </summary>
    Private Sub Button4_KeyDown(sender As Object, e As KeyEventArgs) Handles Button4.KeyDown
        ' Only the Control bit is tested, so Ctrl plus Shift also passes here. Example: with
        ' Control Or Shift held, masking with Keys.Control gives Keys.Control and the cursor
        ' becomes Hand.
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Button4.Cursor = Cursors.Hand
        Else
            Button4.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' As in the Shift tier, any key release disarms the button, so the Ctrl key must still be down
    ''' when the click lands.
    ''' </summary>
    Private Sub Button4_KeyUp(sender As Object, e As KeyEventArgs) Handles Button4.KeyUp
        Button4.Cursor = Cursors.Default
    End Sub

    Private Sub Button5_KeyDown(sender As Object, e As KeyEventArgs) Handles Button5.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Button5.Cursor = Cursors.Hand
        Else
            Button5.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button5_KeyUp(sender As Object, e As KeyEventArgs) Handles Button5.KeyUp
        Button5.Cursor = Cursors.Default
    End Sub

    Private Sub Button6_KeyDown(sender As Object, e As KeyEventArgs) Handles Button6.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Button6.Cursor = Cursors.Hand
        Else
            Button6.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button6_KeyUp(sender As Object, e As KeyEventArgs) Handles Button6.KeyUp
        Button6.Cursor = Cursors.Default
    End Sub

    Private Sub Button7_KeyDown(sender As Object, e As KeyEventArgs) Handles Button7.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Button7.Cursor = Cursors.Hand
        Else
            Button7.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button7_KeyUp(sender As Object, e As KeyEventArgs) Handles Button7.KeyUp
        Button7.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' All four Ctrl buttons must be hidden before the Ctrl plus Shift tier is enabled. The four
    ''' Click handlers of this tier differ only in which button they may hide.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Button4.Cursor = Cursors.Hand Then Button4.Visible = False
        ' Example: with Button5, Button6 and Button7 already hidden, a Ctrl click on Button4 hides
        ' it, all four Visible values are False, and the eight next buttons enable. A plain click
        ' on Button4 leaves it showing and enables nothing.
        If Button4.Visible = False And Button5.Visible = False And Button6.Visible = False And Button7.Visible = False Then
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True
            Button15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button4_Click, hiding Button5 when it is armed.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Button5.Cursor = Cursors.Hand Then Button5.Visible = False
        If Button4.Visible = False And Button5.Visible = False And Button6.Visible = False And Button7.Visible = False Then
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True
            Button15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button4_Click, hiding Button6 when it is armed.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Button6.Cursor = Cursors.Hand Then Button6.Visible = False
        If Button4.Visible = False And Button5.Visible = False And Button6.Visible = False And Button7.Visible = False Then
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True
            Button15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button4_Click, hiding Button7 when it is armed.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Button7.Cursor = Cursors.Hand Then Button7.Visible = False
        If Button4.Visible = False And Button5.Visible = False And Button6.Visible = False And Button7.Visible = False Then
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True
            Button15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Focus-follows-mouse for the fourth tier, so the Ctrl and Shift presses reach the hovered
    ''' button.
    ''' </summary>
    Private Sub Button8_MouseEnter(sender As Object, e As EventArgs) Handles Button8.MouseEnter
        Button8.Focus()
    End Sub

    Private Sub Button9_MouseEnter(sender As Object, e As EventArgs) Handles Button9.MouseEnter
        Button9.Focus()
    End Sub

    Private Sub Button10_MouseEnter(sender As Object, e As EventArgs) Handles Button10.MouseEnter
        Button10.Focus()
    End Sub

    Private Sub Button11_MouseEnter(sender As Object, e As EventArgs) Handles Button11.MouseEnter
        Button11.Focus()
    End Sub

    Private Sub Button12_MouseEnter(sender As Object, e As EventArgs) Handles Button12.MouseEnter
        Button12.Focus()
    End Sub

    Private Sub Button13_MouseEnter(sender As Object, e As EventArgs) Handles Button13.MouseEnter
        Button13.Focus()
    End Sub

    Private Sub Button14_MouseEnter(sender As Object, e As EventArgs) Handles Button14.MouseEnter
        Button14.Focus()
    End Sub

    Private Sub Button15_MouseEnter(sender As Object, e As EventArgs) Handles Button15.MouseEnter
        Button15.Focus()
    End Sub


    ''' <summary>
    ''' The fourth tier needs both modifiers at once. Ctrl alone or Shift alone leaves the cursor at
    ''' Default.
    ''' </summary>
    Private Sub Button8_KeyDown(sender As Object, e As KeyEventArgs) Handles Button8.KeyDown
        ' Example: ModifierKeys equal to Control Or Shift masks to Control and to Shift, so both
        ' comparisons are True and the cursor becomes Hand. With only Control held, the Shift mask
        ' gives None, the second comparison fails, and the cursor stays Default.
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button8.Cursor = Cursors.Hand
        Else
            Button8.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Any key release disarms, so both keys must still be down when the click lands.
    ''' </summary>
    Private Sub Button8_KeyUp(sender As Object, e As KeyEventArgs) Handles Button8.KeyUp
        Button8.Cursor = Cursors.Default
    End Sub

    Private Sub Button9_KeyDown(sender As Object, e As KeyEventArgs) Handles Button9.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button9.Cursor = Cursors.Hand
        Else
            Button9.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button9_KeyUp(sender As Object, e As KeyEventArgs) Handles Button9.KeyUp
        Button9.Cursor = Cursors.Default
    End Sub

    Private Sub Button10_KeyDown(sender As Object, e As KeyEventArgs) Handles Button10.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button10.Cursor = Cursors.Hand
        Else
            Button10.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button10_KeyUp(sender As Object, e As KeyEventArgs) Handles Button10.KeyUp
        Button10.Cursor = Cursors.Default
    End Sub

    Private Sub Button11_KeyDown(sender As Object, e As KeyEventArgs) Handles Button11.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button11.Cursor = Cursors.Hand
        Else
            Button11.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button11_KeyUp(sender As Object, e As KeyEventArgs) Handles Button11.KeyUp
        Button11.Cursor = Cursors.Default
    End Sub

    Private Sub Button12_KeyDown(sender As Object, e As KeyEventArgs) Handles Button12.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button12.Cursor = Cursors.Hand
        Else
            Button12.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button12_KeyUp(sender As Object, e As KeyEventArgs) Handles Button12.KeyUp
        Button12.Cursor = Cursors.Default
    End Sub

    Private Sub Button13_KeyDown(sender As Object, e As KeyEventArgs) Handles Button13.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button13.Cursor = Cursors.Hand
        Else
            Button13.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button13_KeyUp(sender As Object, e As KeyEventArgs) Handles Button13.KeyUp
        Button13.Cursor = Cursors.Default
    End Sub

    Private Sub Button14_KeyDown(sender As Object, e As KeyEventArgs) Handles Button14.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button14.Cursor = Cursors.Hand
        Else
            Button14.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button14_KeyUp(sender As Object, e As KeyEventArgs) Handles Button14.KeyUp
        Button14.Cursor = Cursors.Default
    End Sub

    Private Sub Button15_KeyDown(sender As Object, e As KeyEventArgs) Handles Button15.KeyDown
        If (Control.ModifierKeys And Keys.Control) = Keys.Control And (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Button15.Cursor = Cursors.Hand
        Else
            Button15.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Button15_KeyUp(sender As Object, e As KeyEventArgs) Handles Button15.KeyUp
        Button15.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' All eight buttons Button8 to Button15 must be hidden before the sixteen finishing buttons
    ''' enable. The eight Click handlers of this tier share this body and differ only in the button
    ''' they may hide.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Button8.Cursor = Cursors.Hand Then Button8.Visible = False
        ' The check passes only on the click that hides the last of the eight, whichever one that
        ' is. Each earlier armed click just removes its own button.
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button9 when it is armed.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Button9.Cursor = Cursors.Hand Then Button9.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button10 when it is armed.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Button10.Cursor = Cursors.Hand Then Button10.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button11 when it is armed.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Button11.Cursor = Cursors.Hand Then Button11.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button12 when it is armed.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Button12.Cursor = Cursors.Hand Then Button12.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button13 when it is armed.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Button13.Cursor = Cursors.Hand Then Button13.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button14 when it is armed.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Button14.Cursor = Cursors.Hand Then Button14.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same body as Button8_Click, hiding Button15 when it is armed.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If Button15.Cursor = Cursors.Hand Then Button15.Visible = False
        If Button8.Visible = False And Button9.Visible = False And Button10.Visible = False And Button11.Visible = False And Button12.Visible = False And Button13.Visible = False And Button14.Visible = False And Button15.Visible = False Then
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            Button26.Enabled = True
            Button27.Enabled = True
            Button28.Enabled = True
            Button29.Enabled = True
            Button30.Enabled = True
            Button31.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all sixteen finishing buttons. Unlike the earlier tiers, it checks no
    ''' cursor or modifier, so any click on an enabled one completes the puzzle.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, Button31.Click
        ' Stops the timer and banks its Tag here, before Me.Close. That order is why the
        ' FormClosing handler finds the timer off and does not add the Tag a second time.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2saijokyu2t = My.Settings.n2saijokyu2t + Val(main.Timer1.Tag)
        End If
        ' The message box is modal, so the color change, the completion flag and the close below
        ' happen only after the user dismisses it.
        MessageBox.Show("クリアメッセージのネタがないよー", "問題クリア！！")
        ' Marks main.Button39 in red as the visible sign, back on main, that this puzzle was
        ' completed.
        main.Button39.ForeColor = Color.Red
        ' Completion flag in My.Settings. Nothing in this form sets it back to False, and an early
        ' close through FormClosing leaves it unchanged.
        My.Settings.n2saijokyu2c = True
        ' Closing raises FormClosing, which shows main again. The timer is already off at this
        ' point, so no further time is added.
        Me.Close()
    End Sub

    'お詫び
    'クリアメッセージのネタが尽きてしまいました（SCPジョークを入れればよかった／／＞＜／／）。ごめんなさい（／／＞＜／／）
End Class
