<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class n2master5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(n2master5))
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("練習", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("初級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23})
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("中級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode24, TreeNode25, TreeNode26, TreeNode27})
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("上級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode28, TreeNode29, TreeNode30, TreeNode31})
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("最上級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode32, TreeNode33, TreeNode34, TreeNode35})
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("おまけ", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode36, TreeNode37})
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ナゾってWIN EASYバージョン", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("チュートリアル", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("初級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47})
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("中級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52})
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("上級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57})
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("最上級", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode58, TreeNode59, TreeNode60, TreeNode61})
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("マスター", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode62, TreeNode63, TreeNode64, TreeNode65})
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ナゾってウイン2", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode66})
        Dim TreeNode2c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("練習")
        Dim TreeNode3c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("初級")
        Dim TreeNode4c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("中級")
        Dim TreeNode5c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("上級")
        Dim TreeNode6c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("最上級")
        Dim TreeNode13c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("おまけ")
        Dim TreeNode8c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ナゾってWIN EASYバージョン", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode2c, TreeNode3c, TreeNode4c, TreeNode5c, TreeNode6c, TreeNode13c})
        Dim TreeNode7c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("チュートリアル")
        Dim TreeNode8c1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("初級")
        Dim TreeNode9c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("中級")
        Dim TreeNode10c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("上級")
        Dim TreeNode11c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("最上級")
        Dim TreeNode12c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("マスター")
        Dim TreeNode1c As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ナゾってウイン2", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode7c, TreeNode8c1, TreeNode9c, TreeNode10c, TreeNode11c, TreeNode12c})
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(462, 238)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TreeView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(454, 212)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "クリアメッセージ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "問題選択"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(246, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(202, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "マスター5クリアメッセージ編集"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 49)
        Me.TextBox1.MaxLength = 256
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(190, 19)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "ここに入力して下さい"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "入力欄"
        '
        'TreeView1
        '
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(17, 21)
        Me.TreeView1.Name = "TreeView1"
        TreeNode14.Name = "ノード14"
        TreeNode14.Text = "1"
        TreeNode15.Name = "ノード15"
        TreeNode15.Text = "2"
        TreeNode16.Name = "ノード16"
        TreeNode16.Text = "3"
        TreeNode17.Name = "ノード17"
        TreeNode17.Text = "4"
        TreeNode18.Name = "ノード18"
        TreeNode18.Text = "5"
        TreeNode2.ImageIndex = 3
        TreeNode2.Name = "ノード2"
        TreeNode2.SelectedImageIndex = 3
        TreeNode2.Text = "練習"
        TreeNode19.Name = "ノード19"
        TreeNode19.Text = "1"
        TreeNode20.Name = "ノード20"
        TreeNode20.Text = "2"
        TreeNode21.Name = "ノード21"
        TreeNode21.Text = "3"
        TreeNode22.Name = "ノード22"
        TreeNode22.Text = "4"
        TreeNode23.Name = "ノード23"
        TreeNode23.Text = "5"
        TreeNode3.ImageIndex = 3
        TreeNode3.Name = "ノード3"
        TreeNode3.SelectedImageIndex = 3
        TreeNode3.Text = "初級"
        TreeNode24.Name = "ノード24"
        TreeNode24.Text = "1"
        TreeNode25.Name = "ノード25"
        TreeNode25.Text = "3"
        TreeNode26.Name = "ノード26"
        TreeNode26.Text = "4"
        TreeNode27.Name = "ノード27"
        TreeNode27.Text = "5"
        TreeNode4.ImageIndex = 3
        TreeNode4.Name = "ノード4"
        TreeNode4.SelectedImageIndex = 3
        TreeNode4.Text = "中級"
        TreeNode28.Name = "ノード28"
        TreeNode28.Text = "1"
        TreeNode29.Name = "ノード29"
        TreeNode29.Text = "2"
        TreeNode30.Name = "ノード30"
        TreeNode30.Text = "3"
        TreeNode31.Name = "ノード31"
        TreeNode31.Text = "4"
        TreeNode5.ImageIndex = 3
        TreeNode5.Name = "ノード5"
        TreeNode5.SelectedImageIndex = 3
        TreeNode5.Text = "上級"
        TreeNode32.Name = "ノード32"
        TreeNode32.Text = "1"
        TreeNode33.Name = "ノード33"
        TreeNode33.Text = "2"
        TreeNode34.Name = "ノード34"
        TreeNode34.Text = "4"
        TreeNode35.Name = "ノード35"
        TreeNode35.Text = "5"
        TreeNode6.ImageIndex = 3
        TreeNode6.Name = "ノード6"
        TreeNode6.SelectedImageIndex = 3
        TreeNode6.Text = "最上級"
        TreeNode36.Name = "ノード36"
        TreeNode36.Text = "2"
        TreeNode37.Name = "ノード37"
        TreeNode37.Text = "3"
        TreeNode7.ImageIndex = 3
        TreeNode7.Name = "ノード7"
        TreeNode7.SelectedImageIndex = 3
        TreeNode7.Text = "おまけ"
        TreeNode8.ImageIndex = 1
        TreeNode8.Name = "nazotte1"
        TreeNode8.SelectedImageIndex = 1
        TreeNode8.Text = "ナゾってWIN EASYバージョン"
        TreeNode38.Name = "ノード38"
        TreeNode38.Text = "1"
        TreeNode39.Name = "ノード39"
        TreeNode39.Text = "2"
        TreeNode40.Name = "ノード40"
        TreeNode40.Text = "3"
        TreeNode41.Name = "ノード41"
        TreeNode41.Text = "4"
        TreeNode42.Name = "ノード42"
        TreeNode42.Text = "5"
        TreeNode9.ImageIndex = 3
        TreeNode9.Name = "ノード8"
        TreeNode9.SelectedImageIndex = 3
        TreeNode9.Text = "チュートリアル"
        TreeNode43.Name = "ノード43"
        TreeNode43.Text = "1"
        TreeNode44.Name = "ノード44"
        TreeNode44.Text = "2"
        TreeNode45.Name = "ノード45"
        TreeNode45.Text = "3"
        TreeNode46.Name = "ノード46"
        TreeNode46.Text = "4"
        TreeNode47.Name = "ノード47"
        TreeNode47.Text = "5"
        TreeNode10.ImageIndex = 3
        TreeNode10.Name = "ノード9"
        TreeNode10.SelectedImageIndex = 3
        TreeNode10.Text = "初級"
        TreeNode48.Name = "ノード48"
        TreeNode48.Text = "1"
        TreeNode49.Name = "ノード49"
        TreeNode49.Text = "2"
        TreeNode50.Name = "ノード50"
        TreeNode50.Text = "3"
        TreeNode51.Name = "ノード51"
        TreeNode51.Text = "4"
        TreeNode52.Name = "ノード52"
        TreeNode52.Text = "5"
        TreeNode11.ImageIndex = 3
        TreeNode11.Name = "ノード10"
        TreeNode11.SelectedImageIndex = 3
        TreeNode11.Text = "中級"
        TreeNode53.Name = "ノード53"
        TreeNode53.Text = "1"
        TreeNode54.Name = "ノード54"
        TreeNode54.Text = "2"
        TreeNode55.Name = "ノード55"
        TreeNode55.Text = "3"
        TreeNode56.Name = "ノード56"
        TreeNode56.Text = "4"
        TreeNode57.Name = "ノード57"
        TreeNode57.Text = "5"
        TreeNode12.ImageIndex = 3
        TreeNode12.Name = "ノード11"
        TreeNode12.SelectedImageIndex = 3
        TreeNode12.Text = "上級"
        TreeNode58.Name = "ノード58"
        TreeNode58.Text = "1"
        TreeNode59.Name = "ノード59"
        TreeNode59.Text = "2"
        TreeNode60.Name = "ノード60"
        TreeNode60.Text = "4"
        TreeNode61.Name = "ノード61"
        TreeNode61.Text = "5"
        TreeNode13.ImageIndex = 3
        TreeNode13.Name = "ノード12"
        TreeNode13.SelectedImageIndex = 3
        TreeNode13.Text = "最上級"
        TreeNode62.Name = "ノード62"
        TreeNode62.Text = "2"
        TreeNode63.Name = "ノード63"
        TreeNode63.Text = "3"
        TreeNode64.Name = "ノード64"
        TreeNode64.Text = "4"
        TreeNode65.Name = "ノード65"
        TreeNode65.Text = "5"
        TreeNode66.ImageIndex = 3
        TreeNode66.Name = "ノード13"
        TreeNode66.SelectedImageIndex = 3
        TreeNode66.Text = "マスター"
        TreeNode1.ImageIndex = 2
        TreeNode1.Name = "nazotte2"
        TreeNode1.SelectedImageIndex = 2
        TreeNode1.Text = "ナゾってウイン2"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode1})
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(213, 185)
        Me.TreeView1.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "nazo250 16.bmp")
        Me.ImageList1.Images.SetKeyName(1, "nazo110 16.bmp")
        Me.ImageList1.Images.SetKeyName(2, "nazo200 16.bmp")
        Me.ImageList1.Images.SetKeyName(3, "folder.png")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.TreeView2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(454, 212)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "クリアタイム"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(258, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(190, 149)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "クリアタイム"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(60, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 12)
        Me.Label13.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(60, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 12)
        Me.Label12.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(60, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 12)
        Me.Label11.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(60, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 12)
        Me.Label10.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(60, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 12)
        Me.Label9.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "1"
        '
        'TreeView2
        '
        Me.TreeView2.ImageIndex = 0
        Me.TreeView2.ImageList = Me.ImageList1
        Me.TreeView2.Location = New System.Drawing.Point(17, 22)
        Me.TreeView2.Name = "TreeView2"
        TreeNode2c.Name = "ノード2"
        TreeNode2c.Text = "練習"
        TreeNode3c.Name = "ノード3"
        TreeNode3c.Text = "初級"
        TreeNode4c.Name = "ノード4"
        TreeNode4c.Text = "中級"
        TreeNode5c.Name = "ノード5"
        TreeNode5c.Text = "上級"
        TreeNode6c.Name = "ノード6"
        TreeNode6c.Text = "最上級"
        TreeNode13c.Name = "ノード13"
        TreeNode13c.Text = "おまけ"
        TreeNode8c.ImageIndex = 1
        TreeNode8c.Name = "ノード0"
        TreeNode8c.SelectedImageIndex = 1
        TreeNode8c.Text = "ナゾってWIN EASYバージョン"
        TreeNode7c.Name = "ノード7"
        TreeNode7c.Text = "チュートリアル"
        TreeNode8c1.Name = "ノード8"
        TreeNode8c1.Text = "初級"
        TreeNode9c.Name = "ノード9"
        TreeNode9c.Text = "中級"
        TreeNode10c.Name = "ノード10"
        TreeNode10c.Text = "上級"
        TreeNode11c.Name = "ノード11"
        TreeNode11c.Text = "最上級"
        TreeNode12c.Name = "ノード12"
        TreeNode12c.Text = "マスター"
        TreeNode1c.ImageIndex = 2
        TreeNode1c.Name = "ノード1"
        TreeNode1c.SelectedImageIndex = 2
        TreeNode1c.Text = "ナゾってウイン2"
        Me.TreeView2.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8c, TreeNode1c})
        Me.TreeView2.SelectedImageIndex = 0
        Me.TreeView2.Size = New System.Drawing.Size(235, 176)
        Me.TreeView2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "問題グループ選択"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Controls.Add(Me.ProgressBar1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(454, 212)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "フラッシュ"
        '
        'TextBox2
        '
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox2.Location = New System.Drawing.Point(46, 230)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(119, 19)
        Me.TextBox2.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(46, 93)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(370, 41)
        Me.ProgressBar1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(454, 212)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "END"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Image = Global.nazo250.My.Resources.Resources.N2batu
        Me.Button1.Location = New System.Drawing.Point(3, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(448, 199)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "Congratulations!!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 750
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'n2master5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 262)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "n2master5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "マスター5"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeView2 As System.Windows.Forms.TreeView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
