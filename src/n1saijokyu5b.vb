' Buttons append their Tag to the form caption, which keeps only its last ten characters, and the
' caption "0987654321" hides this form and shows n1saijokyu5e. Hovering a button puts it in the
' menu item text and Me.Tag, so the menu can update that button after n1saijokyu5c closes.
Imports System.Windows.Forms

Public Class n1saijokyu5b
    ''' <summary>
    ''' Closing this form also closes n1saijokyu5a.
    ''' </summary>
    Private Sub n1saijokyu5b_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        n1saijokyu5a.Close()
    End Sub

    Private Sub n1saijokyu5b_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button10.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button4.Click, Button3.Click, Button2.Click, Button1.Click
        ' At ten characters the oldest is dropped, e.g. "1234567890" plus Tag "5" gives
        ' "2345678905".
        If Me.Text.Length = 10 Then
            Me.Text = Me.Text.Substring(1) & CType(sender, Button).Tag
        Else
            Me.Text = Me.Text & CType(sender, Button).Tag
        End If

        If Me.Text = "0987654321" Then
            Me.Visible = False
            n1saijokyu5e.Show()
        End If

    End Sub

    Private Sub Button1_MouseMove(sender As Object, e As MouseEventArgs) Handles Button10.MouseMove, Button9.MouseMove, Button8.MouseMove, Button7.MouseMove, Button6.MouseMove, Button5.MouseMove, Button4.MouseMove, Button3.MouseMove, Button2.MouseMove, Button1.MouseMove
        設定ToolStripMenuItem.Text = CType(sender, Button).Text & "の設定"
        ' Me.Tag carries the hovered button's Tag to the settings menu handler.
        Me.Tag = CType(sender, Button).Tag
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 設定ToolStripMenuItem.Click
        n1saijokyu5c.ShowDialog()

        ' The first character of the menu text, taken from the hovered button's Text, picks the
        ' button; "0" maps to Button10.
        Select Case 設定ToolStripMenuItem.Text.Substring(0, 1)
            Case 1
                Button1.Tag = Me.Tag
            Case 2
                Button2.Tag = Me.Tag
            Case 3
                Button3.Tag = Me.Tag
            Case 4
                Button4.Tag = Me.Tag
            Case 5
                Button5.Tag = Me.Tag
            Case 6
                Button6.Tag = Me.Tag
            Case 7
                Button7.Tag = Me.Tag
            Case 8
                Button8.Tag = Me.Tag
            Case 9
                Button9.Tag = Me.Tag
            Case 0
                Button10.Tag = Me.Tag
        End Select
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
