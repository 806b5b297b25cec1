Imports System.Configuration
Imports System.Reflection
Imports System.Threading
Imports nazo250.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game's forms as a player does: on one STA thread with its own message loop, with
''' clicks, mouse moves and keys raised on the controls, and with the message boxes answered.
''' </summary>
Friend Module Player
    ''' <summary>
    ''' The game's default form instances, one set per thread as in the game.
    ''' </summary>
    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As MySettings
        Get
            Return MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Runs a test on a new thread with every setting at its default, then closes what is left.
    ''' </summary>
    Public Sub Play(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Try
                    For Each p As SettingsProperty In Settings.Properties
                        Settings(p.Name) = Convert.ChangeType(p.DefaultValue, p.PropertyType)
                    Next
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(120000) Then Throw New TimeoutException("the game still waits, a window may be left open")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>
    ''' Lets the message loop run for the given time, or until the condition holds.
    ''' </summary>
    Public Sub Pump(ms As Integer, Optional until As Func(Of Boolean) = Nothing)
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If until IsNot Nothing AndAlso until() Then Exit Do
            Thread.Sleep(10)
        Loop While sw.ElapsedMilliseconds < ms
    End Sub

    ''' <summary>
    ''' Raises what the player's input raises: the protected On... method of a control or timer.
    ''' </summary>
    Public Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' A left click, which reaches the control only while it is enabled and can be seen, inside its
    ''' window's client area.
    ''' </summary>
    Public Sub Click(c As Control)
        Dim form = c.FindForm()
        Dim inside = form Is Nothing OrElse form Is c OrElse form.ClientRectangle.IntersectsWith(form.RectangleToClient(c.RectangleToScreen(c.ClientRectangle)))
        If c.Visible AndAlso c.Enabled AndAlso inside Then
            Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Raise(c, "OnClick", EventArgs.Empty)
            Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        End If
    End Sub

    Public Sub MouseMove(c As Control, Optional x As Integer = 1, Optional y As Integer = 1)
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
    End Sub

    Public Sub Key(c As Control, k As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>
    ''' Drags the scroll bar's thumb to the value, raising what Mono raises for a drag.
    ''' </summary>
    Public Sub Drag(bar As ScrollBar, value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, value))
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, bar.Value))
    End Sub

    ''' <summary>
    ''' Real X input (pointer, buttons, keys) through xdotool, for the stages that read the
    ''' pointer's place, the buttons or the modifier keys held.
    ''' </summary>
    Public Function Xdo(args As String, Optional settle As Integer = 150) As String
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Pump(settle)
        Return output
    End Function

    ''' <summary>
    ''' Runs the action with a window manager on the display, as a player's desktop has: only it
    ''' maximizes windows and makes one active.
    ''' </summary>
    Public Sub WithWindowManager(action As Action)
        Dim manager = Diagnostics.Process.Start("openbox")
        Try
            Pump(1000)
            action()
        Finally
            manager.Kill()
            manager.WaitForExit()
        End Try
    End Sub

    Public Function Center(c As Control) As String
        Dim p = c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2))
        Return p.X & " " & p.Y
    End Function

    ''' <summary>
    ''' Opens a stage from its menu button; the menu's clock then reads 7 seconds.
    ''' </summary>
    Public Sub Open(menuButton As String)
        Forms.main.Show()
        Boxes(Sub() Click(Forms.main.Controls.Find(menuButton, True)(0)))
        Forms.main.Timer1.Tag = 7
    End Sub

    ''' <summary>
    ''' Checks what every clear does: its one message, the red menu button, the cleared flag, the
    ''' seconds on the menu's clock added once, and the menu back.
    ''' </summary>
    Public Sub Cleared(seen As List(Of String), message As String, menuButton As String, stage As String)
        Assert.Equal({message}, seen)
        Assert.Equal(Color.Red, Forms.main.Controls.Find(menuButton, True)(0).ForeColor)
        Assert.True(CBool(Settings(stage & "c")))
        Assert.False(Forms.main.Timer1.Enabled)
        Assert.InRange(CInt(Forms.main.Timer1.Tag), 7, 60)
        Assert.Equal(CInt(Forms.main.Timer1.Tag), CInt(Settings(stage & "t")))
        Assert.True(Forms.main.Visible)
    End Sub

    ''' <summary>
    ''' The modal windows being answered, so that a nested Boxes leaves its caller's dialog alone.
    ''' </summary>
    Private ReadOnly handled As New HashSet(Of Form)

    ''' <summary>
    ''' Runs the action and answers each modal window it opens, in turn, with the next answer: a
    ''' DialogResult for a message box (OK beyond the answers given), an Action(Of Form) for another
    ''' dialog (closed beyond them). Returns a message box as "caption|text|default button" and another
    ''' dialog as its caption.
    ''' </summary>
    Public Function Boxes(action As Action, ParamArray answers() As Object) As List(Of String)
        Dim seen As New List(Of String)
        Dim mine As New List(Of Form)
        Dim done = False
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal OrElse Not f.Visible OrElse Not handled.Add(f) Then Continue For
                    mine.Add(f)
                    Dim answer = If(seen.Count < answers.Length, answers(seen.Count), Nothing)
                    Dim t = f.GetType()
                    If t.Name = "MessageBoxForm" Then
                        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                        seen.Add(f.Text & "|" & t.GetField("msgbox_text", flags).GetValue(f) & "|" & t.GetField("msgbox_default", flags).GetValue(f).ToString())
                        f.DialogResult = If(answer Is Nothing, DialogResult.OK, CType(answer, DialogResult))
                    Else
                        seen.Add(f.Text)
                        If answer Is Nothing Then f.Close() Else CType(answer, Action(Of Form))(f)
                    End If
                Next
                If Not done Then timer.Start()
            End Sub
        timer.Start()
        Try
            action()
        Finally
            done = True
            timer.Stop()
            timer.Dispose()
            handled.ExceptWith(mine)
        End Try
        Return seen
    End Function
End Module
