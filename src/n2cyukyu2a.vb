''' <summary>
''' Lets the user browse a list of software entries, and each selection swaps the preview images and
''' description text. The "ok" tag on PictureBox2 records that the extra entry was added through the
''' context menu, which keeps that picture disabled. Label4, shown only for the last entry, clears
''' the puzzle: it stops timing, saves the time and cleared flag, and closes both forms.
''' </summary>
Public Class n2cyukyu2a

    Private Sub n2cyukyu2a_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Remove does nothing when the item is absent, so the list always starts without the extra
        ' entry.
        ComboBox1.Items.Remove("ナゾってウイン2") '初期化
        ComboBox1.SelectedIndex = 0
        PictureBox2.Tag = "" '(okならナゾってウイン2があるフラグ)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Disabled by default, so only the second entry can turn it back on.
        PictureBox2.Enabled = False
        Select Case ComboBox1.SelectedIndex
            Case 0
                PictureBox2.Image = PictureBox3.Image
                PictureBox1.Image = PictureBox7.Image
                Label2.Text = "必要最低限の機能を持つ簡易な電話番号管理ツール(電話帳)"
                Label4.Visible = False
            Case 1
                PictureBox2.Image = PictureBox4.Image
                PictureBox1.Image = PictureBox8.Image
                Label2.Text = "ウインドウを使った謎解きゲーム"
                Label4.Visible = False
                ' Once the menu has set the tag to "ok", the picture stays disabled here.
                If PictureBox2.Tag = "ok" Then
                    PictureBox2.Enabled = False
                Else
                    PictureBox2.Enabled = True
                End If
            Case 2
                PictureBox2.Image = PictureBox5.Image
                PictureBox1.Image = PictureBox9.Image
                Label2.Text = "デスクトップの隅に表示するタイマー"
                Label4.Visible = False
            Case 3
                PictureBox2.Image = PictureBox6.Image
                PictureBox1.Image = PictureBox10.Image
                Label2.Text = "ウインドウ上に隠された×アイコンを探し出す謎解きゲーム"
                ' Label4 is the clear trigger, reachable only while index 3 is selected.
                Label4.Visible = True
        End Select
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub ナゾってウイン2を追加ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ナゾってウイン2を追加ToolStripMenuItem.Click
        MessageBox.Show("ナゾってウイン2を追加しました", "リスト追加")
        ComboBox1.Items.Add("ナゾってウイン2")
        PictureBox2.Tag = "ok"
        PictureBox2.Enabled = False
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        ' The timer's Tag value is added to the saved total only while timing is running.
        If main.Timer1.Enabled = True Then '使用中かどうか
            main.Timer1.Enabled = False
            My.Settings.n2cyukyu2t = My.Settings.n2cyukyu2t + Val(main.Timer1.Tag)
        End If
        MessageBox.Show("昔のソフトなので今は動きません…", "問題クリア！！")
        main.Button49.ForeColor = Color.Red
        My.Settings.n2cyukyu2c = True
        Me.Close()
        n2cyukyu2.Close()
    End Sub
End Class
