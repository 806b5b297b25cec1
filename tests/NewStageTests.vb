''' <summary>
''' The stages whose windows were missing from the first commit, each played to its clear.
''' </summary>
Public Class NewStageTests
    ''' <summary>
    ''' Where n2jokyu2b expects the sub windows: Label1's corner as n2jokyu2b measures it.
    ''' </summary>
    Private Function Spot() As Point
        Dim stage = Forms.n2jokyu2
        ' Adds Label1's offset to the stage's screen corner, then the resize border and 4 pixels
        ' on each axis, plus the caption height vertically; a stage at 100,100 with Label1 at
        ' 20,30, a 4-pixel border and a 20-pixel caption gives 128,158.
        Return New Point(stage.Left + stage.Label1.Left + SystemInformation.HorizontalResizeBorderThickness + 4,
                         stage.Top + stage.Label1.Top + SystemInformation.CaptionHeight + SystemInformation.HorizontalResizeBorderThickness + 4)
    End Function

    <Fact>
    Public Sub Jokyu2ClearsWithBothWindowsOnTheSpot()
        Play(Sub()
                 Open("Button44")
                 Dim stage = Forms.n2jokyu2, a = Forms.n2jokyu2a, b = Forms.n2jokyu2b
                 Assert.True(a.Visible And b.Visible)
                 Assert.Equal("押すな", stage.Button2.Text)
                 a.Location = Spot() + New Size(5, 5)
                 b.Location = Spot() + New Size(40, 0)
                 ' With b 40 pixels right of the spot the caption has already changed but Button1
                 ' is still locked; at 20,20 it unlocks.
                 Assert.Equal("押せ", stage.Button2.Text)
                 Assert.False(stage.Button1.Enabled)
                 b.Location = Spot() + New Size(20, 20)
                 Assert.True(stage.Button1.Enabled)
                 ' The click runs inside Boxes because the clear message is modal; Boxes answers
                 ' it with OK so the click can return.
                 Cleared(Boxes(Sub() Click(stage.Button1)), "問題クリア！！|「押すな」って言われると余計に押したくなるものです|Button1", "Button44", "n2jokyu2")
                 Assert.False(a.Visible Or b.Visible Or stage.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Jokyu2SubWindowOffTheSpotLocksAgain()
        Play(Sub()
                 Open("Button44")
                 Dim stage = Forms.n2jokyu2
                 ' Eleven pixels off for a is enough to keep the stage locked, even with b exactly
                 ' on the spot.
                 Forms.n2jokyu2a.Location = Spot() + New Size(11, 0)
                 Forms.n2jokyu2b.Location = Spot()
                 Assert.Equal("押すな", stage.Button2.Text)
                 Assert.False(stage.Button1.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub Cyukyu3ClearsInTheHiddenWindow()
        Play(Sub()
                 Open("Button48")
                 Dim stage = Forms.n2cyukyu3, hidden = Forms.n2cyukyu3a
                 Assert.True(New Rectangle(stage.Location, stage.Size).Contains(New Rectangle(hidden.Location, hidden.Size)))
                 ' The stage is moved 300 pixels left before the click, as a player uncovers the
                 ' hidden window.
                 stage.Left -= 300
                 Cleared(Boxes(Sub() Click(hidden.Label1)), "問題クリア！！|このあたりからだんだんむずかしくなるよー|Button1", "Button48", "n2cyukyu3")
                 Assert.False(stage.Visible Or hidden.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu5ClearsAfterTheCodeAndTheCountdown()
        Play(Sub()
                 Open("Button21")
                 Dim stage = Forms.n1saijokyu5a, pad = Forms.n1saijokyu5b
                 Assert.True(stage.Visible And pad.Visible)
                 ' Index equals digit: pad.Button10 stands for 0 and Button1 to Button9 for 1 to
                 ' 9.
                 Dim buttons = {pad.Button10, pad.Button1, pad.Button2, pad.Button3, pad.Button4, pad.Button5, pad.Button6, pad.Button7, pad.Button8, pad.Button9}
                 ' Each digit button is given its own digit through its settings dialog.
                 For digit = 1 To 9
                     ' A copy per pass, so the dialog action below answers with this pass's digit.
                     Dim value = digit
                     ' The pointer is moved onto the button first, since the one dialog that opens
                     ' must name this digit in its caption.
                     MouseMove(buttons(digit))
                     Dim seen = Boxes(Sub() pad.設定ToolStripMenuItem.PerformClick(),
                                      New Action(Of Form)(
                                          Sub(f)
                                              Dim dialog = CType(f, nazo250.n1saijokyu5c)
                                              ' The check boxes are binary place values 1, 2, 4
                                              ' and 8: digit 6 ticks CheckBox2 and CheckBox3.
                                              If (value And 1) = 1 Then Click(dialog.CheckBox1)
                                              If (value And 2) = 2 Then Click(dialog.CheckBox2)
                                              If (value And 4) = 4 Then Click(dialog.CheckBox3)
                                              If (value And 8) = 8 Then Click(dialog.CheckBox4)
                                              Click(dialog.Button1)
                                          End Sub))
                     Assert.Equal({digit & "の設定"}, seen)
                 Next
                 ' The code is 0, then 9 down to 1; after its last press the pad hides.
                 For Each digit In {0, 9, 8, 7, 6, 5, 4, 3, 2, 1}
                     Click(buttons(digit))
                 Next
                 Assert.False(pad.Visible)
                 Dim last = Forms.n1saijokyu5e
                 ' Five presses of Button1 come before Button2 gives the clear.
                 For i = 1 To 5
                     Click(last.Button1)
                 Next
                 Cleared(Boxes(Sub() Click(last.Button2)), "問題クリア！！|ナゾってウイン2もやってね|Button1", "Button21", "n1saijokyu5")
                 Assert.False(stage.Visible Or last.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu5OffTheSpotSaysWrong()
        Play(Sub()
                 Open("Button36")
                 Dim stage = Forms.n2saijokyu5
                 ' The real pointer is put at 2,2 inside Button1, a place the test expects to be
                 ' judged wrong.
                 Cursor.Position = stage.Button1.PointToScreen(New Point(2, 2))
                 Dim answer As Form = Nothing
                 ' The answer is a dialog, not a message box, so Boxes reports its caption and
                 ' passes it here; it is kept for the label check and closed so the click can
                 ' return.
                 Dim seen = Boxes(Sub() Click(stage.Button1), New Action(Of Form)(Sub(f)
                                                                                        answer = f
                                                                                        f.Close()
                                                                                    End Sub))
                 Assert.Equal({"最上級5"}, seen)
                 Assert.Equal("ちがう", CType(answer, nazo250.n2saijokyu5a).Label1.Text)
                 Assert.False(stage.Button2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub Master4ClearsWithTheFourthLetterTyped()
        Play(Sub()
                 Open("Button32")
                 Dim stage = Forms.n2master4
                 ' Before any letter is typed, Button1 opens no modal window at all.
                 Assert.Empty(Boxes(Sub() Click(stage.Button1)))
                 Click(stage.CheckBox4)
                 Dim letter = Forms.n2master4d
                 Assert.True(letter.Visible)
                 Assert.Equal("?", letter.Label1.Text)
                 ' Key raises OnKeyDown on the letter window; typing O turns Button1's text into
                 ' NAZO.
                 Key(letter, Keys.O)
                 Assert.Equal("NAZO", stage.Button1.Text)
                 ' Unchecking hides the letter window; checking again and then closing that window
                 ' unchecks the box, and the typed letter still clears the stage.
                 Click(stage.CheckBox4)
                 Assert.False(letter.Visible)
                 Click(stage.CheckBox4)
                 Forms.n2master4d.Close()
                 Assert.False(stage.CheckBox4.Checked)
                 Cleared(Boxes(Sub() Click(stage.Button1)), "問題クリアー！！|出来なくてトーゼン　出来ればきっとクレイジー！！" & vbCrLf & "（ナゾってウイン2キャッチフレーズより）|Button1", "Button32", "n2master4")
             End Sub)
    End Sub
End Class
