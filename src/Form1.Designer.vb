<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("図面大きさ")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("図面の正位")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("輪郭と余白")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("表題欄")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("尺度")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("CADデータフォーマット")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("CADファイル名称")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SAFファイル名称")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ラスタファイル名称")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("レイヤ名称")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("レイヤ分類")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("レイヤ構成")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("色")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("線")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("文字")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("フォルダ構成")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("CAD製図基準", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16})
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.オプション窓WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.環境設定OToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.tsb土木 = New System.Windows.Forms.ToolStripButton
        Me.tsb機械 = New System.Windows.Forms.ToolStripButton
        Me.tsb電気 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblAns = New System.Windows.Forms.Label
        Me.cob尺度Cob2 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.cob尺度Cob1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.rdbCAD電気 = New System.Windows.Forms.RadioButton
        Me.rdbCAD機械 = New System.Windows.Forms.RadioButton
        Me.rdbCAD土木 = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl改定履歴 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lbl図面番号 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lbl整理番号 = New System.Windows.Forms.Label
        Me.lbl図面種類 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cobDrawNum = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cobCategori = New System.Windows.Forms.ComboBox
        Me.cobFileName = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cobDrawCategori = New System.Windows.Forms.ComboBox
        Me.cobBackNum = New System.Windows.Forms.ComboBox
        Me.cobNum = New System.Windows.Forms.ComboBox
        Me.cobLifeCycle = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblライフサイクル = New System.Windows.Forms.Label
        Me.lbl拡張子 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblLayer3 = New System.Windows.Forms.Label
        Me.lblLayer2 = New System.Windows.Forms.Label
        Me.lblLayer1 = New System.Windows.Forms.Label
        Me.rdb電気 = New System.Windows.Forms.RadioButton
        Me.rdb土木 = New System.Windows.Forms.RadioButton
        Me.rdb機械 = New System.Windows.Forms.RadioButton
        Me.cobLayer3 = New System.Windows.Forms.ComboBox
        Me.cobLayer2 = New System.Windows.Forms.ComboBox
        Me.cobLayer1 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.nudB = New System.Windows.Forms.NumericUpDown
        Me.nudG = New System.Windows.Forms.NumericUpDown
        Me.nudR = New System.Windows.Forms.NumericUpDown
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cobStdColor = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.nudB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.表示VToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(808, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オプション窓WToolStripMenuItem})
        Me.表示VToolStripMenuItem.Name = "表示VToolStripMenuItem"
        Me.表示VToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.表示VToolStripMenuItem.Text = "表示(&V)"
        '
        'オプション窓WToolStripMenuItem
        '
        Me.オプション窓WToolStripMenuItem.Name = "オプション窓WToolStripMenuItem"
        Me.オプション窓WToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.オプション窓WToolStripMenuItem.Text = "オプション窓(&W)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.環境設定OToolStripMenuItem1})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        '環境設定OToolStripMenuItem1
        '
        Me.環境設定OToolStripMenuItem1.Name = "環境設定OToolStripMenuItem1"
        Me.環境設定OToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.環境設定OToolStripMenuItem1.Text = "環境設定(&O)..."
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報VToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報VToolStripMenuItem
        '
        Me.バージョン情報VToolStripMenuItem.Name = "バージョン情報VToolStripMenuItem"
        Me.バージョン情報VToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報VToolStripMenuItem.Text = "バージョン情報...(&V)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.tsb土木, Me.tsb機械, Me.tsb電気, Me.ToolStripSeparator2, Me.ToolStripLabel5})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(166, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel3.Text = "工種"
        '
        'tsb土木
        '
        Me.tsb土木.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tsb土木.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb土木.ForeColor = System.Drawing.Color.Black
        Me.tsb土木.Image = CType(resources.GetObject("tsb土木.Image"), System.Drawing.Image)
        Me.tsb土木.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb土木.Name = "tsb土木"
        Me.tsb土木.Size = New System.Drawing.Size(33, 22)
        Me.tsb土木.Text = "土木"
        '
        'tsb機械
        '
        Me.tsb機械.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tsb機械.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb機械.ForeColor = System.Drawing.Color.Black
        Me.tsb機械.Image = CType(resources.GetObject("tsb機械.Image"), System.Drawing.Image)
        Me.tsb機械.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb機械.Name = "tsb機械"
        Me.tsb機械.Size = New System.Drawing.Size(33, 22)
        Me.tsb機械.Text = "機械"
        '
        'tsb電気
        '
        Me.tsb電気.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tsb電気.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb電気.Image = CType(resources.GetObject("tsb電気.Image"), System.Drawing.Image)
        Me.tsb電気.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb電気.Name = "tsb電気"
        Me.tsb電気.Size = New System.Drawing.Size(33, 22)
        Me.tsb電気.Text = "電気"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripLabel5.Text = "　　　"
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.SplitContainer1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(808, 359)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(808, 384)
        Me.ToolStripContainer1.TabIndex = 2
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(808, 359)
        Me.SplitContainer1.SplitterDistance = 181
        Me.SplitContainer1.TabIndex = 2
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "ノード16"
        TreeNode1.Text = "図面大きさ"
        TreeNode2.Name = "ノード17"
        TreeNode2.Text = "図面の正位"
        TreeNode3.Name = "ノード18"
        TreeNode3.Text = "輪郭と余白"
        TreeNode4.Name = "ノード1"
        TreeNode4.Text = "表題欄"
        TreeNode5.Name = "ノード2"
        TreeNode5.Text = "尺度"
        TreeNode6.Name = "ノード3"
        TreeNode6.Text = "CADデータフォーマット"
        TreeNode7.Name = "ノード4"
        TreeNode7.Text = "CADファイル名称"
        TreeNode8.Name = "ノード5"
        TreeNode8.Text = "SAFファイル名称"
        TreeNode9.Name = "ノード6"
        TreeNode9.Text = "ラスタファイル名称"
        TreeNode10.Name = "ノード7"
        TreeNode10.Text = "レイヤ名称"
        TreeNode11.Name = "ノード0"
        TreeNode11.Text = "レイヤ分類"
        TreeNode12.Name = "ノード1"
        TreeNode12.Text = "レイヤ構成"
        TreeNode13.Name = "ノード9"
        TreeNode13.Text = "色"
        TreeNode14.Name = "ノード10"
        TreeNode14.Text = "線"
        TreeNode15.Name = "ノード11"
        TreeNode15.Text = "文字"
        TreeNode16.Name = "ノード2"
        TreeNode16.Text = "フォルダ構成"
        TreeNode17.Name = "ノード0"
        TreeNode17.Text = "CAD製図基準"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode17})
        Me.TreeView1.Size = New System.Drawing.Size(181, 359)
        Me.TreeView1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.WebBrowser1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel2MinSize = 0
        Me.SplitContainer2.Size = New System.Drawing.Size(623, 359)
        Me.SplitContainer2.SplitterDistance = 199
        Me.SplitContainer2.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(621, 197)
        Me.WebBrowser1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(621, 154)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "オプション窓"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 15)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(615, 136)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblAns)
        Me.TabPage1.Controls.Add(Me.cob尺度Cob2)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.cob尺度Cob1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(607, 111)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "尺度"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblAns
        '
        Me.lblAns.AutoSize = True
        Me.lblAns.Location = New System.Drawing.Point(550, 64)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.Size = New System.Drawing.Size(0, 12)
        Me.lblAns.TabIndex = 4
        '
        'cob尺度Cob2
        '
        Me.cob尺度Cob2.FormattingEnabled = True
        Me.cob尺度Cob2.Items.AddRange(New Object() {"1", "1.5", "15", "150", "1500", "2.5", "25", "250", "2500", "3", "30", "300", "3000", "4", "40", "400", "4000", "5", "50", "500", "5000", "6", "60", "600", "6000"})
        Me.cob尺度Cob2.Location = New System.Drawing.Point(440, 60)
        Me.cob尺度Cob2.Name = "cob尺度Cob2"
        Me.cob尺度Cob2.Size = New System.Drawing.Size(60, 20)
        Me.cob尺度Cob2.TabIndex = 3
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(520, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 12)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "="
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(421, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "×"
        '
        'cob尺度Cob1
        '
        Me.cob尺度Cob1.FormattingEnabled = True
        Me.cob尺度Cob1.Items.AddRange(New Object() {"1.8", "2.5", "3.5", "5", "7", "10", "14", "20", "", "0.13", "0.18", "0.25", "0.35", "0.5", "0.7", "1.0", "1.4", "2.0", "", "841"})
        Me.cob尺度Cob1.Location = New System.Drawing.Point(354, 60)
        Me.cob尺度Cob1.Name = "cob尺度Cob1"
        Me.cob尺度Cob1.Size = New System.Drawing.Size(60, 20)
        Me.cob尺度Cob1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(30, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(363, 48)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "第2優先   1/1.5 1/15 1/150 1/1500 1/5000 1/2.5 1/25 1/250 1/2500 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　  1/3 1/30 " & _
            "1/300 1/3000 1/4 1/40 1/400 1/4000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　  1/6 1/60 1/600 1/6000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ルート" & _
            "演算 1/10√2 1/200√2 1/5√2（写真等）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(30, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(427, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "第1優先   1/1 1/10 1/100 1/1000 1/2 1/20 1/200 1/2000 1/5 1/50 1/500 1/5000"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.rdbCAD電気)
        Me.TabPage2.Controls.Add(Me.rdbCAD機械)
        Me.TabPage2.Controls.Add(Me.rdbCAD土木)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.lbl改定履歴)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.lbl図面番号)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.lbl整理番号)
        Me.TabPage2.Controls.Add(Me.lbl図面種類)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.cobDrawNum)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.cobCategori)
        Me.TabPage2.Controls.Add(Me.cobFileName)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.cobDrawCategori)
        Me.TabPage2.Controls.Add(Me.cobBackNum)
        Me.TabPage2.Controls.Add(Me.cobNum)
        Me.TabPage2.Controls.Add(Me.cobLifeCycle)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.lblライフサイクル)
        Me.TabPage2.Controls.Add(Me.lbl拡張子)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.ShapeContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(607, 111)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "CAD・SAF・ラスタファイル名称"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'rdbCAD電気
        '
        Me.rdbCAD電気.AutoSize = True
        Me.rdbCAD電気.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdbCAD電気.ForeColor = System.Drawing.Color.Black
        Me.rdbCAD電気.Location = New System.Drawing.Point(9, 63)
        Me.rdbCAD電気.Name = "rdbCAD電気"
        Me.rdbCAD電気.Size = New System.Drawing.Size(47, 16)
        Me.rdbCAD電気.TabIndex = 21
        Me.rdbCAD電気.TabStop = True
        Me.rdbCAD電気.Text = "電気"
        Me.rdbCAD電気.UseVisualStyleBackColor = False
        '
        'rdbCAD機械
        '
        Me.rdbCAD機械.AutoSize = True
        Me.rdbCAD機械.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rdbCAD機械.ForeColor = System.Drawing.Color.Black
        Me.rdbCAD機械.Location = New System.Drawing.Point(9, 42)
        Me.rdbCAD機械.Name = "rdbCAD機械"
        Me.rdbCAD機械.Size = New System.Drawing.Size(47, 16)
        Me.rdbCAD機械.TabIndex = 20
        Me.rdbCAD機械.TabStop = True
        Me.rdbCAD機械.Text = "機械"
        Me.rdbCAD機械.UseVisualStyleBackColor = False
        '
        'rdbCAD土木
        '
        Me.rdbCAD土木.AutoSize = True
        Me.rdbCAD土木.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rdbCAD土木.ForeColor = System.Drawing.Color.Black
        Me.rdbCAD土木.Location = New System.Drawing.Point(9, 21)
        Me.rdbCAD土木.Name = "rdbCAD土木"
        Me.rdbCAD土木.Size = New System.Drawing.Size(47, 16)
        Me.rdbCAD土木.TabIndex = 19
        Me.rdbCAD土木.TabStop = True
        Me.rdbCAD土木.Text = "土木"
        Me.rdbCAD土木.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(543, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(7, 11)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "."
        '
        'lbl改定履歴
        '
        Me.lbl改定履歴.AutoSize = True
        Me.lbl改定履歴.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl改定履歴.ForeColor = System.Drawing.Color.Blue
        Me.lbl改定履歴.Location = New System.Drawing.Point(529, 60)
        Me.lbl改定履歴.Name = "lbl改定履歴"
        Me.lbl改定履歴.Size = New System.Drawing.Size(0, 11)
        Me.lbl改定履歴.TabIndex = 17
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(524, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 11)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "履歴"
        '
        'lbl図面番号
        '
        Me.lbl図面番号.AutoSize = True
        Me.lbl図面番号.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl図面番号.ForeColor = System.Drawing.Color.Blue
        Me.lbl図面番号.Location = New System.Drawing.Point(491, 60)
        Me.lbl図面番号.Name = "lbl図面番号"
        Me.lbl図面番号.Size = New System.Drawing.Size(0, 11)
        Me.lbl図面番号.TabIndex = 15
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(490, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 11)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "番号"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(453, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 11)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "種類"
        '
        'lbl整理番号
        '
        Me.lbl整理番号.AutoSize = True
        Me.lbl整理番号.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl整理番号.ForeColor = System.Drawing.Color.Blue
        Me.lbl整理番号.Location = New System.Drawing.Point(428, 60)
        Me.lbl整理番号.Name = "lbl整理番号"
        Me.lbl整理番号.Size = New System.Drawing.Size(0, 11)
        Me.lbl整理番号.TabIndex = 11
        '
        'lbl図面種類
        '
        Me.lbl図面種類.AutoSize = True
        Me.lbl図面種類.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl図面種類.ForeColor = System.Drawing.Color.Blue
        Me.lbl図面種類.Location = New System.Drawing.Point(458, 60)
        Me.lbl図面種類.Name = "lbl図面種類"
        Me.lbl図面種類.Size = New System.Drawing.Size(0, 11)
        Me.lbl図面種類.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(422, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 11)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "整理"
        '
        'cobDrawNum
        '
        Me.cobDrawNum.FormattingEnabled = True
        Me.cobDrawNum.Location = New System.Drawing.Point(282, 56)
        Me.cobDrawNum.Name = "cobDrawNum"
        Me.cobDrawNum.Size = New System.Drawing.Size(50, 20)
        Me.cobDrawNum.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(222, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 11)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "設計区分"
        '
        'cobCategori
        '
        Me.cobCategori.FormattingEnabled = True
        Me.cobCategori.Location = New System.Drawing.Point(197, 20)
        Me.cobCategori.Name = "cobCategori"
        Me.cobCategori.Size = New System.Drawing.Size(117, 20)
        Me.cobCategori.TabIndex = 6
        '
        'cobFileName
        '
        Me.cobFileName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobFileName.FormattingEnabled = True
        Me.cobFileName.Location = New System.Drawing.Point(63, 23)
        Me.cobFileName.Name = "cobFileName"
        Me.cobFileName.Size = New System.Drawing.Size(120, 20)
        Me.cobFileName.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(385, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 11)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Lｻｲｸﾙ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(552, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 11)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "拡張子"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(334, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 11)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "改訂履歴"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(284, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 11)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "図面番号"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(185, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 11)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "図面種類"
        '
        'cobDrawCategori
        '
        Me.cobDrawCategori.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobDrawCategori.FormattingEnabled = True
        Me.cobDrawCategori.Location = New System.Drawing.Point(147, 56)
        Me.cobDrawCategori.Name = "cobDrawCategori"
        Me.cobDrawCategori.Size = New System.Drawing.Size(133, 20)
        Me.cobDrawCategori.TabIndex = 2
        '
        'cobBackNum
        '
        Me.cobBackNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobBackNum.FormattingEnabled = True
        Me.cobBackNum.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cobBackNum.Location = New System.Drawing.Point(335, 56)
        Me.cobBackNum.Name = "cobBackNum"
        Me.cobBackNum.Size = New System.Drawing.Size(35, 20)
        Me.cobBackNum.TabIndex = 1
        '
        'cobNum
        '
        Me.cobNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobNum.FormattingEnabled = True
        Me.cobNum.Location = New System.Drawing.Point(107, 56)
        Me.cobNum.Name = "cobNum"
        Me.cobNum.Size = New System.Drawing.Size(35, 20)
        Me.cobNum.TabIndex = 1
        '
        'cobLifeCycle
        '
        Me.cobLifeCycle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobLifeCycle.FormattingEnabled = True
        Me.cobLifeCycle.Location = New System.Drawing.Point(62, 56)
        Me.cobLifeCycle.Name = "cobLifeCycle"
        Me.cobLifeCycle.Size = New System.Drawing.Size(35, 20)
        Me.cobLifeCycle.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(104, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 11)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "整理番号"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(58, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 11)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "ﾗｲﾌｻｲｸﾙ"
        '
        'lblライフサイクル
        '
        Me.lblライフサイクル.AutoSize = True
        Me.lblライフサイクル.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblライフサイクル.ForeColor = System.Drawing.Color.Blue
        Me.lblライフサイクル.Location = New System.Drawing.Point(394, 60)
        Me.lblライフサイクル.Name = "lblライフサイクル"
        Me.lblライフサイクル.Size = New System.Drawing.Size(0, 11)
        Me.lblライフサイクル.TabIndex = 0
        '
        'lbl拡張子
        '
        Me.lbl拡張子.AutoSize = True
        Me.lbl拡張子.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl拡張子.ForeColor = System.Drawing.Color.Blue
        Me.lbl拡張子.Location = New System.Drawing.Point(554, 60)
        Me.lbl拡張子.Name = "lbl拡張子"
        Me.lbl拡張子.Size = New System.Drawing.Size(0, 11)
        Me.lbl拡張子.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(448, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 11)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "ファイル名称"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(74, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 11)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "ファイル名称区分"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(601, 105)
        Me.ShapeContainer1.TabIndex = 12
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 378
        Me.LineShape1.X2 = 591
        Me.LineShape1.Y1 = 34
        Me.LineShape1.Y2 = 34
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.lblLayer3)
        Me.TabPage7.Controls.Add(Me.lblLayer2)
        Me.TabPage7.Controls.Add(Me.lblLayer1)
        Me.TabPage7.Controls.Add(Me.rdb電気)
        Me.TabPage7.Controls.Add(Me.rdb土木)
        Me.TabPage7.Controls.Add(Me.rdb機械)
        Me.TabPage7.Controls.Add(Me.cobLayer3)
        Me.TabPage7.Controls.Add(Me.cobLayer2)
        Me.TabPage7.Controls.Add(Me.cobLayer1)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.ShapeContainer3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(607, 111)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "レイヤ構成"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(445, 50)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 11)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "-"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(398, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 11)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "-"
        '
        'lblLayer3
        '
        Me.lblLayer3.AutoSize = True
        Me.lblLayer3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLayer3.ForeColor = System.Drawing.Color.Blue
        Me.lblLayer3.Location = New System.Drawing.Point(467, 50)
        Me.lblLayer3.Name = "lblLayer3"
        Me.lblLayer3.Size = New System.Drawing.Size(0, 11)
        Me.lblLayer3.TabIndex = 11
        '
        'lblLayer2
        '
        Me.lblLayer2.AutoSize = True
        Me.lblLayer2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLayer2.ForeColor = System.Drawing.Color.Blue
        Me.lblLayer2.Location = New System.Drawing.Point(417, 50)
        Me.lblLayer2.Name = "lblLayer2"
        Me.lblLayer2.Size = New System.Drawing.Size(0, 11)
        Me.lblLayer2.TabIndex = 11
        '
        'lblLayer1
        '
        Me.lblLayer1.AutoSize = True
        Me.lblLayer1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLayer1.ForeColor = System.Drawing.Color.Blue
        Me.lblLayer1.Location = New System.Drawing.Point(374, 50)
        Me.lblLayer1.Name = "lblLayer1"
        Me.lblLayer1.Size = New System.Drawing.Size(0, 11)
        Me.lblLayer1.TabIndex = 11
        '
        'rdb電気
        '
        Me.rdb電気.AutoSize = True
        Me.rdb電気.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdb電気.ForeColor = System.Drawing.Color.Black
        Me.rdb電気.Location = New System.Drawing.Point(40, 60)
        Me.rdb電気.Name = "rdb電気"
        Me.rdb電気.Size = New System.Drawing.Size(47, 16)
        Me.rdb電気.TabIndex = 9
        Me.rdb電気.TabStop = True
        Me.rdb電気.Text = "電気"
        Me.rdb電気.UseVisualStyleBackColor = False
        '
        'rdb土木
        '
        Me.rdb土木.AutoSize = True
        Me.rdb土木.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rdb土木.ForeColor = System.Drawing.Color.Black
        Me.rdb土木.Location = New System.Drawing.Point(40, 20)
        Me.rdb土木.Name = "rdb土木"
        Me.rdb土木.Size = New System.Drawing.Size(47, 16)
        Me.rdb土木.TabIndex = 9
        Me.rdb土木.TabStop = True
        Me.rdb土木.Text = "土木"
        Me.rdb土木.UseVisualStyleBackColor = False
        '
        'rdb機械
        '
        Me.rdb機械.AutoSize = True
        Me.rdb機械.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rdb機械.ForeColor = System.Drawing.Color.Black
        Me.rdb機械.Location = New System.Drawing.Point(40, 40)
        Me.rdb機械.Name = "rdb機械"
        Me.rdb機械.Size = New System.Drawing.Size(47, 16)
        Me.rdb機械.TabIndex = 9
        Me.rdb機械.TabStop = True
        Me.rdb機械.Text = "機械"
        Me.rdb機械.UseVisualStyleBackColor = False
        '
        'cobLayer3
        '
        Me.cobLayer3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobLayer3.FormattingEnabled = True
        Me.cobLayer3.Location = New System.Drawing.Point(250, 40)
        Me.cobLayer3.Name = "cobLayer3"
        Me.cobLayer3.Size = New System.Drawing.Size(70, 20)
        Me.cobLayer3.TabIndex = 8
        '
        'cobLayer2
        '
        Me.cobLayer2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobLayer2.FormattingEnabled = True
        Me.cobLayer2.Location = New System.Drawing.Point(160, 40)
        Me.cobLayer2.Name = "cobLayer2"
        Me.cobLayer2.Size = New System.Drawing.Size(70, 20)
        Me.cobLayer2.TabIndex = 7
        '
        'cobLayer1
        '
        Me.cobLayer1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobLayer1.FormattingEnabled = True
        Me.cobLayer1.Location = New System.Drawing.Point(107, 40)
        Me.cobLayer1.Name = "cobLayer1"
        Me.cobLayer1.Size = New System.Drawing.Size(40, 20)
        Me.cobLayer1.TabIndex = 6
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(400, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 11)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "レイヤ構成"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(263, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 11)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "ﾚｲﾔ3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(172, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 11)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "ﾚｲﾔ2"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(110, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 11)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "ﾚｲﾔ1"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(607, 111)
        Me.ShapeContainer3.TabIndex = 10
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 350
        Me.LineShape3.X2 = 506
        Me.LineShape3.Y1 = 35
        Me.LineShape3.Y2 = 35
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.nudB)
        Me.TabPage8.Controls.Add(Me.nudG)
        Me.TabPage8.Controls.Add(Me.nudR)
        Me.TabPage8.Controls.Add(Me.Panel1)
        Me.TabPage8.Controls.Add(Me.Label14)
        Me.TabPage8.Controls.Add(Me.Label20)
        Me.TabPage8.Controls.Add(Me.Label19)
        Me.TabPage8.Controls.Add(Me.Label18)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Controls.Add(Me.cobStdColor)
        Me.TabPage8.Controls.Add(Me.Label13)
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(607, 111)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "色"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'nudB
        '
        Me.nudB.Location = New System.Drawing.Point(332, 35)
        Me.nudB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudB.Name = "nudB"
        Me.nudB.Size = New System.Drawing.Size(50, 19)
        Me.nudB.TabIndex = 10
        '
        'nudG
        '
        Me.nudG.Location = New System.Drawing.Point(270, 35)
        Me.nudG.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudG.Name = "nudG"
        Me.nudG.Size = New System.Drawing.Size(50, 19)
        Me.nudG.TabIndex = 9
        '
        'nudR
        '
        Me.nudR.Location = New System.Drawing.Point(210, 35)
        Me.nudR.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudR.Name = "nudR"
        Me.nudR.Size = New System.Drawing.Size(50, 19)
        Me.nudR.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(423, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 13)
        Me.Panel1.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(310, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(211, 11)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "※ガイドラインでは±5%以内を許容範囲とする。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(440, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "色"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(346, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 12)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "B"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(286, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "G"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(226, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "R"
        '
        'cobStdColor
        '
        Me.cobStdColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobStdColor.FormattingEnabled = True
        Me.cobStdColor.Items.AddRange(New Object() {"黒", "赤", "緑", "青", "黄", "マジェンタ", "シアン", "白", "牡丹", "茶", "橙", "薄緑", "明青", "青紫", "明灰", "暗灰"})
        Me.cobStdColor.Location = New System.Drawing.Point(87, 35)
        Me.cobStdColor.Name = "cobStdColor"
        Me.cobStdColor.Size = New System.Drawing.Size(110, 20)
        Me.cobStdColor.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(30, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "基準色"
        '
        'Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 408)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form"
        Me.Text = "CALSCAD製図基準v2.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.nudB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
