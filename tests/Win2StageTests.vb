''' <summary>
''' The stages of ナゾってウイン2, each played from its menu button to its clear.
''' </summary>
Public Class Win2StageTests
    <Fact>
    Public Sub Chuto2NeedsTheButtonsFromTheRight()
        Play(Sub()
                 Open("Button59")
                 Dim s = Forms.n2chuto2
                 ' The presses must run in exactly this order, ending on Button2. That puts "*" on
                 ' Button4 but not on Button2 and still leaves Label4 hidden. Only the Button3
                 ' then Button2 presses that follow lead to the clearing click on Label4.
                 For Each b In {s.Button6, s.Button7, s.Button5, s.Button6, s.Button5, s.Button4, s.Button2}
                     Click(b)
                 Next
                 Assert.Equal("*", s.Button4.Text)
                 Assert.NotEqual("*", s.Button2.Text)
                 Assert.False(s.Label4.Visible)
                 Click(s.Button3)
                 Click(s.Button2)
                 ' Boxes returns each message box raised by the action as title|text|button.
                 ' Cleared checks that list against the expected clear box for this stage, its
                 ' menu button and its form name.
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリア！！|簡単なヒントは最初だけよ|Button1", "Button59", "n2chuto2")
             End Sub)
    End Sub

    <Fact>
    Public Sub Chuto3ButtonFleesTheMouseButNotTheKeyboard()
        Play(Sub()
                 Open("Button58")
                 Dim s = Forms.n2chuto3
                 ' Hovering Label2 and then clicking Button1 with the mouse must leave Label4
                 ' hidden; the button only gives way to the keyboard.
                 MouseMove(s.Label2)
                 Click(s.Button1)
                 Assert.False(s.Label4.Visible)
                 ' Client point (5, 5) is turned into screen coordinates so that the real pointer
                 ' rests on the form away from Button1. Button1 keeps focus there, so a real space
                 ' key press activates it and shows Label4.
                 Dim bare = s.PointToScreen(New Point(5, 5))
                 Xdo("mousemove " & bare.X & " " & bare.Y)
                 Assert.True(s.Button1.Focused)
                 Xdo("key space")
                 Assert.True(s.Label4.Visible)
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリア！！|マウス操作だけじゃクリアできません|Button1", "Button58", "n2chuto3")
             End Sub)
    End Sub

    <Fact>
    Public Sub Syokyu3NeedsTheCrossOfEnds()
        Play(Sub()
                 Open("Button53")
                 Dim s = Forms.n2syokyu3
                 ' With both bars at Maximum they stay visible. Pulling the horizontal bar back to
                 ' Minimum while the vertical one is still at Maximum hides both of them.
                 Drag(s.HScrollBar1, s.HScrollBar1.Maximum)
                 Drag(s.VScrollBar1, s.VScrollBar1.Maximum)
                 Assert.True(s.HScrollBar1.Visible)
                 Drag(s.HScrollBar1, s.HScrollBar1.Minimum)
                 Assert.False(s.HScrollBar1.Visible Or s.VScrollBar1.Visible)
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリアー！！|タイトル：スクロールバーの十字架|Button1", "Button53", "n2syokyu3")
             End Sub)
    End Sub

    <Fact>
    Public Sub Syokyu4MovesTheButtonWithARightDrag()
        Play(Sub()
                 Open("Button52")
                 Dim s = Forms.n2syokyu4
                 ' The 300 ms pump gives the form time to settle before real pointer input is sent
                 ' through xdotool commands.
                 Pump(300)
                 ' A plain left click on Button1 only gives the hint box and does not move the
                 ' button.
                 Assert.Equal({"ヒント|反対側を使用|Button1"}, Boxes(Sub() Xdo("mousemove " & Center(s.Button1) & " click 1")))
                 Dim before = s.Button1.Location
                 ' In xdotool numbering, button 3 is the right button. Holding it while moving by
                 ' (-40, 60) must shift Button1 by that same offset, so a button at (100, 50) ends
                 ' at (60, 110).
                 Xdo("mousedown 3")
                 Xdo("mousemove_relative -- -40 60")
                 Xdo("mouseup 3")
                 Assert.Equal(before + New Size(-40, 60), s.Button1.Location)
                 ' The moved button must no longer cover Label4, which then takes the clearing
                 ' click.
                 Assert.False(s.Button1.Bounds.IntersectsWith(s.Label4.Bounds))
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリアー！！|×アイコンは色々な手段で隠されているよ|Button1", "Button52", "n2syokyu4")
             End Sub)
    End Sub

    <Fact>
    Public Sub Syokyu5ClearsWithTheMarksLinedUp()
        Play(Sub()
                 Open("Button51")
                 Dim s = Forms.n2syokyu5, a = Forms.n2syokyu5a
                 Pump(300)
                 ' This is the location for form a at which its Label4 lands on the same screen
                 ' spot as s.Label4. For example, with s.Left 200, s.Label4.Left 50 and
                 ' a.Label4.Left 30, a.Left becomes 220 and both labels start at 250.
                 Dim lined = New Point(s.Left + s.Label4.Left - a.Label4.Left, s.Top + s.Label4.Top - a.Label4.Top)
                 ' Offsets of (9, 0) and (0, 3) from the lined-up spot must give no box from
                 ' either label. An offset of (8, -2) must still clear.
                 a.Location = lined + New Size(9, 0)
                 Assert.Empty(Boxes(Sub() Click(s.Label4)))
                 a.Location = lined + New Size(0, 3)
                 Assert.Empty(Boxes(Sub() Click(a.Label4)))
                 a.Location = lined + New Size(8, -2)
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリアー！！|多少ズレていてもクリック出来る事は秘密だよ|Button1", "Button51", "n2syokyu5")
                 ' Clearing hides both forms.
                 Assert.False(s.Visible Or a.Visible)
                 ' After reopening the stage, closing only the companion form must hide n2syokyu5
                 ' as well and bring the main menu back.
                 Open("Button51")
                 Forms.n2syokyu5a.Close()
                 Assert.False(Forms.n2syokyu5.Visible)
                 Assert.True(Forms.main.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Cyukyu2AddsTheGameToTheWorksList()
        Play(Sub()
                 Open("Button49")
                 ' The clear box appears while the works form is open, so its boxes are captured
                 ' inside the callback and checked only after Boxes returns.
                 Dim clearing As List(Of String) = Nothing
                 Dim seen = Boxes(Sub() Click(Forms.n2cyukyu2.Button1),
                                  New Action(Of Form)(
                                      Sub(f)
                                          ' The callback gets the form that the Button1 click
                                          ' opens, which is cast to the works list form.
                                          Dim works = CType(f, nazo250.n2cyukyu2a)
                                          ' PictureBox2 is enabled only while ComboBox1 is at
                                          ' index 1. Running the add menu item shows one box and
                                          ' disables it again, and index 3 is then the state in
                                          ' which Label4 clears.
                                          Assert.False(works.PictureBox2.Enabled)
                                          works.ComboBox1.SelectedIndex = 1
                                          Assert.True(works.PictureBox2.Enabled)
                                          Assert.Equal({"リスト追加|ナゾってウイン2を追加しました|Button1"}, Boxes(Sub() works.ナゾってウイン2を追加ToolStripMenuItem.PerformClick()))
                                          Assert.False(works.PictureBox2.Enabled)
                                          works.ComboBox1.SelectedIndex = 3
                                          clearing = Boxes(Sub() Click(works.Label4))
                                      End Sub))
                 ' Exactly one entry must come back from the Button1 action itself.
                 Assert.Single(seen)
                 Cleared(clearing, "問題クリア！！|昔のソフトなので今は動きません…|Button1", "Button49", "n2cyukyu2")
                 Assert.False(Forms.n2cyukyu2.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Jokyu3RefusesTheCloseWithTheBlankIcon()
        Play(Sub()
                 Open("Button43")
                 Dim s = Forms.n2jokyu3
                 ' At 379 the icon pixel (8, 8) is fully opaque; at 385 its alpha is 0, which is
                 ' the blank icon.
                 Drag(s.HScrollBar1, 379)
                 Assert.Equal(255, s.Icon.ToBitmap().GetPixel(8, 8).A)
                 Drag(s.HScrollBar1, 385)
                 Assert.Equal(0, s.Icon.ToBitmap().GetPixel(8, 8).A)
                 ' With the blank icon, Close must be refused: the form stays visible and Label4
                 ' appears.
                 s.Close()
                 Assert.True(s.Visible)
                 Assert.True(s.Label4.Visible)
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリア！！|勤務中にナゾってするな！（結構いる）|Button1", "Button43", "n2jokyu3")
                 Assert.False(s.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Jokyu4NeedsF8ThenF3()
        Play(Sub()
                 Open("Button42")
                 Dim s = Forms.n2jokyu4
                 ' This waits up to 1000 ms for Label1 to switch away from the default cursor
                 ' before any keys are sent.
                 Pump(1000, Function() s.Label1.Cursor IsNot Cursors.Default)
                 Assert.NotSame(Cursors.Default, s.Label1.Cursor)
                 Raise(s, "OnMouseEnter", EventArgs.Empty)
                 ' F3 alone changes nothing. F8 followed by F3 shows Label4 and puts Label1 back
                 ' on the default cursor.
                 Key(s, Keys.F3)
                 Assert.False(s.Label4.Visible)
                 Key(s, Keys.F8)
                 Key(s, Keys.F3)
                 Assert.True(s.Label4.Visible)
                 Assert.Same(Cursors.Default, s.Label1.Cursor)
                 Cleared(Boxes(Sub() Click(s.Label4)), "問題クリア！！|ちなみに、問題1つ考えるのに2週間かかりました|Button1", "Button42", "n2jokyu4")
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu2LayersHideOnlyWithTheirKeysHeld()
        Play(Sub()
                 Open("Button39")
                 Dim s = Forms.n2saijokyu2
                 Pump(300)
                 ' An unmodified click hides Button1 and disables Button4, but the same plain
                 ' click leaves Button2 visible.
                 Xdo("mousemove " & Center(s.Button1) & " click 1")
                 Assert.False(s.Button1.Visible)
                 Assert.False(s.Button4.Enabled)
                 Xdo("mousemove " & Center(s.Button2) & " click 1")
                 Assert.True(s.Button2.Visible)
                 ' Each layer hides only when clicked with its own modifier held: shift for 2–3,
                 ' ctrl for 4–7, and ctrl+shift for 8–15. Keydown and keyup wrap each single
                 ' click.
                 For Each layer In {New With {.Keys = "shift", .Buttons = {s.Button2, s.Button3}},
                                    New With {.Keys = "ctrl", .Buttons = {s.Button4, s.Button5, s.Button6, s.Button7}},
                                    New With {.Keys = "ctrl+shift", .Buttons = {s.Button8, s.Button9, s.Button10, s.Button11, s.Button12, s.Button13, s.Button14, s.Button15}}}
                     For Each b In layer.Buttons
                         Xdo("mousemove " & Center(b) & " keydown " & layer.Keys & " click 1 keyup " & layer.Keys)
                         ' The button name is passed as the message so a failure names the button
                         ' that stayed visible.
                         Assert.False(b.Visible, b.Name)
                     Next
                 Next
                 Cleared(Boxes(Sub() Xdo("mousemove " & Center(s.Button27) & " click 1")), "問題クリア！！|クリアメッセージのネタがないよー|Button1", "Button39", "n2saijokyu2")
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu3ShowsTheClock()
        Play(Sub()
                 Open("Button38")
                 Dim s = Forms.n2saijokyu3
                 Pump(300)
                 ' The caption must be the stage name, three spaces and a two-digit hh:mm:ss time.
                 Assert.Matches("^最上級3   \d\d:\d\d:\d\d$", s.Text)
                 Dim shown = s.PictureBox1.Image
                 Assert.NotNull(shown)
                 ' This waits up to 300 ms for the picture to be replaced. Reading Width of the
                 ' old Image then throws ArgumentException, as a GDI+ image does once it has been
                 ' disposed.
                 Pump(300, Function() s.PictureBox1.Image IsNot shown)
                 Assert.Throws(Of ArgumentException)(Function() shown.Width)
                 s.Close()
                 Assert.True(Forms.main.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu4TinyWindowOpensOnlyMaximizedAndCountsDown()
        Play(Sub()
                 Open("Button37")
                 Dim s = Forms.n2saijokyu4
                 WithWindowManager(
                     Sub()
                         ' At scroll value 10, with the form not maximized, Button1 must not open
                         ' the tiny form.
                         Drag(s.VScrollBar1, 10)
                         Click(s.Button1)
                         Assert.False(Forms.n2saijokyu4a.Visible)
                         s.WindowState = FormWindowState.Maximized
                         ' This waits up to 3 s until the maximized form's bounds cover the
                         ' screen's working area.
                         Pump(3000, Function() s.Bounds.Contains(Screen.FromControl(s).WorkingArea))
                         ' At value 1 the tiny form opens, hides itself within 1.6 s and leaves
                         ' Button1 disabled.
                         Drag(s.VScrollBar1, 1)
                         Click(s.Button1)
                         Dim tiny = Forms.n2saijokyu4a
                         Assert.True(tiny.Visible)
                         Pump(1600, Function() Not tiny.Visible)
                         Assert.False(tiny.Visible)
                         Assert.False(s.Button1.Enabled)
                         ' Back at value 10 while maximized, Button1 brings the tiny form back in
                         ' a new instance read again from Forms.
                         Drag(s.VScrollBar1, 10)
                         Click(s.Button1)
                         tiny = Forms.n2saijokyu4a
                         Pump(300)
                         Dim area = Screen.FromControl(s).Bounds
                         ' The tiny form must lie inside the screen and cover its centre. On a
                         ' 1920×1080 screen that is the point (960, 540).
                         Assert.True(area.Contains(tiny.Bounds) And tiny.Bounds.Contains(area.Width \ 2, area.Height \ 2))
                         ' Clicking the tiny form itself reveals its Label4, which then clears and
                         ' hides both forms.
                         Click(tiny)
                         Assert.True(tiny.Label4.Visible)
                         Cleared(Boxes(Sub() Click(tiny.Label4)), "問題クリアー！！|ナゾってウインはパソコンをこよなく愛する人たちのために作られたゲームです" & vbCrLf & "（ナゾってウイン2キャッチフレーズより）|Button1", "Button37", "n2saijokyu4")
                         Assert.False(s.Visible Or tiny.Visible)
                     End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu5StopsOnTheRightShapeOnlyBelowTheScreen()
        Play(Sub()
                 Open("Button36")
                 Dim s = Forms.n2saijokyu5
                 Pump(300)
                 ' Before the click, the pointer is placed at (130, 70) in Button1's client
                 ' coordinates.
                 Cursor.Position = s.Button1.PointToScreen(New Point(130, 70))
                 Click(s.Button1)
                 Assert.True(s.Button2.Enabled)
                 Assert.True(s.ClientRectangle.Contains(s.Button2.Bounds) And s.ClientRectangle.Contains(s.Button3.Bounds))
                 Click(s.Button2)
                 ' Button2 then Label2 gives no box, while Button3 then Label2 gives the
                 ' wrong-shape box, as long as the form stays on screen.
                 Assert.Empty(Boxes(Sub() Click(s.Label2)))
                 Click(s.Button3)
                 Assert.Equal({"ダメ|形が違うのでだめー|Button1"}, Boxes(Sub() Click(s.Label2)))
                 ' Moving the form so that its top is 100 px above the primary screen's bottom
                 ' makes the same two presses stop on Label3's image. Label2 then clears.
                 s.Top = Screen.PrimaryScreen.Bounds.Height - 100
                 Click(s.Button2)
                 Click(s.Button3)
                 Assert.Same(s.Label3.Image, s.Label2.Image)
                 Cleared(Boxes(Sub() Click(s.Label2)), "問題クリアー！！|制作者の愛を感じ取れましたか？|Button1", "Button36", "n2saijokyu5")
             End Sub)
    End Sub

    <Fact>
    Public Sub Master2NudgesThePointerToTheCorner()
        Play(Sub()
                 Open("Button34")
                 Dim s = Forms.n2master2
                 ' One tick moves the pointer from (102, 99) to (101, 100), one pixel left and one
                 ' down. Button1 stays disabled after the second tick and is enabled after the
                 ' third.
                 Cursor.Position = New Point(102, 99)
                 Raise(s.Timer1, "OnTick", EventArgs.Empty)
                 Assert.Equal(New Point(101, 100), Cursor.Position)
                 Raise(s.Timer1, "OnTick", EventArgs.Empty)
                 Assert.False(s.Button1.Enabled)
                 Raise(s.Timer1, "OnTick", EventArgs.Empty)
                 Assert.True(s.Button1.Enabled)
                 Cleared(Boxes(Sub() Click(s.Button1)), "問題クリア！！|ここまで来たなら、最期まで…|Button1", "Button34", "n2master2")
             End Sub)
    End Sub

    <Fact>
    Public Sub Master3TilesHideAfterTheirSeconds()
        Play(Sub()
                 Open("Button33")
                 Dim s = Forms.n2master3
                 For Each tile In {New With {.Label = s.Label1, .Timer = s.Timer1}, New With {.Label = s.Label2, .Timer = s.Timer2},
                                   New With {.Label = s.Label3, .Timer = s.Timer3}, New With {.Label = s.Label4, .Timer = s.Timer4}}
                     ' Each tile shows a seconds count from 5 to 30, and its timer interval is
                     ' that count times 1000, so "12" gives 12000 ms.
                     Assert.InRange(CInt(tile.Label.Text), 5, 30)
                     Assert.Equal(CInt(tile.Label.Text) * 1000, tile.Timer.Interval)
                     ' Entering a tile starts its timer and leaving stops it. A tick while the
                     ' pointer is inside hides the tile, and Button2 stays disabled meanwhile.
                     Raise(tile.Label, "OnMouseEnter", EventArgs.Empty)
                     Assert.True(tile.Timer.Enabled)
                     Raise(tile.Label, "OnMouseLeave", EventArgs.Empty)
                     Assert.False(tile.Timer.Enabled)
                     Raise(tile.Label, "OnMouseEnter", EventArgs.Empty)
                     Assert.False(s.Button2.Enabled)
                     Raise(tile.Timer, "OnTick", EventArgs.Empty)
                     Assert.False(tile.Label.Visible)
                 Next
                 ' Once the fourth tile hides, Button1 is disabled and clicking Button2 gives the
                 ' clear box.
                 Assert.False(s.Button1.Enabled)
                 Cleared(Boxes(Sub() Click(s.Button2)), "問題クリアー！！|自力で解いた感動を君に…" & vbCrLf & "（ナゾってウイン2キャッチフレーズより）|Button1", "Button33", "n2master3")
             End Sub)
    End Sub
End Class
