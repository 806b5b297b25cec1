<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class n1omake2a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(n1omake2a))
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.VScrollBar2 = New System.Windows.Forms.VScrollBar()
        Me.VScrollBar3 = New System.Windows.Forms.VScrollBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(21, 21)
        Me.HScrollBar1.Maximum = 340
        Me.HScrollBar1.Minimum = -220
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(232, 23)
        Me.HScrollBar1.SmallChange = 10
        Me.HScrollBar1.TabIndex = 0
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(21, 58)
        Me.HScrollBar2.Maximum = 340
        Me.HScrollBar2.Minimum = -120
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(232, 23)
        Me.HScrollBar2.SmallChange = 10
        Me.HScrollBar2.TabIndex = 1
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(271, 21)
        Me.VScrollBar1.Maximum = 310
        Me.VScrollBar1.Minimum = -90
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(18, 175)
        Me.VScrollBar1.SmallChange = 10
        Me.VScrollBar1.TabIndex = 2
        '
        'VScrollBar2
        '
        Me.VScrollBar2.Location = New System.Drawing.Point(301, 21)
        Me.VScrollBar2.Maximum = 320
        Me.VScrollBar2.Minimum = -100
        Me.VScrollBar2.Name = "VScrollBar2"
        Me.VScrollBar2.Size = New System.Drawing.Size(18, 175)
        Me.VScrollBar2.SmallChange = 10
        Me.VScrollBar2.TabIndex = 3
        '
        'VScrollBar3
        '
        Me.VScrollBar3.Location = New System.Drawing.Point(331, 21)
        Me.VScrollBar3.Maximum = 320
        Me.VScrollBar3.Minimum = -70
        Me.VScrollBar3.Name = "VScrollBar3"
        Me.VScrollBar3.Size = New System.Drawing.Size(18, 175)
        Me.VScrollBar3.SmallChange = 10
        Me.VScrollBar3.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(36, 111)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(198, 84)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'n1omake2a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 227)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VScrollBar3)
        Me.Controls.Add(Me.VScrollBar2)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "n1omake2a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "操作パネル"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents VScrollBar2 As System.Windows.Forms.VScrollBar
    Friend WithEvents VScrollBar3 As System.Windows.Forms.VScrollBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
