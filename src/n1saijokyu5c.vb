''' <summary>
''' Edits a four-bit option mask kept in n1saijokyu5b.Tag through four check boxes worth 1, 2, 4 and
''' 8. Load unpacks the mask into the boxes and takes the title from the settings menu item. Every
''' check change recomputes which boxes may be used. Button1 packs the checked boxes back into Tag
''' and closes, so the mask changes only when Button1 is pressed.
''' </summary>
Public Class n1saijokyu5c
    Dim setting As Integer
    Dim checkedBits As Integer
    Private Sub n1saijokyu5c_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        ' Val gives 0 for text with no leading number, which leaves every box unchecked; a Tag of
        ' 9 checks boxes 1 and 4.
        setting = Val(n1saijokyu5b.Tag)
        Text = n1saijokyu5b.設定ToolStripMenuItem.Text
        If (setting And 1) = 1 Then
            ' Each True assignment raises the shared CheckedChanged handler, so the enabled states
            ' follow the loaded mask; a mask of 9 ends with boxes 2 and 3 disabled.
            CheckBox1.Checked = True
        End If
        If (setting And 2) = 2 Then
            CheckBox2.Checked = True
        End If
        If (setting And 4) = 4 Then
            CheckBox3.Checked = True
        End If
        If (setting And 8) = 8 Then
            CheckBox4.Checked = True
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Starting from 0 lets unchecked boxes clear their bit; boxes 1 and 3 checked give 1 + 4 =
        ' 5.
        setting = 0
        If CheckBox1.Checked = True Then
            setting = setting + 1
        End If
        If CheckBox2.Checked = True Then
            setting = setting + 2
        End If
        If CheckBox3.Checked = True Then
            setting = setting + 4
        End If
        If CheckBox4.Checked = True Then
            setting = setting + 8
        End If
        n1saijokyu5b.Tag = setting
        Close()
    End Sub

    ''' <summary>
    ''' Bit3 and bits 1-2 lock each other out: checkedBits of 8 or 9 disables bit1 and bit2, and
    ''' checkedBits of 2 to 7 disables bit3. Values 10 to 15 match no case and leave Enabled
    ''' unchanged.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, CheckBox1.CheckedChanged
        ' Rebuilt from zero on every event, so the value mirrors all four boxes and not only the
        ' one that changed.
        checkedBits = 0
        If CheckBox1.Checked = True Then
            checkedBits = checkedBits + 1
        End If
        If CheckBox2.Checked = True Then
            checkedBits = checkedBits + 2
        End If
        If CheckBox3.Checked = True Then
            checkedBits = checkedBits + 4
        End If
        If CheckBox4.Checked = True Then
            checkedBits = checkedBits + 8
        End If
        Select Case checkedBits
            Case 8, 9
                ' Box 1 is enabled in every matched case, so it never takes part in the lockout.
                CheckBox1.Enabled = True
                CheckBox2.Enabled = False
                CheckBox3.Enabled = False
                CheckBox4.Enabled = True
            Case 2 To 7
                CheckBox1.Enabled = True
                CheckBox2.Enabled = True
                CheckBox3.Enabled = True
                CheckBox4.Enabled = False
            Case 0, 1
                CheckBox1.Enabled = True
                CheckBox2.Enabled = True
                CheckBox3.Enabled = True
                CheckBox4.Enabled = True
        End Select
    End Sub
End Class
