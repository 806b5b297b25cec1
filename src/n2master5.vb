' Runs one puzzle form and reports its result back to the main form and to My.Settings. While the
' tab captioned フラッシュ is showing, Timer1 steps a progress bar. Each time the bar is full, the
' window flashes through FlashWindowEx, the background jumps to white and Timer2 fades it back to
' black, and the next character of a looping phrase is typed with SendKeys. TreeView1 shows a
' message for each listed puzzle node, while TreeView2 fills Label9 to Label13 with the clear
' state or stored play time of the five puzzles in the chosen category. The puzzle counts as
' solved when TextBox1 holds the exact phrase and Button1 is pressed.
Imports System.Runtime.InteropServices

''' <summary>
''' Two timers are switched from several handlers here. Timer1 is turned on when the flash tab is
''' entered and off when another tab is chosen. Timer2 is turned on by Timer1 at each full bar, and
''' turned off when its fade reaches black or the tab changes.
''' </summary>
Public Class n2master5
    ''' <summary>
    ''' These are flag values for dwFlags. FLASHW_ALL is the two lower bits together: caption and
    ''' taskbar button.
    ''' </summary>
    Const FLASHW_CAPTION As Integer = &H1     'キャプションだけ反転
    Const FLASHW_TRAY As Integer = &H2      'ボタンだけ反転
    Const FLASHW_ALL As Integer = &H3      '全部反転

    ''' <summary>
    ''' Mirrors the Win32 FLASHWINFO record that FlashWindowEx reads. A VB Structure is laid out
    ''' sequentially by default, so the marshaller writes these fields in declaration order. Their
    ''' order and widths must stay as they are, or the native call reads the wrong values.
    ''' </summary>
    Private Structure FLASHWINFO
        Public cbsize As Int32                       '構造体後サイズ
        ''' <summary>
        ''' IntPtr keeps the handle pointer-sized on both 32-bit and 64-bit processes. That is what
        ''' moves dwFlags and the later fields to the offsets the native side expects.
        ''' </summary>
        Public hwnd As IntPtr                       '反転対象ウィンドウハンドル
        Public dwFlags As Int32                       '反転対象
        Public uCount As Int32                       '反転回数
        Public dwTimeout As Int32                       '反転間隔(ミリ秒)
    End Structure

    ''' <summary>
    ''' ByRef passes the address of the caller's structure, which is the pointer the native function
    ''' takes. The returned Integer reports the window's earlier active state, and the call below
    ''' does not read it.
    ''' </summary>
    Private Declare Function FlashWindowEx Lib "user32.dll" (ByRef pfwi As FLASHWINFO) As Integer

    ''' <summary>
    ''' Scratch values for hours, minutes and seconds. Only TreeView2_AfterSelect uses them, and it
    ''' refills them for every puzzle before building a label.
    ''' </summary>
    Dim h As Integer
    Dim m As Integer
    Dim s As Integer
    ''' <summary>
    ''' Holds one stored play time in seconds while TreeView2_AfterSelect splits it into hours,
    ''' minutes and seconds.
    ''' </summary>
    Dim playtime As Integer
    ''' <summary>
    ''' Current grey level of the fade, used for red, green and blue alike. It stays at 255 while no
    ''' fade runs, and Timer2 lowers it towards 0. It is put back to 255 when the fade ends or the
    ''' tab changes, so the next fade starts from white.
    ''' </summary>
    Dim x As Integer = 255
    ''' <summary>
    ''' Looping source for the characters typed in the flash cycle. It is the TextBox1 answer phrase
    ''' with one trailing full-width space, so it is 20 characters long.
    ''' </summary>
    Dim seikai As String = "最後までナゾってくれて本当にありがとう　"
    ''' <summary>
    ''' 1-based position in seikai of the next character to send. It ranges from 1 to seikai.Length.
    ''' Substring takes seikaimoji - 1 because .NET string indexes start at 0.
    ''' </summary>
    Dim seikaimoji As Integer = 1

    ''' <summary>
    ''' Runs whenever this form closes, including the Me.Close at the end of Button1_Click. It shows
    ''' the main form again and banks any running time.
    ''' </summary>
    Private Sub n2master5_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        main.Visible = True
        ' main.Timer1 is stopped before its Tag is added. When Button1_Click has already stopped
        ' it and banked the time, this branch is skipped, so the same time is not added twice.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            ' Val reads the leading number from the Tag's text, and gives 0 when the text does not
            ' start with one. The result is added to the stored total for this puzzle.
            My.Settings.n2master5t += Val(main.Timer1.Tag)
        End If
    End Sub

    Private Sub n2master5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Drives the flash cycle. Every tick either advances the progress bar by one step, or, once
    ''' the bar is full, runs the whole cycle and starts the bar again from empty. The tick that
    ''' runs the cycle does not step the bar.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The test is for exactly 100. The cycle fires on the tick after PerformStep has brought
        ' the bar to that value.
        If ProgressBar1.Value = 100 Then
            ' Starting the bar from 0 means the next cycle needs a full set of steps again.
            ProgressBar1.Value = 0
            Dim fi As New FLASHWINFO()
            ' FlashWindowEx reads the structure size from cbsize. It must equal the marshalled
            ' size of FLASHWINFO.
            fi.cbsize = Marshal.SizeOf(fi)
            fi.hwnd = Me.Handle
            ' FLASHW_ALL (&H3) sets both the caption bit and the taskbar-button bit, so both
            ' flash.
            fi.dwFlags = FLASHW_ALL
            ' uCount = 1 gives one flash per cycle. dwTimeout = 0 lets Windows use the default
            ' cursor blink rate for that flash.
            fi.uCount = 1
            fi.dwTimeout = 0
            TextBox2.Focus()
            FlashWindowEx(fi)
            ' Timer2 takes over from here and darkens the background that the next two lines set
            ' to white. x is not reset in this handler. If an earlier fade is still running, its
            ' next tick goes on from that fade's current grey level instead of from white.
            Timer2.Enabled = True
            ' The form and TabPage3 are set to white together, and Timer2 later steps both to the
            ' same grey. That keeps the tab and the form around it the same shade.
            Me.BackColor = Color.FromArgb(255, 255, 255)
            TabPage3.BackColor = Color.FromArgb(255, 255, 255)
            ' SendKeys types into whichever control has focus, so TextBox2 is focused just before.
            ' TextBox2 is read-only, so the sent character is not added to its text. The phrase
            ' contains none of SendKeys' special characters (+ ^ % ~ ( ) { } [ ]). Any that are
            ' added later must be wrapped in braces, or they will be sent as modifiers or groups.
            ' Mono's SendKeys cannot type characters beyond Latin-1 and throws for them; there the
            ' character is not sent and the cycle goes on.
            Try
                SendKeys.Send(seikai.Substring(seikaimoji - 1, 1))
            Catch ex As IndexOutOfRangeException
            End Try
            ' After the trailing full-width space, the index wraps back to the first character.
            If seikaimoji = seikai.Length Then
                seikaimoji = 1
            Else
                seikaimoji += 1
            End If
        Else
            ' Each step adds the bar's Step value. How many ticks pass between flashes therefore
            ' depends on Step, Maximum and Timer1's interval, all of which are set outside this
            ' code.
            ProgressBar1.PerformStep()
        End If
    End Sub

    ''' <summary>
    ''' Leaving for TabPage1 stops the bar where it is. Timer1 does not reset ProgressBar1, so the
    ''' bar carries on from that point when the flash tab is entered again.
    ''' </summary>
    Private Sub TabPage1_GotFocus(sender As Object, e As EventArgs) Handles TabPage1.GotFocus
        Timer1.Enabled = False
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_GotFocus(sender As Object, e As EventArgs) Handles TabPage2.GotFocus
        Timer1.Enabled = False
    End Sub

    Private Sub TabPage3_GotFocus(sender As Object, e As EventArgs) Handles TabPage3.GotFocus
        ' Entering TabPage3 restarts the bar's progress. TabControl1_SelectedIndexChanged also
        ' turns Timer1 on by checking the caption text, so either path is enough to start the
        ' cycle.
        Timer1.Enabled = True
    End Sub

    Private Sub TabPage4_GotFocus(sender As Object, e As EventArgs) Handles TabPage4.GotFocus
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every tab switch. It turns the flash cycle on for the tab captioned フラッシュ, and for
    ''' any other tab it stops both timers and restores the default colours.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The tab is found by its caption text, not by its page object. If the caption changes,
        ' this branch no longer matches, and the flash would start only through TabPage3's
        ' GotFocus handler.
        If TabControl1.SelectedTab.Text = "フラッシュ" Then
            Timer1.Enabled = True
            ' The form goes black so that it matches TabPage3's resting colour, which is also
            ' black, until the first flash turns both white.
            Me.BackColor = Color.Black
        Else
            Timer1.Enabled = False
            ' A fade still running ends at once, as Timer2 ends it, so it cannot darken this tab.
            Timer2.Enabled = False
            x = 255
            ' TabPage3 is left black because the flash cycle expects that colour as its base. The
            ' form itself goes back to the system control colour for the other tabs.
            TabPage3.BackColor = Color.Black
            Me.BackColor = SystemColors.Control
        End If
        ' The five time labels are emptied on every tab change. They stay blank until a node in
        ' TreeView2 is picked again.
        Label9.Text = ""
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        Label13.Text = ""
    End Sub

    ''' <summary>
    ''' Steps the fade by 4 per tick. Worked through from 255: the ticks give 251, 247, and so on
    ''' down to 3 on the 63rd tick. On the 64th tick x would be -1, so the fade finishes.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        x -= 4
        ' The negative check keeps every value passed to Color.FromArgb within 0 to 255. At the
        ' end, x is set back to 255 and Timer2 stops itself, which leaves both surfaces black.
        If x < 0 Then
            x = 255
            Me.BackColor = Color.Black
            TabPage3.BackColor = Color.Black
            Timer2.Enabled = False
        Else
            ' Equal red, green and blue values give a neutral grey, so the colour darkens without
            ' any tint.
            Me.BackColor = Color.FromArgb(x, x, x)
            TabPage3.BackColor = Color.FromArgb(x, x, x)
        End If
    End Sub

    ''' <summary>
    ''' Shows a message chosen by the selected node's FullPath. That is the node texts from the root
    ''' down, joined by TreeView1's PathSeparator, which is a backslash by default.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' The Case labels are literal paths. Renaming any node or changing PathSeparator makes its
        ' message silently stop appearing. Nodes with no matching Case, such as category nodes or
        ' numbers that are not listed, do nothing.
        Select Case TreeView1.SelectedNode.FullPath
            Case "ナゾってWIN EASYバージョン\練習\1"
                MessageBox.Show("よくできました！！", "クリアメッセージ")
                ' Each branch clears the selection after its message. Clicking a node that is
                ' already selected would raise no new AfterSelect, so clearing it lets the same
                ' node be clicked again to show its message again.
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\練習\2"
                MessageBox.Show("おみごと！！", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\練習\3"
                MessageBox.Show("まだまだ序の口", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\練習\4"
                MessageBox.Show("このゲームは観察力も大事", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\練習\5"
                MessageBox.Show("このゲームは辛抱も大事", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\初級\1"
                MessageBox.Show("些細な変化に気付きましたね", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\初級\2"
                MessageBox.Show("どうですか？ムズカシイ？", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\初級\3"
                MessageBox.Show("死角を見つけることがクリアのコツです", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\初級\4"
                MessageBox.Show("雰囲気に慣れましたか？", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\初級\5"
                ' vbNewLine splits the message into several lines. A blank line separates the
                ' first word from the two numbered lines below it.
                MessageBox.Show("ピント" & vbNewLine & vbNewLine & "1.カメラなどのレンズの焦点" & vbNewLine &
                                "2.（話などの）要点、着眼点", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\中級\1"
                MessageBox.Show("隠すのは得意です！", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\中級\3"
                MessageBox.Show("この問題はいろんな解き方があるようです", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\中級\4"
                MessageBox.Show("かゆいところを探すような問題です", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\中級\5"
                ' The text of this message is fixed and matches no stored data; it is shown just
                ' as it stands, like the others.
                MessageBox.Show("ヒソト" & vbNewLine & vbNewLine & "ヒソトに一致する情報は見つかりませんでした…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\上級\1"
                MessageBox.Show("ひねりなさい、ひねりなさい", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\上級\2"
                MessageBox.Show("クリアだヨン", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\上級\3"
                MessageBox.Show("こういうのもアリです", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\上級\4"
                MessageBox.Show("絶対に解けない問題はないからガンバレ!", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\最上級\1"
                MessageBox.Show("NAZOで苦悩に陥れるのが私の役目…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\最上級\2"
                MessageBox.Show("やがて、約束の日は訪れる…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\最上級\4"
                MessageBox.Show("完全な芸術を完成させるために…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\最上級\5"
                MessageBox.Show("ナゾってウイン2もやってね", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\おまけ\2"
                MessageBox.Show("個人的にいい問題だと思います", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってWIN EASYバージョン\おまけ\3"
                MessageBox.Show("もうネタ切れです", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\チュートリアル\1"
                MessageBox.Show("こんな感じで頑張りましょう", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\チュートリアル\2"
                MessageBox.Show("簡単なヒントは最初だけよ", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\チュートリアル\3"
                MessageBox.Show("マウス操作だけじゃクリアできません", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\チュートリアル\4"
                MessageBox.Show("このゲームははっきり言って濃いっ！", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\チュートリアル\5"
                MessageBox.Show("応用もきくようになりましたね", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\初級\1"
                MessageBox.Show("簡単だよね…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\初級\2"
                MessageBox.Show("前作のナゾってよりも難しいのよ", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\初級\3"
                MessageBox.Show("タイトル：スクロールバーの十字架", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\初級\4"
                MessageBox.Show("×アイコンは色々な手段で隠されているよ", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\初級\5"
                MessageBox.Show("多少ズレていてもクリック出来る事は秘密だよ", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\中級\1"
                MessageBox.Show("試せる事は思いつく限りドンドンやろう", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\中級\2"
                MessageBox.Show("昔のソフトなので今は動きません…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\中級\3"
                MessageBox.Show("このあたりからだんだんむずかしくなるよー", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\中級\4"
                MessageBox.Show("（睡眠でも可）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\中級\5"
                ' The space-underscore line continuation carries the second line of the message
                ' onto the next source line. The first line, the break and the second line are
                ' joined into one string.
                MessageBox.Show("常識なんてぶち壊せ！" & vbNewLine & _
                                "（ナゾってウイン2キャッチフレーズより）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\上級\1"
                MessageBox.Show("隠しボタンを見破るとは…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\上級\2"
                MessageBox.Show("「押すな」って言われると余計に押したくなるものです", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\上級\3"
                MessageBox.Show("勤務中にナゾってするな！（結構いる）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\上級\4"
                MessageBox.Show("ちなみに、問題1つ考えるのに2週間かかりました", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\上級\5"
                MessageBox.Show("ないものは作る！", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\最上級\1"
                MessageBox.Show("07（ナ）　20（ZO→ゾ）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\最上級\2"
                MessageBox.Show("クリアメッセージのネタがないよー", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\最上級\4"
                MessageBox.Show("ナゾってウインはパソコンをこよなく愛する人たちのために作られたゲームです" & vbNewLine & _
                                "（ナゾってウイン2キャッチフレーズより）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\最上級\5"
                MessageBox.Show("制作者の愛を感じ取れましたか？", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\マスター\2"
                MessageBox.Show("ここまで来たなら、最期まで…", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\マスター\3"
                MessageBox.Show("自力で解いた感動を君に…" & vbNewLine & _
                                "（ナゾってウイン2キャッチフレーズより）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\マスター\4"
                MessageBox.Show("出来なくてトーゼン　出来ればきっとクレイジー！！" & vbNewLine & _
                                "（ナゾってウイン2キャッチフレーズより）", "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
            Case "ナゾってウイン2\マスター\5"
                ' This is the one node whose message is not fixed. It shows whatever TextBox1
                ' holds at that moment, and an empty box gives an empty message.
                MessageBox.Show(TextBox1.Text, "クリアメッセージ")
                TreeView1.SelectedNode = Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Keeps Button1 enabled only while TextBox1 holds the answer. Every edit checks the text
    ''' again, so deleting even one character turns the button off again.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The comparison is against the whole text, so it must match exactly. Leading or trailing
        ' spaces, or the trailing full-width space that seikai carries, leave the button disabled.
        If TextBox1.Text = "最後までナゾってくれて本当にありがとう" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Records the solve. It banks the running time and marks the puzzle cleared in My.Settings,
    ''' and it turns the main form's Button31 red before closing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The time is banked here before Me.Close. When FormClosing runs next it finds main.Timer1
        ' already stopped, so it does not add the time a second time.
        If main.Timer1.Enabled = True Then
            main.Timer1.Enabled = False
            My.Settings.n2master5t += Val(main.Timer1.Tag)
        End If
        MessageBox.Show("最後までナゾってくれて本当にありがとう", "問題クリアー！！")
        main.Button31.ForeColor = Color.Red
        ' TreeView2_AfterSelect reads this flag under the マスター node. Once it is True, Label13
        ' shows the stored n2master5t time in place of the not-cleared text.
        My.Settings.n2master5c = True
        ' Closing raises n2master5_FormClosing, which makes the main form visible again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills Label9 to Label13 for the category node picked in TreeView2. Each label stands for
    ''' puzzle 1 to 5 of that category. A label shows クリアしてません when the matching My.Settings flag
    ''' ending in c is False. Otherwise it shows the time stored in the matching setting ending in
    ''' t.
    ''' </summary>
    Private Sub TreeView2_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView2.AfterSelect
        Select Case TreeView2.SelectedNode.FullPath
            ' The two root game nodes have no puzzles of their own, so all five labels are
            ' blanked.
            Case "ナゾってWIN EASYバージョン", "ナゾってウイン2"
                Label9.Text = ""
                Label10.Text = ""
                Label11.Text = ""
                Label12.Text = ""
                Label13.Text = ""

            Case "ナゾってWIN EASYバージョン\練習"
                If My.Settings.n1rensyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1rensyu1t
                    ' Worked through for a stored 3725 seconds: h = Int(3725 / 3600) =
                    ' Int(1.03...) = 1. 3725 Mod 3600 = 125, so m = Int(125 / 60) = 2, and s =
                    ' 3725 Mod 60 = 5. The label reads 1時間2分5秒. Minutes always fall between 0 and
                    ' 59, and hours are not capped.
                    h = Int(playtime / 3600)
                    ' The remainder after whole hours is taken first, so minutes never include the
                    ' hours already counted.
                    m = Int((playtime Mod 3600) / 60)
                    ' Seconds come straight from the total with Mod 60. Whole hours are exact
                    ' multiples of 60, so this equals the seconds left after the minutes.
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1rensyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1rensyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1rensyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1rensyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1rensyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1rensyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1rensyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1rensyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってWIN EASYバージョン\初級"
                If My.Settings.n1syokyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1syokyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1syokyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1syokyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1syokyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1syokyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1syokyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1syokyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1syokyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1syokyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってWIN EASYバージョン\中級"
                If My.Settings.n1cyukyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1cyukyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                ' This category has no puzzle 2, and TreeView1 has no Case for it either. Its
                ' label is blanked so that no value from an earlier category stays behind.
                Label10.Text = ""
                If My.Settings.n1cyukyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1cyukyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1cyukyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1cyukyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1cyukyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1cyukyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってWIN EASYバージョン\上級"
                If My.Settings.n1jokyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1jokyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1jokyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1jokyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1jokyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1jokyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1jokyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1jokyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                ' This category has no puzzle 5, so Label13 is blanked rather than left showing an
                ' earlier category's value.
                Label13.Text = ""

            Case "ナゾってWIN EASYバージョン\最上級"
                If My.Settings.n1saijokyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1saijokyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1saijokyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1saijokyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                ' This category has no puzzle 3, so its slot is blanked.
                Label11.Text = ""
                If My.Settings.n1saijokyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1saijokyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1saijokyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1saijokyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってWIN EASYバージョン\おまけ"
                ' This category holds only puzzles 2 and 3. The slots for 1, 4 and 5 are blanked
                ' around them.
                Label9.Text = ""
                If My.Settings.n1omake2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1omake2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n1omake3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n1omake3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                Label12.Text = ""
                Label13.Text = ""

            Case "ナゾってウイン2\チュートリアル"
                If My.Settings.n2chuto1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2chuto1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2chuto2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2chuto2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2chuto3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2chuto3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2chuto4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2chuto4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2chuto5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2chuto5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってウイン2\初級"
                If My.Settings.n2syokyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2syokyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2syokyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2syokyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2syokyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2syokyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2syokyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2syokyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2syokyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2syokyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってウイン2\中級"
                If My.Settings.n2cyukyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2cyukyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2cyukyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2cyukyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2cyukyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2cyukyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2cyukyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2cyukyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2cyukyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2cyukyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってウイン2\上級"
                If My.Settings.n2jokyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2jokyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2jokyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2jokyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2jokyu3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2jokyu3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2jokyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2jokyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2jokyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2jokyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってウイン2\最上級"
                If My.Settings.n2saijokyu1c = False Then
                    Label9.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2saijokyu1t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label9.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2saijokyu2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2saijokyu2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                ' Puzzle 3 is missing from this category too, so Label11 is blanked.
                Label11.Text = ""
                If My.Settings.n2saijokyu4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2saijokyu4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2saijokyu5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2saijokyu5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            Case "ナゾってウイン2\マスター"
                ' The マスター category starts at puzzle 2, so slot 1 is blanked.
                Label9.Text = ""
                If My.Settings.n2master2c = False Then
                    Label10.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2master2t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label10.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2master3c = False Then
                    Label11.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2master3t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label11.Text = h & "時間" & m & "分" & s & "秒"
                End If
                If My.Settings.n2master4c = False Then
                    Label12.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2master4t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label12.Text = h & "時間" & m & "分" & s & "秒"
                End If
                ' The c and t values read here are the ones this form writes: Button1_Click sets
                ' the flag, and Button1_Click and FormClosing add to the time.
                If My.Settings.n2master5c = False Then
                    Label13.Text = "クリアしてません"
                Else
                    playtime = My.Settings.n2master5t
                    h = Int(playtime / 3600)
                    m = Int((playtime Mod 3600) / 60)
                    s = playtime Mod 60
                    Label13.Text = h & "時間" & m & "分" & s & "秒"
                End If

            ' Any other node, such as a single puzzle node under a category, matches no Case. All
            ' five labels are blanked so they never show times for a category that is no longer
            ' selected.
            Case Else
                Label9.Text = ""
                Label10.Text = ""
                Label11.Text = ""
                Label12.Text = ""
                Label13.Text = ""

        End Select
    End Sub
End Class
