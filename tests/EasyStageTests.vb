''' <summary>
''' The stages of ナゾってWIN EASY バージョン, each played from its menu button to its clear.
''' </summary>
Public Class EasyStageTests
    <Fact>
    Public Sub Rensyu3ReachesTheMarkWithoutTouchingAWall()
        ' Button1 shows the mark Label10, and passing over Label5 hides it again while showing
        ' Button2, so each later attempt begins with another Button1 click.
        Play(Sub()
                 Open("Button3")
                 Dim s = Forms.n1rensyu3
                 Click(s.Button1)
                 Assert.True(s.Label10.Visible)
                 MouseMove(s.Label5)
                 Assert.False(s.Label10.Visible)
                 Assert.True(s.Button2.Visible)
                 Click(s.Button1)
                 MouseMove(s.Label10)
                 ' Clicking the form while the mark shows raises one warning box and hides the
                 ' mark, which is why Button1 is clicked a third time before the clearing click on
                 ' Label10.
                 Assert.Equal({"警告|この問題はクリック禁止|Button1"}, Boxes(Sub() Click(s)))
                 Assert.False(s.Label10.Visible)
                 Click(s.Button1)
                 ' Cleared receives the boxes of the clearing click along with the menu button and
                 ' the stage name, the same pair that main_Load and the click handlers tie
                 ' together.
                 Cleared(Boxes(Sub() Click(s.Label10)), "問題クリア！！|まだまだ序の口|Button1", "Button3", "n1rensyu3")
             End Sub)
    End Sub

    <Fact>
    Public Sub Rensyu4TakesTheCodeFromTheTitle()
        Play(Sub()
                 Open("Button4")
                 Dim s = Forms.n1rensyu4
                 Click(s.Button1)
                 Assert.Equal("5816", s.Text)
                 s.WindowState = FormWindowState.Normal
                 ' 5, 8, 1, 7 is wrong; the last four of 1, 5, 8, 1, 6 are right.
                 For Each b In {s.Button12, s.Button9, s.Button4, s.Button10}
                     Click(b)
                 Next
                 ' The wrong four leave Label1 hidden, and the next presses follow without any
                 ' reset, so a fresh try needs no clearing first.
                 Assert.False(s.Label1.Visible)
                 For Each b In {s.Button4, s.Button12, s.Button9, s.Button4, s.Button11}
                     Click(b)
                 Next
                 Assert.True(s.Label1.Visible)
                 Cleared(Boxes(Sub() Click(s.Label1)), "問題クリア！！|このゲームは観察力も大事|Button1", "Button4", "n1rensyu4")
             End Sub)
    End Sub

    <Fact>
    Public Sub Rensyu5OpensOnlyAtTheMiddle()
        Play(Sub()
                 Open("Button5")
                 Dim s = Forms.n1rensyu5
                 ' 1499 leaves Button2 disabled; 1500, echoed in Label1, is the position that
                 ' enables it.
                 Drag(s.VScrollBar1, 1499)
                 Assert.False(s.Button2.Enabled)
                 Drag(s.VScrollBar1, 1500)
                 Assert.Equal("1500", s.Label1.Text)
                 Cleared(Boxes(Sub() Click(s.Button2)), "問題クリア！！|このゲームは辛抱も大事|Button1", "Button5", "n1rensyu5")
             End Sub)
    End Sub

    <Fact>
    Public Sub Syokyu1MarkShowsInTheEnlargedWindow()
        Play(Sub()
                 Open("Button10")
                 Dim s = Forms.n1syokyu1
                 ' While Label1 lies outside the client area, a click on it raises no box. Once
                 ' ClientSize reaches 20 pixels past its right and bottom edges, the same click
                 ' clears.
                 Assert.False(s.ClientRectangle.IntersectsWith(s.Label1.Bounds))
                 Assert.Equal({}, Boxes(Sub() Click(s.Label1)))
                 s.ClientSize = New Size(s.Label1.Right + 20, s.Label1.Bottom + 20)
                 Assert.True(s.ClientRectangle.Contains(s.Label1.Bounds))
                 Cleared(Boxes(Sub() Click(s.Label1)), "問題クリア！！|些細な変化に気付きましたね|Button1", "Button10", "n1syokyu1")
             End Sub)
    End Sub

    <Fact>
    Public Sub Syokyu2TakesNazoInOneCaseOnly()
        Play(Sub()
                 Open("Button9")
                 Dim s = Forms.n1syokyu2
                 s.TextBox1.Text = "Nazo"
                 Assert.False(s.Label1.Visible)
                 s.TextBox1.Text = "NAZO"
                 Cleared(Boxes(Sub() Click(s.Label1)), "問題クリア！！|どうですか？ムズカシイ？|Button1", "Button9", "n1syokyu2")
             End Sub)
    End Sub

    <Fact>
    Public Sub Syokyu5TakesTheLastSixDigits()
        Play(Sub()
                 Open("Button6")
                 Dim s = Forms.n1syokyu5
                 ' Index 0 is Nothing so that digits(d) is ButtonD for d from 1 to 6.
                 Dim digits = {Nothing, s.Button1, s.Button2, s.Button3, s.Button4, s.Button5, s.Button6}
                 For Each d In {3, 6, 4, 5, 1}
                     Click(digits(d))
                 Next
                 Assert.False(s.Button9.Visible)
                 ' All twelve presses run 3,6,4,5,1,2,3,6,4,5,2,1, and their last six,
                 ' 3,6,4,5,2,1, show Button9, so earlier presses never need undoing.
                 For Each d In {2, 3, 6, 4, 5, 2, 1}
                     Click(digits(d))
                 Next
                 Assert.True(s.Button9.Visible)
                 Cleared(Boxes(Sub() Click(s.Button9)), "問題クリア！！|ピント" & vbCrLf & vbCrLf & "1.カメラなどのレンズの焦点" & vbCrLf & "2.（話などの）要点、着眼点|Button1", "Button6", "n1syokyu5")
             End Sub)
    End Sub

    <Fact>
    Public Sub Chukyu1SlidesTheHiddenWindowIn()
        Play(Sub()
                 Open("Button15")
                 Dim s = Forms.n1chukyu1, hidden = Forms.n1chukyu1a
                 ' Left follows the bar as value minus 220: 40 gives -180 and 100 gives -120. A
                 ' right edge from 1 to 30 then means the window is 121 to 150 pixels wide.
                 Assert.Equal(-220, hidden.Left)
                 Drag(s.HScrollBar1, 40)
                 Assert.Equal(-180, hidden.Left)
                 Drag(s.HScrollBar1, 100)
                 Assert.InRange(hidden.Right, 1, 30)
                 ' The edge that peeks in is dragged onto the screen.
                 hidden.Left = 0
                 Cleared(Boxes(Sub() Click(hidden.Label3)), "問題クリア！！|隠すのは得意です！|Button1", "Button15", "n1cyukyu1")
                 ' Clearing from the hidden window closes both it and the stage window.
                 Assert.False(s.Visible Or hidden.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub Cyukyu3MarkShowsOnlyOverTheBareForm()
        Play(Sub()
                 Open("Button13")
                 Dim s = Forms.n1cyukyu3
                 MouseMove(s)
                 Assert.True(s.Label3.Visible)
                 ' A left press at (5, 5) on the form itself raises these two boxes in this order
                 ' and hides the mark.
                 Dim press = Boxes(Sub() Raise(s, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
                 Assert.Equal({"警告|この問題はクリック禁止|Button1", "隠しメッセージ|ヒントはなしだヨン|Button1"}, press)
                 Assert.False(s.Label3.Visible)
                 MouseMove(s)
                 ' Moving from the form onto Label1 hides the mark, so the test moves back onto
                 ' the bare form before the clearing click.
                 MouseMove(s.Label1)
                 Assert.False(s.Label3.Visible)
                 MouseMove(s)
                 Cleared(Boxes(Sub() Click(s.Label3)), "問題クリア！！|この問題はいろんな解き方があるようです|Button1", "Button13", "n1cyukyu3")
             End Sub)
    End Sub

    <Fact>
    Public Sub Cyukyu4NeedsAllSixSpotsInAnyOrder()
        Play(Sub()
                 Open("Button12")
                 Dim s = Forms.n1cyukyu4
                 ' Label3 is clicked twice but counts once, and with Label5 still missing, five
                 ' distinct spots leave Label7 hidden.
                 For Each spot In {s.Label6, s.Label2, s.Label4, s.Label1, s.Label3, s.Label3}
                     Click(spot)
                 Next
                 Assert.False(s.Label7.Visible)
                 Click(s.Label5)
                 Assert.True(s.Label7.Visible)
                 Cleared(Boxes(Sub() Click(s.Label7)), "問題クリア！！|かゆいところを探すような問題です|Button1", "Button12", "n1cyukyu4")
             End Sub)
    End Sub

    <Fact>
    Public Sub Cyukyu5HintsOnlyWhileTheButtonSaysHint()
        Play(Sub()
                 Open("Button11")
                 Dim s = Forms.n1cyukyu5
                 ' While the caption still reads ヒソト, a click gives only the decoy box; the test
                 ' pumps until the caption reads ヒント before asking for the real hint.
                 Assert.Equal({"ヒソト|ヒントじゃなくてヒソトだったりしてー|Button1"}, Boxes(Sub() Click(s.Button1)))
                 Pump(10600, Function() s.Button1.Text = "ヒント")
                 Assert.Equal({"よくぞ気づいた|74?5|Button1"}, Boxes(Sub() Click(s.Button1)))
                 ' The hint leaves one digit open; 7455 keeps Label3 hidden and 7465 shows it.
                 Drag(s.HScrollBar1, 7455)
                 Assert.False(s.Label3.Visible)
                 Drag(s.HScrollBar1, 7465)
                 Cleared(Boxes(Sub() Click(s.Label3)), "問題クリアー！！|ヒソト" & vbCrLf & vbCrLf & "ヒソトに一致する情報は見つかりませんでした…|Button1", "Button11", "n1cyukyu5")
             End Sub)
    End Sub

    <Fact>
    Public Sub Jokyu4AnswersFromTheClipboard()
        Play(Sub()
                 Open("Button17")
                 Assert.StartsWith("Q1.2685+2594=", Clipboard.GetText())
                 Dim s = Forms.n1jokyu4
                 Drag(s.VScrollBar1, 369)
                 ' The vertical bar sets the window's Height directly, so 369 gives 369.
                 Assert.Equal(369, s.Height)
                 ' 判定 is high enough for its caption to be drawn.
                 Pump(300)
                 Dim shot As New Bitmap(s.Button1.Width, s.Button1.Height)
                 Graphics.FromImage(shot).CopyFromScreen(s.Button1.PointToScreen(Point.Empty), Point.Empty, shot.Size)
                 ' At least one pixel of the captured button must have a brightness below 0.3,
                 ' which shows that its dark caption was painted on the screen.
                 Assert.Contains(True, From x In Enumerable.Range(0, shot.Width) From y In Enumerable.Range(0, shot.Height) Select shot.GetPixel(x, y).GetBrightness() < 0.3)
                 s.ComboBox1.SelectedIndex = 2
                 s.ComboBox2.SelectedIndex = 1
                 s.ComboBox3.SelectedIndex = 3
                 s.ComboBox4.SelectedIndex = 0
                 s.ComboBox5.SelectedIndex = 1
                 ' Four combo boxes stay fixed across both tries, so the one wrong entry is
                 ' ComboBox5 at index 1, and index 2 completes the answer.
                 Assert.Equal({"ちがう|ぶー|Button1"}, Boxes(Sub() Click(s.Button1)))
                 s.ComboBox5.SelectedIndex = 2
                 Assert.Equal({"やったね！|全問正解！！|Button1"}, Boxes(Sub() Click(s.Button1)))
                 Cleared(Boxes(Sub() Click(s.Label6)), "問題クリア！！|絶対に解けない問題はないからガンバレ!|Button1", "Button17", "n1jokyu4")
                 ' Clearing empties the clipboard; reopening and closing without a clear shows one
                 ' box and empties it as well.
                 Assert.False(Clipboard.ContainsText())
                 Open("Button17")
                 Assert.Equal({"メッセージ|記憶消去完了|Button1"}, Boxes(Sub() Forms.n1jokyu4.Close()))
                 Assert.False(Clipboard.ContainsText())
             End Sub)
    End Sub

    <Fact>
    Public Sub Saijokyu2OpensWithTheWordFromTheClues()
        Play(Sub()
                 Open("Button24")
                 Dim s = Forms.n1saijokyu2
                 s.AToolStripMenuItem.PerformClick()
                 ' Each menu item opens one clue window, and each of those windows gives its line
                 ' of the clue through a single box.
                 Assert.Equal({"|いのちをかがやかせながらさく花のように…|Button1"}, Boxes(Sub() Click(Forms.n1saijokyu2a.Button1)))
                 s.BToolStripMenuItem.PerformClick()
                 Assert.Equal({"|おおぞらをはばたく鳥のように…|Button1"}, Boxes(Sub() Drag(Forms.n1saijokyu2b.HScrollBar1, 30)))
                 s.CToolStripMenuItem.PerformClick()
                 Dim c = Forms.n1saijokyu2c
                 Assert.Equal({"|たえずふきつづける風のように…|Button1"}, Boxes(Sub()
                                                                           Click(c.CheckBox2)
                                                                           Click(c.CheckBox3)
                                                                           Click(c.CheckBox1)
                                                                       End Sub))
                 ' After the boxes are checked in the order 2, 3, 1, the clue appears and all
                 ' three are unchecked again.
                 Assert.False(c.CheckBox1.Checked Or c.CheckBox2.Checked Or c.CheckBox3.Checked)
                 s.DToolStripMenuItem.PerformClick()
                 Dim d = Forms.n1saijokyu2d
                 d.TextBox1.Text = "花鳥風"
                 ' Three of the four characters give only the last clue; the full word closes
                 ' windows a, c and d and disables MenuStrip1.
                 Assert.Equal({"|そして、あなたをてらしつづける月のように…|Button1"}, Boxes(Sub() Click(d.Button1)))
                 d.TextBox1.Text = "花鳥風月"
                 Click(d.Button1)
                 Assert.False(Forms.n1saijokyu2a.Visible Or c.Visible Or d.Visible)
                 Assert.False(s.MenuStrip1.Enabled)
                 Cleared(Boxes(Sub() Click(s.Button1)), "問題クリア！！|やがて、約束の日は訪れる…|Button1", "Button24", "n1saijokyu2")
             End Sub)
    End Sub

    <Fact>
    Public Sub Omake2BlocksMustSitOnTheirPlaces()
        Play(Sub()
                 Open("Button29")
                 Dim s = Forms.n1omake2
                 Raise(s.Label8, "OnMouseHover", EventArgs.Empty)
                 Dim panel = Forms.n1omake2a
                 Assert.True(panel.Visible)
                 ' A drag lands on a multiple of ten towards zero: 37 is 30, -215 is -210.
                 Drag(panel.HScrollBar1, -215)
                 Assert.Equal(-210, s.Label2.Left)
                 Drag(panel.VScrollBar1, 37)
                 Drag(panel.HScrollBar1, 64)
                 Drag(panel.VScrollBar2, 60)
                 Drag(panel.HScrollBar2, 139)
                 Drag(panel.VScrollBar3, 150)
                 ' With VScrollBar3 at 150, Label5 sits at 150 rather than 140, and Button1 leaves
                 ' Label6 showing.
                 Click(panel.Button1)
                 Assert.True(s.Label6.Visible)
                 Drag(panel.VScrollBar3, 145)
                 ' The five blocks now sit at 30, 60, 60, 130 and 140, from drags of 37, 64, 60,
                 ' 139 and 145. That layout lets Button1 hide Label6, Label8 and the panel.
                 Assert.Equal({30, 60, 60, 130, 140}, {s.Label1.Top, s.Label2.Left, s.Label3.Top, s.Label4.Left, s.Label5.Top})
                 Click(panel.Button1)
                 Assert.False(s.Label6.Visible Or s.Label8.Visible Or panel.Visible)
                 Cleared(Boxes(Sub() Click(s.Label7)), "問題クリア！！|個人的にいい問題だと思います|Button1", "Button29", "n1omake2")
             End Sub)
    End Sub

    <Fact>
    Public Sub Omake3GrowsUntilTheTitleSaysClear()
        Play(Sub()
                 Open("Button28")
                 Dim s = Forms.n1omake3
                 Drag(s.HScrollBar1, 100)
                 Drag(s.HScrollBar1, 50)
                 ' Returning to 50 from the maximum adds nothing; only a drag back to 0 grows the
                 ' maximum by one, from 100 to 101.
                 Assert.Equal(100, s.HScrollBar1.Maximum)
                 Drag(s.HScrollBar1, 0)
                 Assert.Equal(101, s.HScrollBar1.Maximum)
                 ' Full sweeps repeat until the bar is disabled; the limit of 1000 ends the loop
                 ' if it never disables, and the title assert then fails.
                 Do While s.HScrollBar1.Enabled AndAlso s.HScrollBar1.Maximum < 1000
                     Drag(s.HScrollBar1, s.HScrollBar1.Maximum)
                     If s.HScrollBar1.Enabled Then Drag(s.HScrollBar1, 0)
                 Loop
                 Assert.Equal("おまけ3     クリアだよ", s.Text)
                 Cleared(Boxes(Sub() Click(s.Button1)), "問題クリア！！|もうネタ切れです|Button1", "Button28", "n1omake3")
             End Sub)
    End Sub
End Class
