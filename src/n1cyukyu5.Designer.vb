<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class n1cyukyu5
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(n1cyukyu5))
    Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
    Me.SuspendLayout()
    '
    'HScrollBar1
    '
    Me.HScrollBar1.LargeChange = 1
    Me.HScrollBar1.Location = New System.Drawing.Point(9, 9)
    Me.HScrollBar1.Maximum = 10000
    Me.HScrollBar1.Name = "HScrollBar1"
    Me.HScrollBar1.Size = New System.Drawing.Size(286, 20)
    Me.HScrollBar1.TabIndex = 0
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(12, 41)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(11, 12)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "0"
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(78, 40)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(217, 20)
    Me.Button1.TabIndex = 2
    Me.Button1.Text = "ヒソト"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Label3
    '
    Me.Label3.Image = My.Resources.Resources.N1batu
    Me.Label3.Location = New System.Drawing.Point(272, 63)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(20, 24)
    Me.Label3.TabIndex = 17
    Me.Label3.Visible = False
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 10000
    '
    'Timer2
    '
    Me.Timer2.Interval = 500
    '
    'n1cyukyu5
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(304, 92)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.HScrollBar1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "n1cyukyu5"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "中級5"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
