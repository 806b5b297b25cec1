<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class n1cyukyu4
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(n1cyukyu4))
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(40, 51)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(28, 25)
    Me.Label1.TabIndex = 0
    '
    'Label2
    '
    Me.Label2.Location = New System.Drawing.Point(269, 9)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(28, 25)
    Me.Label2.TabIndex = 1
    '
    'Label3
    '
    Me.Label3.Location = New System.Drawing.Point(441, 243)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(28, 25)
    Me.Label3.TabIndex = 2
    '
    'Label4
    '
    Me.Label4.Location = New System.Drawing.Point(303, 338)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(28, 25)
    Me.Label4.TabIndex = 3
    '
    'Label5
    '
    Me.Label5.Location = New System.Drawing.Point(40, 279)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(28, 25)
    Me.Label5.TabIndex = 4
    '
    'Label6
    '
    Me.Label6.Location = New System.Drawing.Point(414, 87)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(28, 25)
    Me.Label6.TabIndex = 5
    '
    'Label7
    '
    Me.Label7.Image = My.Resources.Resources.N1batu
    Me.Label7.Location = New System.Drawing.Point(249, 169)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(20, 24)
    Me.Label7.TabIndex = 16
    Me.Label7.Visible = False
    '
    'n1cyukyu4
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(518, 363)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Label7)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "n1cyukyu4"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "中級４"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
