''' <summary>
''' Drives the main menu on Play's own thread, with every setting reset to its default first. A
''' stage's flag ending in c turns its menu button red. A menu button hides the menu and starts
''' Timer1, whose Tag counts seconds. Closing the stage unsolved shows the menu again, stops the
''' timer and copies the Tag into the stage's setting ending in t. Boxes answers any message box, so
''' clicks return.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub StartShowsClearedStagesRed()
        Play(Sub()
                 ' Only this flag is set, so Button4's stage keeps its default and must not be
                 ' red.
                 Settings.n1rensyu3c = True
                 Forms.main.Show()
                 Assert.Equal(Color.Red, Forms.main.Button3.ForeColor)
                 Assert.NotEqual(Color.Red, Forms.main.Button4.ForeColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub StageIsTimedFromZeroWhileTheMenuIsHidden()
        Play(Sub()
                 Dim main = Forms.main
                 main.Show()
                 ' A stale 9 checks that opening a stage restarts the count at 0.
                 main.Timer1.Tag = 9
                 Click(main.Button9)
                 Assert.False(main.Visible)
                 Assert.True(main.Timer1.Enabled)
                 Assert.Equal(0, CInt(main.Timer1.Tag))
                 ' Pump runs the real message loop for 1.5 s, long enough for one Tick to add one
                 ' second.
                 Pump(1500)
                 Assert.Equal(1, CInt(main.Timer1.Tag))
                 ' Closing the stage's window without solving it is what stops the clock and
                 ' stores its seconds.
                 Forms.n1syokyu2.Close()
                 Assert.True(main.Visible)
                 Assert.False(main.Timer1.Enabled)
                 Assert.Equal(1, Settings.n1syokyu2t)
             End Sub)
    End Sub

    ''' <summary>
    ''' Every stage opens from its button, and closed unsolved adds its seconds and brings the menu
    ''' back. Each row: the button, the stage's settings name, then its windows.
    ''' </summary>
    <Fact>
    Public Sub EveryMenuButtonOpensItsStageAndClosingUnsolvedKeepsTheTime()
        Play(Sub()
                 Dim main = Forms.main
                 ' Button15's settings name n1cyukyu1 differs from its window n1chukyu1, and the
                 ' dash in Button38's row skips the time check at the end.
                 For Each row In {"Button3 n1rensyu3 n1rensyu3", "Button4 n1rensyu4 n1rensyu4", "Button5 n1rensyu5 n1rensyu5",
                                  "Button10 n1syokyu1 n1syokyu1", "Button9 n1syokyu2 n1syokyu2", "Button6 n1syokyu5 n1syokyu5",
                                  "Button15 n1cyukyu1 n1chukyu1 n1chukyu1a", "Button13 n1cyukyu3 n1cyukyu3", "Button12 n1cyukyu4 n1cyukyu4",
                                  "Button11 n1cyukyu5 n1cyukyu5", "Button17 n1jokyu4 n1jokyu4", "Button24 n1saijokyu2 n1saijokyu2",
                                  "Button21 n1saijokyu5 n1saijokyu5a n1saijokyu5b", "Button29 n1omake2 n1omake2", "Button28 n1omake3 n1omake3",
                                  "Button59 n2chuto2 n2chuto2", "Button58 n2chuto3 n2chuto3", "Button53 n2syokyu3 n2syokyu3",
                                  "Button52 n2syokyu4 n2syokyu4", "Button51 n2syokyu5 n2syokyu5 n2syokyu5a", "Button49 n2cyukyu2 n2cyukyu2",
                                  "Button48 n2cyukyu3 n2cyukyu3 n2cyukyu3a", "Button44 n2jokyu2 n2jokyu2 n2jokyu2a n2jokyu2b",
                                  "Button43 n2jokyu3 n2jokyu3", "Button42 n2jokyu4 n2jokyu4", "Button39 n2saijokyu2 n2saijokyu2",
                                  "Button38 - n2saijokyu3", "Button37 n2saijokyu4 n2saijokyu4", "Button36 n2saijokyu5 n2saijokyu5",
                                  "Button34 n2master2 n2master2", "Button33 n2master3 n2master3", "Button32 n2master4 n2master4",
                                  "Button31 n2master5 n2master5"}
                     Dim names = row.Split(" "c)
                     ' Open overwrites this with 7 once the click returns, so 7 is the time each
                     ' closed stage must store.
                     main.Timer1.Tag = 3
                     Open(names(0))
                     Assert.False(main.Visible, names(0))
                     Assert.True(main.Timer1.Enabled)
                     ' CallByName reads each named default instance from Forms, so the windows
                     ' come straight from the row's text.
                     Dim windows = names.Skip(2).Select(Function(n) CType(CallByName(Forms, n, CallType.Get), Form)).ToList()
                     Assert.All(windows, Sub(w) Assert.True(w.Visible, w.Name))
                     ' Closing only the first window must hide every window of the stage and bring
                     ' the menu back.
                     Boxes(Sub() windows(0).Close())
                     Assert.True(main.Visible, names(0))
                     Assert.All(windows, Sub(w) Assert.False(w.Visible, w.Name))
                     If names(1) <> "-" Then Assert.Equal(7, CInt(Settings(names(1) & "t")))
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub ClearTimeButtonShowsTheReport()
        Play(Sub()
                 Forms.main.Show()
                 Click(Forms.main.Button1)
                 Assert.True(Forms.ctime.Visible)
             End Sub)
    End Sub
End Class
