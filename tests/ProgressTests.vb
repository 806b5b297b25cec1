''' <summary>
''' マスター5, the clear-time report with its save reset, and the progress saved between runs.
''' </summary>
Public Class ProgressTests
    ''' <summary>
    ''' The answer the test types; the clear message checked at the end repeats it.
    ''' </summary>
    Private Const Phrase = "最後までナゾってくれて本当にありがとう"

    <Fact>
    Public Sub Master5TreeShowsTheChosenStagesClearMessage()
        Play(Sub()
                 Open("Button31")
                 Dim s = Forms.n2master5
                 ' Third-level nodes under the first two roots are stages: selecting one shows its
                 ' clear message, while a group node shows none.
                 Dim easy = s.TreeView1.Nodes(0), win2 = s.TreeView1.Nodes(1)
                 Assert.Equal({"クリアメッセージ|まだまだ序の口|Button1"}, Boxes(Sub() s.TreeView1.SelectedNode = easy.Nodes(0).Nodes(2)))
                 Assert.Equal({"クリアメッセージ|このあたりからだんだんむずかしくなるよー|Button1"}, Boxes(Sub() s.TreeView1.SelectedNode = win2.Nodes(2).Nodes(2)))
                 Assert.Empty(Boxes(Sub() s.TreeView1.SelectedNode = win2.Nodes(2)))
                 ' For this node the message is whatever TextBox1 holds when the node is selected.
                 s.TextBox1.Text = "なぞ"
                 Assert.Equal({"クリアメッセージ|なぞ|Button1"}, Boxes(Sub() s.TreeView1.SelectedNode = win2.Nodes(5).Nodes(3)))
             End Sub)
    End Sub

    <Fact>
    Public Sub Master5TimesTabShowsEachSlotOfTheGroup()
        Play(Sub()
                 ' Times are in seconds: 3725 is 1 h 2 min 5 s and 5400 is 1 h 30 min 0 s;
                 ' n1rensyu4t is set without its c flag, so that stage still reads as not cleared.
                 Settings.n1rensyu1c = True
                 Settings.n1rensyu1t = 3725
                 Settings.n1rensyu3c = True
                 Settings.n1rensyu3t = 5400
                 Settings.n1rensyu4t = 99
                 Settings.n2master5c = True
                 Settings.n2master5t = 61
                 Open("Button31")
                 Dim s = Forms.n2master5
                 s.TabControl1.SelectedTab = s.TabPage2
                 Dim slots = Function() {s.Label9.Text, s.Label10.Text, s.Label11.Text, s.Label12.Text, s.Label13.Text}
                 s.TreeView2.SelectedNode = s.TreeView2.Nodes(0).Nodes(0)
                 ' Slots 1 and 3 carry the n1rensyu1 and n1rensyu3 times; slot 4 ignores
                 ' n1rensyu4t, as its c flag is unset.
                 Assert.Equal({"1時間2分5秒", "クリアしてません", "1時間30分0秒", "クリアしてません", "クリアしてません"}, slots())
                 s.TreeView2.SelectedNode = s.TreeView2.Nodes(1).Nodes(5)
                 ' Here the first slot stays blank and the fifth shows n2master5's 61 seconds as 0
                 ' h 1 min 1 s.
                 Assert.Equal({"", "クリアしてません", "クリアしてません", "クリアしてません", "0時間1分1秒"}, slots())
                 s.TreeView2.SelectedNode = s.TreeView2.Nodes(0).Nodes(2)
                 Assert.Equal("", s.Label10.Text)
                 s.TreeView2.SelectedNode = s.TreeView2.Nodes(1)
                 Assert.Equal({"", "", "", "", ""}, slots())
                 s.TreeView2.SelectedNode = s.TreeView2.Nodes(0).Nodes(0)
                 s.TabControl1.SelectedTab = s.TabPage1
                 Assert.Equal({"", "", "", "", ""}, slots())
             End Sub)
    End Sub

    <Fact>
    Public Sub Master5FlashesEveryEleventhTickWhileItsTabIsShown()
        Play(Sub()
                 Open("Button31")
                 Dim s = Forms.n2master5
                 ' A window manager makes the form active, which the focus check on TextBox2 below
                 ' needs.
                 WithWindowManager(
                     Sub()
                         s.TabControl1.SelectedTab = s.TabPage3
                         ' Showing TabPage3 starts Timer1 and blackens the form; TabPage4 later
                         ' stops it and restores the system colour.
                         Assert.True(s.Timer1.Enabled)
                         Assert.Equal(Color.Black, s.BackColor)
                         ' Ticks are raised directly rather than waited for, so the count is
                         ' exact: ten leave the form black.
                         For tick = 1 To 10
                             Raise(s.Timer1, "OnTick", EventArgs.Empty)
                         Next
                         Assert.Equal(Color.Black, s.BackColor)
                         ' Twenty-one flashes run once round the phrase and its space.
                         For flash = 1 To 21
                             Do While s.ProgressBar1.Value < 100
                                 Raise(s.Timer1, "OnTick", EventArgs.Empty)
                             Loop
                             ' With the bar at 100, the next tick empties it, flashes the form
                             ' white and focuses TextBox2.
                             Raise(s.Timer1, "OnTick", EventArgs.Empty)
                             Assert.Equal(0, s.ProgressBar1.Value)
                             Assert.Equal(Color.FromArgb(255, 255, 255), s.BackColor)
                             Assert.True(s.TextBox2.Focused)
                             ' Timer2 runs on the real message loop; Pump waits up to 3 s for it
                             ' to disable itself, which returns the form to black.
                             Pump(3000, Function() Not s.Timer2.Enabled)
                             Assert.Equal(Color.Black, s.BackColor)
                         Next
                         s.TabControl1.SelectedTab = s.TabPage4
                         Assert.False(s.Timer1.Enabled)
                         Assert.Equal(SystemColors.Control, s.BackColor)
                     End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub Master5ClearsWithThePhraseTyped()
        Play(Sub()
                 Open("Button31")
                 Dim s = Forms.n2master5
                 ' A trailing full-width space makes the text differ, so Button1 stays disabled
                 ' when TabPage4 is shown.
                 s.TextBox1.Text = Phrase & "　"
                 s.TabControl1.SelectedTab = s.TabPage4
                 Assert.False(s.Button1.Enabled)
                 ' The exact phrase must enable Button1 on the text change alone, since Click
                 ' ignores a disabled control and Cleared would then fail.
                 s.TextBox1.Text = Phrase
                 Cleared(Boxes(Sub() Click(s.Button1)), "問題クリアー！！|" & Phrase & "|Button1", "Button31", "n2master5")
             End Sub)
    End Sub

    <Fact>
    Public Sub ClearTimeReportHasATimeBesideEachStage()
        Play(Sub()
                 ' As in the times tab, n1syokyu1t set without its c flag must still read as not
                 ' cleared.
                 Settings.n1rensyu3c = True
                 Settings.n1rensyu3t = 3725
                 Settings.n1syokyu1t = 50
                 Settings.n2master5c = True
                 Settings.n2master5t = 5400
                 Forms.main.Show()
                 Click(Forms.main.Button1)
                 Dim report = Forms.ctime
                 ' Each label holds one row per CRLF-separated line; the trailing break is trimmed
                 ' so no empty last row appears.
                 Dim rows = Function(l As Label) l.Text.TrimEnd(vbCr, vbLf).Split({vbCrLf}, StringSplitOptions.None)
                 ' Name and time columns must have equal row counts, with blanks only side by
                 ' side, so each time lines up with its stage.
                 For Each pair In {({report.Label1, report.Label2}), ({report.Label3, report.Label4})}
                     Dim names = rows(pair(0)), times = rows(pair(1))
                     Assert.Equal(names.Length, times.Length)
                     For i = 0 To names.Length - 1
                         Assert.Equal(names(i) = "", times(i) = "")
                     Next
                 Next
                 Assert.Equal("1時間2分5秒", rows(report.Label2)(Array.IndexOf(rows(report.Label1), "練習3")))
                 Assert.Equal("クリアしてません", rows(report.Label2)(Array.IndexOf(rows(report.Label1), "初級1")))
                 Assert.Equal("1時間30分0秒", rows(report.Label4)(Array.IndexOf(rows(report.Label3), "マスター5")))
                 ' Every control must sit wholly inside its parent, and the window inside the
                 ' screen's working area, so nothing is clipped.
                 For Each c As Control In {report.Label1, report.Label2, report.Label3, report.Label4, report.GroupBox1, report.GroupBox2, report.Button1}
                     Assert.True(c.Parent.DisplayRectangle.Contains(c.Bounds), c.Name)
                 Next
                 Assert.True(report.Button1.Top > report.GroupBox2.Bottom And Screen.FromControl(report).WorkingArea.Contains(report.Bounds))
                 Click(report.Button1)
                 Assert.False(report.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClearTimeResetAsksTwiceAndNoKeepsTheSave()
        Play(Sub()
                 Settings.n1rensyu3c = True
                 Settings.n1rensyu3t = 3725
                 Forms.main.Show()
                 Click(Forms.main.Button1)
                 Dim report = Forms.ctime
                 Pump(300)
                 Assert.False(report.Button2.Visible)
                 Assert.True(report.Button1.Focused)
                 Dim corner = report.PointToScreen(New Point(5, 5))
                 ' Real X input puts the pointer on the report's corner and presses Delete; that
                 ' reveals Button2.
                 Xdo("mousemove " & corner.X & " " & corner.Y & " key Delete")
                 Assert.True(report.Button2.Visible)
                 Dim first = "確認|セーブデータを初期化してよろしいですか？|Button2"
                 ' No at the first question stops after one box; Yes then No reaches the second
                 ' question, and the save is still kept.
                 Assert.Equal({first}, Boxes(Sub() Click(report.Button2), DialogResult.No))
                 Assert.Equal({first, "再確認|初期化するとセーブデータは復元できません" & vbCrLf & "本当によろしいですか？|Button2"},
                              Boxes(Sub() Click(report.Button2), DialogResult.Yes, DialogResult.No))
                 Assert.True(Settings.n1rensyu3c)
                 Assert.Equal(3725, Settings.n1rensyu3t)
             End Sub)
    End Sub

    ''' <summary>
    ''' Two runs of the program itself, with its settings kept in a new folder: マスター4 cleared in
    ''' the first run, which the window manager closes, is timed in the report of the second.
    ''' </summary>
    <Fact>
    Public Sub ClearIsSavedOnExitAndReadAtTheNextStart()
        ' A new random folder as XDG_DATA_HOME gives both runs their own settings, so nothing
        ' earlier leaks in and the final check can count the file.
        Dim data = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim start = Function()
                        Dim info As New Diagnostics.ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "nazo250.exe")) With {.UseShellExecute = False}
                        info.EnvironmentVariables("XDG_DATA_HOME") = data
                        Dim game = Diagnostics.Process.Start(info)
                        ' Waits up to 15 s for a window with this text, which shows the menu is
                        ' up.
                        Pump(15000, Function() Find("クリアタイム") <> "")
                        Return game
                    End Function
        WithWindowManager(
            Sub()
                Dim game = start()
                ' Real X input on windows found by their text: the stage's menu button, the window
                ' named 4, the O key, the NAZO button, then Return for the clear message.
                Xdo("mousemove --window " & Find("マスター4") & " 5 5 click 1")
                Pump(1000)
                Xdo("mousemove --window " & Find("4") & " 3 3 click 1")
                Pump(1000)
                Xdo("key o")
                Xdo("mousemove --window " & Find("NAZO") & " 5 5 click 1")
                Pump(1000)
                Xdo("key Return")
                Pump(1000)
                ' Alt+F4 reaches the menu through the window manager; the process must then exit
                ' within 15 s, saving the clear.
                Xdo("key alt+F4")
                Assert.True(game.WaitForExit(15000))
                game = start()
                Try
                    Xdo("mousemove --window " & Find("クリアタイム") & " 5 5 click 1")
                    Pump(2000)
                    ' Each window name is split into lines; the name column is the list starting
                    ' with チュートリアル1, and some column must hold a time under a minute at マスター4's
                    ' row.
                    Dim rows = Windows().Values.Select(Function(n) n.Split({vbCrLf}, StringSplitOptions.None)).ToList()
                    Dim master4 = Array.IndexOf(rows.First(Function(r) r(0) = "チュートリアル1"), "マスター4")
                    Assert.Contains(rows, Function(r) r.Length > master4 AndAlso Text.RegularExpressions.Regex.IsMatch(r(master4), "^0時間0分\d+秒$"))
                Finally
                    game.Kill()
                End Try
            End Sub)
        ' Exactly one user.config under the folder shows the settings were kept where
        ' XDG_DATA_HOME points.
        Assert.Single(IO.Directory.GetFiles(data, "user.config", IO.SearchOption.AllDirectories))
        IO.Directory.Delete(data, True)
    End Sub

    ''' <summary>
    ''' The windows on the display and their names, which Mono gives each control's window from its
    ''' text. xdotool's own name search does not match Japanese names.
    ''' </summary>
    Private Function Windows() As Dictionary(Of String, String)
        Dim found As New Dictionary(Of String, String)
        ' The pattern . matches every window with a non-empty name; each name is then read by id,
        ' with no settle time since nothing here changes the display.
        For Each id In Xdo("search --name .", 0).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            found(id) = Xdo("getwindowname " & id, 0).TrimEnd(vbLf)
        Next
        Return found
    End Function

    Private Function Find(name As String) As String
        ' Gives the first window whose whole name equals the text, or Nothing when none does yet.
        Return Windows().FirstOrDefault(Function(w) w.Value = name).Key
    End Function
End Class
