''' <summary>
''' The menu. Every stage hides it while it is open, reads Timer1.Tag as the seconds played when it
''' closes, and turns its button red when it is cleared.
''' </summary>
Public Class main
    ''' <summary>
    ''' Each stage's clear code sets its c setting and turns its menu button red in the same step,
    ''' so this only restores the colour on the next launch. The pairing of setting and button
    ''' follows which handler starts the stage, not the button numbers. For example, n1syokyu1c
    ''' colours Button10 because Button10_Click starts n1syokyu1. A new stage needs a line here, a
    ''' click handler below and the same button and setting pair in the stage's clear code.
    ''' </summary>
    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stages cleared in an earlier run show red again.
        If My.Settings.n1rensyu3c Then Button3.ForeColor = Color.Red
        If My.Settings.n1rensyu4c Then Button4.ForeColor = Color.Red
        If My.Settings.n1rensyu5c Then Button5.ForeColor = Color.Red
        If My.Settings.n1syokyu1c Then Button10.ForeColor = Color.Red
        If My.Settings.n1syokyu2c Then Button9.ForeColor = Color.Red
        If My.Settings.n1syokyu5c Then Button6.ForeColor = Color.Red
        If My.Settings.n1cyukyu1c Then Button15.ForeColor = Color.Red
        If My.Settings.n1cyukyu3c Then Button13.ForeColor = Color.Red
        If My.Settings.n1cyukyu4c Then Button12.ForeColor = Color.Red
        If My.Settings.n1cyukyu5c Then Button11.ForeColor = Color.Red
        If My.Settings.n1jokyu4c Then Button17.ForeColor = Color.Red
        If My.Settings.n1saijokyu2c Then Button24.ForeColor = Color.Red
        If My.Settings.n1saijokyu5c Then Button21.ForeColor = Color.Red
        If My.Settings.n1omake2c Then Button29.ForeColor = Color.Red
        If My.Settings.n1omake3c Then Button28.ForeColor = Color.Red
        If My.Settings.n2chuto2c Then Button59.ForeColor = Color.Red
        If My.Settings.n2chuto3c Then Button58.ForeColor = Color.Red
        If My.Settings.n2syokyu3c Then Button53.ForeColor = Color.Red
        If My.Settings.n2syokyu4c Then Button52.ForeColor = Color.Red
        If My.Settings.n2syokyu5c Then Button51.ForeColor = Color.Red
        If My.Settings.n2cyukyu2c Then Button49.ForeColor = Color.Red
        If My.Settings.n2cyukyu3c Then Button48.ForeColor = Color.Red
        If My.Settings.n2jokyu2c Then Button44.ForeColor = Color.Red
        If My.Settings.n2jokyu3c Then Button43.ForeColor = Color.Red
        If My.Settings.n2jokyu4c Then Button42.ForeColor = Color.Red
        If My.Settings.n2saijokyu2c Then Button39.ForeColor = Color.Red
        If My.Settings.n2saijokyu4c Then Button37.ForeColor = Color.Red
        If My.Settings.n2saijokyu5c Then Button36.ForeColor = Color.Red
        If My.Settings.n2master2c Then Button34.ForeColor = Color.Red
        If My.Settings.n2master3c Then Button33.ForeColor = Color.Red
        If My.Settings.n2master4c Then Button32.ForeColor = Color.Red
        If My.Settings.n2master5c Then Button31.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Tag is an Object, so Val turns whatever it holds into a number before one is added; after
    ''' the first tick it holds a Double, which the stage windows also read back through Val.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Tag = Val(Timer1.Tag) + 1
    End Sub

    ''' <summary>
    ''' Starts the time from 0, hides the menu and shows the stage's windows in the given order, so
    ''' the last one lies on top.
    ''' </summary>
    Private Sub StartStage(ByVal ParamArray stages() As Form)
        ' Resetting before enabling keeps the count of an earlier stage out of this one, since the
        ' stage windows add Val(Timer1.Tag) to their own t setting.
        Timer1.Tag = 0
        ' Enabled also marks that the time has not been banked yet. A clear disables it and adds
        ' the ticks, and the stage's FormClosing adds them only while it is still enabled. With
        ' Tag at 42, a clear adds 42 and the Close that follows adds nothing; quitting by closing
        ' the window adds the 42 instead.
        Timer1.Enabled = True
        ' The stage's FormClosing sets main.Visible back to True, so the menu returns whether the
        ' stage was cleared or abandoned.
        Me.Visible = False
        For Each stage As Form In stages
            ' These are the forms' default instances; once a closed stage window has been
            ' disposed, the next access creates a new one, so a replayed stage starts again from
            ' its designer state.
            stage.Show()
        Next
    End Sub

    ''' <summary>
    ''' Each handler only passes the stage's window or windows to StartStage; the stage itself does
    ''' the rest.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        StartStage(n1rensyu3)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        StartStage(n1rensyu4)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        StartStage(n1rensyu5)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        StartStage(n1syokyu1)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        StartStage(n1syokyu2)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        StartStage(n1syokyu5)
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        StartStage(n1chukyu1)
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        StartStage(n1cyukyu3)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        StartStage(n1cyukyu4)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        StartStage(n1cyukyu5)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        StartStage(n1jokyu4)
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        StartStage(n1saijokyu2)
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' Only n1saijokyu5a is passed because its own Load shows n1saijokyu5b and its FormClosing
        ' closes it.
        StartStage(n1saijokyu5a)
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        StartStage(n1omake2)
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        StartStage(n1omake3)
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        StartStage(n2chuto2)
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        StartStage(n2chuto3)
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        StartStage(n2syokyu3)
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        StartStage(n2syokyu4)
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        ' n2syokyu5a is shown first so that n2syokyu5, shown second, lies over it.
        StartStage(n2syokyu5a, n2syokyu5)
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        StartStage(n2cyukyu2)
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        StartStage(n2cyukyu3a, n2cyukyu3)
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        StartStage(n2jokyu2)
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        StartStage(n2jokyu3)
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        StartStage(n2jokyu4)
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        StartStage(n2saijokyu2)
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        StartStage(n2saijokyu3)
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        StartStage(n2saijokyu4)
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        StartStage(n2saijokyu5)
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        StartStage(n2master2)
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        StartStage(n2master3)
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        StartStage(n2master4)
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        StartStage(n2master5)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ctime opens over the menu without StartStage, so the menu stays visible and Timer1 is
        ' neither reset nor started.
        ctime.Show()
    End Sub
End Class
