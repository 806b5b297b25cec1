<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button29)
        Me.GroupBox1.Controls.Add(Me.Button21)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(436, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ナゾってWIN EASY バージョン"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "練習3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(114, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "練習4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(220, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "練習5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(8, 49)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 23)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "初級1"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(114, 49)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 23)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "初級2"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(220, 49)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "初級5"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(8, 78)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(100, 23)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "中級1"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(114, 78)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 23)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "中級3"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(220, 78)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 23)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "中級4"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(326, 78)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 23)
        Me.Button11.TabIndex = 9
        Me.Button11.Text = "中級5"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(8, 107)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(100, 23)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "上級4"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(8, 136)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(100, 23)
        Me.Button24.TabIndex = 11
        Me.Button24.Text = "最上級2"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(114, 136)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(100, 23)
        Me.Button21.TabIndex = 12
        Me.Button21.Text = "最上級5"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(8, 165)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(100, 23)
        Me.Button29.TabIndex = 13
        Me.Button29.Text = "おまけ2"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(114, 165)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(100, 23)
        Me.Button28.TabIndex = 14
        Me.Button28.Text = "おまけ3"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button31)
        Me.GroupBox2.Controls.Add(Me.Button32)
        Me.GroupBox2.Controls.Add(Me.Button33)
        Me.GroupBox2.Controls.Add(Me.Button34)
        Me.GroupBox2.Controls.Add(Me.Button36)
        Me.GroupBox2.Controls.Add(Me.Button37)
        Me.GroupBox2.Controls.Add(Me.Button38)
        Me.GroupBox2.Controls.Add(Me.Button39)
        Me.GroupBox2.Controls.Add(Me.Button42)
        Me.GroupBox2.Controls.Add(Me.Button43)
        Me.GroupBox2.Controls.Add(Me.Button44)
        Me.GroupBox2.Controls.Add(Me.Button48)
        Me.GroupBox2.Controls.Add(Me.Button49)
        Me.GroupBox2.Controls.Add(Me.Button51)
        Me.GroupBox2.Controls.Add(Me.Button52)
        Me.GroupBox2.Controls.Add(Me.Button53)
        Me.GroupBox2.Controls.Add(Me.Button58)
        Me.GroupBox2.Controls.Add(Me.Button59)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(436, 200)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ナゾってウイン2"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(8, 20)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(100, 23)
        Me.Button59.TabIndex = 0
        Me.Button59.Text = "チュートリアル2"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(114, 20)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(100, 23)
        Me.Button58.TabIndex = 1
        Me.Button58.Text = "チュートリアル3"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(8, 49)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(100, 23)
        Me.Button53.TabIndex = 2
        Me.Button53.Text = "初級3"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(114, 49)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(100, 23)
        Me.Button52.TabIndex = 3
        Me.Button52.Text = "初級4"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(220, 49)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(100, 23)
        Me.Button51.TabIndex = 4
        Me.Button51.Text = "初級5"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(8, 78)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(100, 23)
        Me.Button49.TabIndex = 5
        Me.Button49.Text = "中級2"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(114, 78)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(100, 23)
        Me.Button48.TabIndex = 6
        Me.Button48.Text = "中級3"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(8, 107)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(100, 23)
        Me.Button44.TabIndex = 7
        Me.Button44.Text = "上級2"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(114, 107)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(100, 23)
        Me.Button43.TabIndex = 8
        Me.Button43.Text = "上級3"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(220, 107)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(100, 23)
        Me.Button42.TabIndex = 9
        Me.Button42.Text = "上級4"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(8, 136)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(100, 23)
        Me.Button39.TabIndex = 10
        Me.Button39.Text = "最上級2"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(114, 136)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(100, 23)
        Me.Button38.TabIndex = 11
        Me.Button38.Text = "最上級3"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(220, 136)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(100, 23)
        Me.Button37.TabIndex = 12
        Me.Button37.Text = "最上級4"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(326, 136)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(100, 23)
        Me.Button36.TabIndex = 13
        Me.Button36.Text = "最上級5"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(8, 165)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(100, 23)
        Me.Button34.TabIndex = 14
        Me.Button34.Text = "マスター2"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(114, 165)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(100, 23)
        Me.Button33.TabIndex = 15
        Me.Button33.Text = "マスター3"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(220, 165)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(100, 23)
        Me.Button32.TabIndex = 16
        Me.Button32.Text = "マスター4"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(326, 165)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 23)
        Me.Button31.TabIndex = 17
        Me.Button31.Text = "マスター5"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(348, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "クリアタイム"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 465)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "nazo250"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
