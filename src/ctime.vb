''' <summary>
''' Builds a record screen that lists, for each puzzle stage, either the stored clear time or a "not
''' cleared" note, reading everything from My.Settings. On Load, every stage has a Boolean setting
''' ending in "c" and an Integer second count ending in "t". The seconds are split into hours,
''' minutes and seconds and appended as one row to Label2 for the first series or Label4 for the
''' second, with blank rows between groups. The fields h, m, s and playtime are scratch space that
''' each row overwrites, so no value carries from one row to the next. Button1 closes the window.
''' Pressing Delete while Button1 has focus reveals Button2, which clears all settings after two
''' confirmations and then ends the application.
''' </summary>
Public Class ctime
    ''' <summary>
    ''' In VB.NET, h, m and s are all Integer here. Each stage row sets them again before using
    ''' them, so their values only mean something inside the branch that just set them.
    ''' </summary>
    Dim h, m, s As Integer
    ''' <summary>
    ''' Holds the stored second count of the stage being formatted. The Load handler reloads it from
    ''' the stage's "t" setting before each split.
    ''' </summary>
    Dim playtime As Integer

    Private Sub ctime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both labels are built only by appending, so they must start empty. Otherwise the rows
        ' would be added after whatever text the designer left in them.
        Label2.Text = ""
        Label4.Text = ""
        '1はNAZO110系統
        '1練習
        If My.Settings.n1rensyu1c = False Then
            ' When the stage's "c" flag is False, its "t" value is never read, so a leftover time
            ' for an uncleared stage stays hidden. Appending with + is fine here because both
            ' sides are strings.
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            ' Every cleared row uses the same three-step split. With playtime = 3725 the steps
            ' give h = 1, m = 2 and s = 5, and the row reads 1時間2分5秒.
            playtime = My.Settings.n1rensyu1t
            ' VB's "/" is floating-point division, so 3725 / 3600 gives about 1.03. Int then drops
            ' the fraction, giving 1. Hours have no upper cap, so 90000 seconds shows as 25時間0分0秒.
            h = Int(playtime / 3600)
            ' Mod removes the whole hours first: 3725 Mod 3600 = 125. Then 125 / 60 is about 2.08,
            ' and Int gives 2 minutes. For non-negative counts the result is always between 0 and
            ' 59.
            m = Int((playtime Mod 3600) / 60)
            ' Takes the leftover seconds straight from the total: 3725 Mod 60 = 5. This is the
            ' same as subtracting hours and minutes, because 3600 is a multiple of 60.
            s = playtime Mod 60
            ' The & operator turns the Integer parts into text. With Option Strict off, using +
            ' between a string and a number would instead try to convert the string to a number
            ' and fail on this text.
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        ' The line break is appended whether or not the stage was cleared. This keeps exactly one
        ' row per stage, so later rows stay at a fixed position in the label.
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        ' Each stage block has the same shape: test the "c" flag, then append either the note or
        ' the formatted time, then append a break.
        If My.Settings.n1rensyu2c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1rensyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1rensyu3c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1rensyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1rensyu4c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1rensyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1rensyu5c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1rensyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        ' The second break in a row leaves an empty line. This marks the end of one group of
        ' stages and the start of the next.
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        '1初級
        If My.Settings.n1syokyu1c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1syokyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1syokyu2c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1syokyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1syokyu3c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1syokyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1syokyu4c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1syokyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1syokyu5c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1syokyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        '1中級
        If My.Settings.n1cyukyu1c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1cyukyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1cyukyu3c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1cyukyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1cyukyu4c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1cyukyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1cyukyu5c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1cyukyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        '1上級
        If My.Settings.n1jokyu1c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1jokyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1jokyu2c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1jokyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1jokyu3c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1jokyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1jokyu4c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1jokyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        '1最上級
        If My.Settings.n1saijokyu1c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1saijokyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1saijokyu2c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1saijokyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1saijokyu4c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1saijokyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1saijokyu5c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1saijokyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        'おまけ
        If My.Settings.n1omake2c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1omake2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label2.Text = Label2.Text + vbCrLf 'これは忘れずに
        If My.Settings.n1omake3c = False Then
            Label2.Text = Label2.Text + "クリアしてません"
        Else
            playtime = My.Settings.n1omake3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            ' This is the final append to Label2. From here on the same scratch fields are reused
            ' for Label4, which is safe because each row sets them again.
            Label2.Text = Label2.Text & h & "時間" & m & "分" & s & "秒"
        End If

        '2はNAZO200系統
        '2チュートリアル
        If My.Settings.n2chuto1c = False Then
            ' Label4 is filled in the same way as Label2 and is independent of it. Its first group
            ' has five rows, read from the settings numbered 1 to 5.
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            ' Reads the stored seconds only after the flag check has passed. It is then split
            ' exactly as in the first series, so 59 seconds shows as 0時間0分59秒.
            playtime = My.Settings.n2chuto1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2chuto2c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2chuto2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2chuto3c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2chuto3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2chuto4c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2chuto4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2chuto5c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2chuto5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        ' Two breaks leave a blank line before the next group. Label4 has five-row groups first,
        ' then two four-row groups.
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        '2初級
        If My.Settings.n2syokyu1c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2syokyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2syokyu2c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2syokyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2syokyu3c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2syokyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2syokyu4c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2syokyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2syokyu5c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2syokyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        '2中級
        If My.Settings.n2cyukyu1c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2cyukyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2cyukyu2c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2cyukyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2cyukyu3c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2cyukyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2cyukyu4c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2cyukyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2cyukyu5c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2cyukyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        '2上級
        If My.Settings.n2jokyu1c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2jokyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2jokyu2c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2jokyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2jokyu3c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2jokyu3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2jokyu4c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2jokyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2jokyu5c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2jokyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        '2最上級
        If My.Settings.n2saijokyu1c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2saijokyu1t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2saijokyu2c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2saijokyu2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2saijokyu4c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2saijokyu4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2saijokyu5c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2saijokyu5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        '2マスター
        If My.Settings.n2master2c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2master2t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2master3c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2master3t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2master4c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2master4t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        Label4.Text = Label4.Text + vbCrLf 'これは忘れずに
        If My.Settings.n2master5c = False Then
            Label4.Text = Label4.Text + "クリアしてません"
        Else
            playtime = My.Settings.n2master5t
            h = Int(playtime / 3600)
            m = Int((playtime Mod 3600) / 60)
            s = playtime Mod 60
            ' This is the last text written to either label. The resizing below must come after
            ' all appends, because the preferred height depends on how many lines the labels now
            ' hold.
            Label4.Text = Label4.Text & h & "時間" & m & "分" & s & "秒"
        End If
        ' Where lines are taller than the designer's 12 pixels, as on Mono, the boxes grow to show
        ' every row, and the buttons and the window move down with them.
        Dim grow = Math.Max(0, GroupBox2.PreferredSize.Height - GroupBox2.Height)
        ' grow is zero when GroupBox2 already fits its content, and then nothing moves. If the
        ' preferred height is 260 and the current height is 240, grow is 20. Only GroupBox2 is
        ' measured; GroupBox1 gets the same increase so the two boxes stay the same height.
        GroupBox1.Height += grow
        GroupBox2.Height += grow
        ' The buttons move down by the same amount so they stay below the taller boxes instead of
        ' being covered by them.
        Button1.Top += grow
        Button2.Top += grow
        ' The window grows last by the same amount. This keeps the moved buttons inside the client
        ' area; without it they would be pushed past the bottom edge.
        Me.Height += grow
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes only this record window. Nothing is saved or changed here.
        Me.Close()
    End Sub
    'セーブデータ初期化ボタンを表示するためのSub
    Private Sub Button1_KeyDown(sender As Object, e As KeyEventArgs) Handles Button1.KeyDown
        ' KeyDown on Button1 only fires while Button1 has keyboard focus, so Delete works only
        ' when that button is focused. Nothing in this form hides Button2 again after it is shown.
        If e.KeyCode = Keys.Delete Then
            Me.Button2.Visible = True '初期化ボタンを表示
        End If
    End Sub

    'セーブデータを初期化する
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        '初期化確認ボックスを表示するためのプログラム(前半)
        Dim confirmResult As DialogResult = MessageBox.Show("セーブデータを初期化してよろしいですか？",
                                           "確認",
                                           MessageBoxButtons.YesNo,
                                           MessageBoxIcon.Exclamation,
                                           MessageBoxDefaultButton.Button2)
        '初期化確認ボックスを表示するためのプログラム(後半)　(再確認)
        If confirmResult = DialogResult.Yes Then
            ' This second prompt appears only after Yes on the first. Both prompts make the second
            ' button (No) the default, so pressing Enter on either one leaves the save data
            ' untouched. The reset needs Yes twice.
            Dim reconfirmResult As DialogResult = MessageBox.Show("初期化するとセーブデータは復元できません" & vbCrLf & "本当によろしいですか？",
                                           "再確認",
                                           MessageBoxButtons.YesNo,
                                           MessageBoxIcon.Exclamation,
                                           MessageBoxDefaultButton.Button2)
            If reconfirmResult = DialogResult.Yes Then
                ' The completion message is shown before the reset runs. The reset happens only
                ' after the user dismisses this OK box.
                MessageBox.Show("セーブデータを初期化しました" & vbCrLf & "一旦、アプリケーションを閉じます",
                                           "初期化完了",
                                           MessageBoxButtons.OK,
                                           MessageBoxIcon.Information)
                ' Reset on the application settings sets every setting back to its default value,
                ' not just the clear flags and times. The End statement that follows stops the
                ' process at once, without the usual form closing events, so this window's labels
                ' are never rebuilt from the new values.
                My.Settings.Reset()
                End
            End If
        End If
    End Sub
End Class
