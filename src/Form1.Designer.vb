Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Lbl_sonota1type = New System.Windows.Forms.Label()
        Me.Lbl_sonota1 = New System.Windows.Forms.Label()
        Me.TBox63 = New System.Windows.Forms.TextBox()
        Me.TBox62 = New System.Windows.Forms.TextBox()
        Me.TBox61 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TBox60 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TBoxName = New System.Windows.Forms.TextBox()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TBoxN3 = New System.Windows.Forms.TextBox()
        Me.TBoxR3 = New System.Windows.Forms.TextBox()
        Me.TBoxM3 = New System.Windows.Forms.TextBox()
        Me.TBoxD3 = New System.Windows.Forms.TextBox()
        Me.TBoxT3 = New System.Windows.Forms.TextBox()
        Me.TBox53 = New System.Windows.Forms.TextBox()
        Me.TBox43 = New System.Windows.Forms.TextBox()
        Me.TBox33 = New System.Windows.Forms.TextBox()
        Me.TBox23 = New System.Windows.Forms.TextBox()
        Me.TBox13 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TBoxN2 = New System.Windows.Forms.TextBox()
        Me.TBoxN1 = New System.Windows.Forms.TextBox()
        Me.Btn2 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TBoxR2 = New System.Windows.Forms.TextBox()
        Me.TBoxR1 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TBoxR0 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TBoxM2 = New System.Windows.Forms.TextBox()
        Me.TBoxM1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TBoxD2 = New System.Windows.Forms.TextBox()
        Me.TBoxD1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TBoxM0 = New System.Windows.Forms.TextBox()
        Me.TBoxD0 = New System.Windows.Forms.TextBox()
        Me.TBoxT2 = New System.Windows.Forms.TextBox()
        Me.TBoxT1 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TBox52 = New System.Windows.Forms.TextBox()
        Me.TBox42 = New System.Windows.Forms.TextBox()
        Me.TBox32 = New System.Windows.Forms.TextBox()
        Me.TBox22 = New System.Windows.Forms.TextBox()
        Me.TBox12 = New System.Windows.Forms.TextBox()
        Me.Lbl_kei110type = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Lbl_haku60type = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TBox51 = New System.Windows.Forms.TextBox()
        Me.TBox41 = New System.Windows.Forms.TextBox()
        Me.TBox31 = New System.Windows.Forms.TextBox()
        Me.TBox21 = New System.Windows.Forms.TextBox()
        Me.TBox11 = New System.Windows.Forms.TextBox()
        Me.Lbl_kei20type = New System.Windows.Forms.Label()
        Me.Lbl_kei40type = New System.Windows.Forms.Label()
        Me.Lbl_haku100type = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TBox50 = New System.Windows.Forms.TextBox()
        Me.TBox40 = New System.Windows.Forms.TextBox()
        Me.TBox30 = New System.Windows.Forms.TextBox()
        Me.TBox20 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TBox10 = New System.Windows.Forms.TextBox()
        Me.Btn1 = New System.Windows.Forms.Button()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Menu1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前を付けて保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.印刷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.印刷プレビューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LED消費電力設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.再計算ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.新規作成ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.開くToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.名前を付けて保存ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.印刷ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.印刷プレビューToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.検索ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.バージョン情報ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了ToolStripBtn = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Menu1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoScrollMinSize = New System.Drawing.Size(700, 400)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Lbl_sonota1type)
        Me.Panel1.Controls.Add(Me.Lbl_sonota1)
        Me.Panel1.Controls.Add(Me.TBox63)
        Me.Panel1.Controls.Add(Me.TBox62)
        Me.Panel1.Controls.Add(Me.TBox61)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.TBox60)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.TBoxName)
        Me.Panel1.Controls.Add(Me.PrintButton)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.TBoxN3)
        Me.Panel1.Controls.Add(Me.TBoxR3)
        Me.Panel1.Controls.Add(Me.TBoxM3)
        Me.Panel1.Controls.Add(Me.TBoxD3)
        Me.Panel1.Controls.Add(Me.TBoxT3)
        Me.Panel1.Controls.Add(Me.TBox53)
        Me.Panel1.Controls.Add(Me.TBox43)
        Me.Panel1.Controls.Add(Me.TBox33)
        Me.Panel1.Controls.Add(Me.TBox23)
        Me.Panel1.Controls.Add(Me.TBox13)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.TBoxN2)
        Me.Panel1.Controls.Add(Me.TBoxN1)
        Me.Panel1.Controls.Add(Me.Btn2)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.TBoxR2)
        Me.Panel1.Controls.Add(Me.TBoxR1)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.TBoxR0)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.TBoxM2)
        Me.Panel1.Controls.Add(Me.TBoxM1)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TBoxD2)
        Me.Panel1.Controls.Add(Me.TBoxD1)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.TBoxM0)
        Me.Panel1.Controls.Add(Me.TBoxD0)
        Me.Panel1.Controls.Add(Me.TBoxT2)
        Me.Panel1.Controls.Add(Me.TBoxT1)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.TBox52)
        Me.Panel1.Controls.Add(Me.TBox42)
        Me.Panel1.Controls.Add(Me.TBox32)
        Me.Panel1.Controls.Add(Me.TBox22)
        Me.Panel1.Controls.Add(Me.TBox12)
        Me.Panel1.Controls.Add(Me.Lbl_kei110type)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Lbl_haku60type)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.TBox51)
        Me.Panel1.Controls.Add(Me.TBox41)
        Me.Panel1.Controls.Add(Me.TBox31)
        Me.Panel1.Controls.Add(Me.TBox21)
        Me.Panel1.Controls.Add(Me.TBox11)
        Me.Panel1.Controls.Add(Me.Lbl_kei20type)
        Me.Panel1.Controls.Add(Me.Lbl_kei40type)
        Me.Panel1.Controls.Add(Me.Lbl_haku100type)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TBox50)
        Me.Panel1.Controls.Add(Me.TBox40)
        Me.Panel1.Controls.Add(Me.TBox30)
        Me.Panel1.Controls.Add(Me.TBox20)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TBox10)
        Me.Panel1.Controls.Add(Me.Btn1)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(-1, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(811, 424)
        Me.Panel1.TabIndex = 101
        '
        'Lbl_sonota1type
        '
        Me.Lbl_sonota1type.AutoSize = True
        Me.Lbl_sonota1type.Location = New System.Drawing.Point(449, 209)
        Me.Lbl_sonota1type.Name = "Lbl_sonota1type"
        Me.Lbl_sonota1type.Size = New System.Drawing.Size(14, 12)
        Me.Lbl_sonota1type.TabIndex = 625
        Me.Lbl_sonota1type.Text = "W"
        '
        'Lbl_sonota1
        '
        Me.Lbl_sonota1.AutoSize = True
        Me.Lbl_sonota1.Location = New System.Drawing.Point(238, 209)
        Me.Lbl_sonota1.Name = "Lbl_sonota1"
        Me.Lbl_sonota1.Size = New System.Drawing.Size(14, 12)
        Me.Lbl_sonota1.TabIndex = 622
        Me.Lbl_sonota1.Text = "W"
        '
        'TBox63
        '
        Me.TBox63.BackColor = System.Drawing.SystemColors.Info
        Me.TBox63.Location = New System.Drawing.Point(673, 206)
        Me.TBox63.Name = "TBox63"
        Me.TBox63.ReadOnly = True
        Me.TBox63.Size = New System.Drawing.Size(74, 19)
        Me.TBox63.TabIndex = 620
        Me.TBox63.TabStop = False
        Me.TBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox62
        '
        Me.TBox62.Location = New System.Drawing.Point(530, 206)
        Me.TBox62.Name = "TBox62"
        Me.TBox62.ReadOnly = True
        Me.TBox62.Size = New System.Drawing.Size(74, 19)
        Me.TBox62.TabIndex = 619
        Me.TBox62.TabStop = False
        Me.TBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox61
        '
        Me.TBox61.Location = New System.Drawing.Point(320, 206)
        Me.TBox61.Name = "TBox61"
        Me.TBox61.ReadOnly = True
        Me.TBox61.Size = New System.Drawing.Size(74, 19)
        Me.TBox61.TabIndex = 618
        Me.TBox61.TabStop = False
        Me.TBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(170, 209)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 12)
        Me.Label66.TabIndex = 617
        Me.Label66.Text = "台"
        '
        'TBox60
        '
        Me.TBox60.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBox60.Location = New System.Drawing.Point(108, 206)
        Me.TBox60.Name = "TBox60"
        Me.TBox60.Size = New System.Drawing.Size(56, 19)
        Me.TBox60.TabIndex = 7
        Me.TBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(754, 290)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(14, 12)
        Me.Label65.TabIndex = 615
        Me.Label65.Text = "W"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(612, 290)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 12)
        Me.Label64.TabIndex = 614
        Me.Label64.Text = "W"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(400, 290)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 12)
        Me.Label63.TabIndex = 613
        Me.Label63.Text = "W"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(23, 209)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(36, 12)
        Me.Label62.TabIndex = 612
        Me.Label62.Text = "その他"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(528, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 12)
        Me.Label31.TabIndex = 611
        Me.Label31.Text = "LED照明"
        '
        'TBoxName
        '
        Me.TBoxName.BackColor = System.Drawing.SystemColors.Control
        Me.TBoxName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBoxName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TBoxName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TBoxName.Location = New System.Drawing.Point(49, 15)
        Me.TBoxName.Name = "TBoxName"
        Me.TBoxName.Size = New System.Drawing.Size(189, 16)
        Me.TBoxName.TabIndex = 1
        '
        'PrintButton
        '
        Me.PrintButton.Location = New System.Drawing.Point(714, 381)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(75, 23)
        Me.PrintButton.TabIndex = 13
        Me.PrintButton.Text = "印刷"
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(672, 45)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(83, 12)
        Me.Label61.TabIndex = 605
        Me.Label61.Text = "従来照明との差"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(754, 344)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 12)
        Me.Label60.TabIndex = 604
        Me.Label60.Text = "円"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(754, 317)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 12)
        Me.Label59.TabIndex = 603
        Me.Label59.Text = "円"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(754, 263)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(14, 12)
        Me.Label58.TabIndex = 602
        Me.Label58.Text = "W"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(754, 236)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(14, 12)
        Me.Label57.TabIndex = 601
        Me.Label57.Text = "W"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(754, 209)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 12)
        Me.Label56.TabIndex = 600
        Me.Label56.Text = "W"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(754, 182)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(14, 12)
        Me.Label55.TabIndex = 599
        Me.Label55.Text = "W"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(754, 155)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 12)
        Me.Label54.TabIndex = 598
        Me.Label54.Text = "W"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(754, 128)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(14, 12)
        Me.Label53.TabIndex = 597
        Me.Label53.Text = "W"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(754, 101)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 12)
        Me.Label52.TabIndex = 596
        Me.Label52.Text = "W"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(754, 74)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(14, 12)
        Me.Label51.TabIndex = 595
        Me.Label51.Text = "W"
        '
        'TBoxN3
        '
        Me.TBoxN3.BackColor = System.Drawing.SystemColors.Info
        Me.TBoxN3.Location = New System.Drawing.Point(647, 341)
        Me.TBoxN3.Name = "TBoxN3"
        Me.TBoxN3.ReadOnly = True
        Me.TBoxN3.Size = New System.Drawing.Size(100, 19)
        Me.TBoxN3.TabIndex = 594
        Me.TBoxN3.TabStop = False
        Me.TBoxN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxR3
        '
        Me.TBoxR3.BackColor = System.Drawing.SystemColors.Info
        Me.TBoxR3.Location = New System.Drawing.Point(647, 314)
        Me.TBoxR3.Name = "TBoxR3"
        Me.TBoxR3.ReadOnly = True
        Me.TBoxR3.Size = New System.Drawing.Size(100, 19)
        Me.TBoxR3.TabIndex = 593
        Me.TBoxR3.TabStop = False
        Me.TBoxR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxM3
        '
        Me.TBoxM3.BackColor = System.Drawing.SystemColors.Info
        Me.TBoxM3.Location = New System.Drawing.Point(673, 287)
        Me.TBoxM3.Name = "TBoxM3"
        Me.TBoxM3.ReadOnly = True
        Me.TBoxM3.Size = New System.Drawing.Size(74, 19)
        Me.TBoxM3.TabIndex = 592
        Me.TBoxM3.TabStop = False
        Me.TBoxM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxD3
        '
        Me.TBoxD3.BackColor = System.Drawing.SystemColors.Info
        Me.TBoxD3.Location = New System.Drawing.Point(673, 260)
        Me.TBoxD3.Name = "TBoxD3"
        Me.TBoxD3.ReadOnly = True
        Me.TBoxD3.Size = New System.Drawing.Size(74, 19)
        Me.TBoxD3.TabIndex = 591
        Me.TBoxD3.TabStop = False
        Me.TBoxD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxT3
        '
        Me.TBoxT3.BackColor = System.Drawing.SystemColors.Info
        Me.TBoxT3.Location = New System.Drawing.Point(673, 233)
        Me.TBoxT3.Name = "TBoxT3"
        Me.TBoxT3.ReadOnly = True
        Me.TBoxT3.Size = New System.Drawing.Size(74, 19)
        Me.TBoxT3.TabIndex = 590
        Me.TBoxT3.TabStop = False
        Me.TBoxT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox53
        '
        Me.TBox53.BackColor = System.Drawing.SystemColors.Info
        Me.TBox53.Location = New System.Drawing.Point(673, 179)
        Me.TBox53.Name = "TBox53"
        Me.TBox53.ReadOnly = True
        Me.TBox53.Size = New System.Drawing.Size(74, 19)
        Me.TBox53.TabIndex = 589
        Me.TBox53.TabStop = False
        Me.TBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox43
        '
        Me.TBox43.BackColor = System.Drawing.SystemColors.Info
        Me.TBox43.Location = New System.Drawing.Point(673, 152)
        Me.TBox43.Name = "TBox43"
        Me.TBox43.ReadOnly = True
        Me.TBox43.Size = New System.Drawing.Size(74, 19)
        Me.TBox43.TabIndex = 588
        Me.TBox43.TabStop = False
        Me.TBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox33
        '
        Me.TBox33.BackColor = System.Drawing.SystemColors.Info
        Me.TBox33.Location = New System.Drawing.Point(673, 125)
        Me.TBox33.Name = "TBox33"
        Me.TBox33.ReadOnly = True
        Me.TBox33.Size = New System.Drawing.Size(74, 19)
        Me.TBox33.TabIndex = 587
        Me.TBox33.TabStop = False
        Me.TBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox23
        '
        Me.TBox23.BackColor = System.Drawing.SystemColors.Info
        Me.TBox23.Location = New System.Drawing.Point(673, 98)
        Me.TBox23.Name = "TBox23"
        Me.TBox23.ReadOnly = True
        Me.TBox23.Size = New System.Drawing.Size(74, 19)
        Me.TBox23.TabIndex = 586
        Me.TBox23.TabStop = False
        Me.TBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox13
        '
        Me.TBox13.BackColor = System.Drawing.SystemColors.Info
        Me.TBox13.Location = New System.Drawing.Point(673, 71)
        Me.TBox13.Name = "TBox13"
        Me.TBox13.ReadOnly = True
        Me.TBox13.Size = New System.Drawing.Size(74, 19)
        Me.TBox13.TabIndex = 585
        Me.TBox13.TabStop = False
        Me.TBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(22, 344)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 12)
        Me.Label50.TabIndex = 584
        Me.Label50.Text = "年間電気代"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(612, 344)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 12)
        Me.Label49.TabIndex = 583
        Me.Label49.Text = "円"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(400, 344)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 12)
        Me.Label48.TabIndex = 582
        Me.Label48.Text = "円"
        '
        'TBoxN2
        '
        Me.TBoxN2.Location = New System.Drawing.Point(504, 341)
        Me.TBoxN2.Name = "TBoxN2"
        Me.TBoxN2.ReadOnly = True
        Me.TBoxN2.Size = New System.Drawing.Size(100, 19)
        Me.TBoxN2.TabIndex = 581
        Me.TBoxN2.TabStop = False
        Me.TBoxN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxN1
        '
        Me.TBoxN1.Location = New System.Drawing.Point(294, 341)
        Me.TBoxN1.Name = "TBoxN1"
        Me.TBoxN1.ReadOnly = True
        Me.TBoxN1.Size = New System.Drawing.Size(100, 19)
        Me.TBoxN1.TabIndex = 580
        Me.TBoxN1.TabStop = False
        Me.TBoxN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn2
        '
        Me.Btn2.Location = New System.Drawing.Point(628, 382)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(75, 23)
        Me.Btn2.TabIndex = 12
        Me.Btn2.Text = "クリアー"
        Me.Btn2.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(612, 317)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 579
        Me.Label47.Text = "円"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(400, 317)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 12)
        Me.Label46.TabIndex = 578
        Me.Label46.Text = "円"
        '
        'TBoxR2
        '
        Me.TBoxR2.Location = New System.Drawing.Point(504, 314)
        Me.TBoxR2.Name = "TBoxR2"
        Me.TBoxR2.ReadOnly = True
        Me.TBoxR2.Size = New System.Drawing.Size(100, 19)
        Me.TBoxR2.TabIndex = 577
        Me.TBoxR2.TabStop = False
        Me.TBoxR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxR1
        '
        Me.TBoxR1.Location = New System.Drawing.Point(294, 314)
        Me.TBoxR1.Name = "TBoxR1"
        Me.TBoxR1.ReadOnly = True
        Me.TBoxR1.Size = New System.Drawing.Size(100, 19)
        Me.TBoxR1.TabIndex = 576
        Me.TBoxR1.TabStop = False
        Me.TBoxR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(170, 317)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(46, 12)
        Me.Label45.TabIndex = 575
        Me.Label45.Text = "円/Kｗｈ"
        '
        'TBoxR0
        '
        Me.TBoxR0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBoxR0.Location = New System.Drawing.Point(108, 314)
        Me.TBoxR0.Name = "TBoxR0"
        Me.TBoxR0.Size = New System.Drawing.Size(56, 19)
        Me.TBoxR0.TabIndex = 10
        Me.TBoxR0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(22, 317)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 12)
        Me.Label44.TabIndex = 574
        Me.Label44.Text = "電気代"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(611, 263)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(14, 12)
        Me.Label43.TabIndex = 573
        Me.Label43.Text = "W"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(400, 263)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(14, 12)
        Me.Label42.TabIndex = 572
        Me.Label42.Text = "W"
        '
        'TBoxM2
        '
        Me.TBoxM2.Location = New System.Drawing.Point(530, 287)
        Me.TBoxM2.Name = "TBoxM2"
        Me.TBoxM2.ReadOnly = True
        Me.TBoxM2.Size = New System.Drawing.Size(74, 19)
        Me.TBoxM2.TabIndex = 571
        Me.TBoxM2.TabStop = False
        Me.TBoxM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxM1
        '
        Me.TBoxM1.Location = New System.Drawing.Point(320, 287)
        Me.TBoxM1.Name = "TBoxM1"
        Me.TBoxM1.ReadOnly = True
        Me.TBoxM1.Size = New System.Drawing.Size(74, 19)
        Me.TBoxM1.TabIndex = 570
        Me.TBoxM1.TabStop = False
        Me.TBoxM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(611, 236)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(14, 12)
        Me.Label41.TabIndex = 569
        Me.Label41.Text = "W"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(611, 209)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 12)
        Me.Label40.TabIndex = 568
        Me.Label40.Text = "W"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(400, 236)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(14, 12)
        Me.Label39.TabIndex = 567
        Me.Label39.Text = "W"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(400, 209)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 12)
        Me.Label38.TabIndex = 566
        Me.Label38.Text = "W"
        '
        'TBoxD2
        '
        Me.TBoxD2.Location = New System.Drawing.Point(530, 260)
        Me.TBoxD2.Name = "TBoxD2"
        Me.TBoxD2.ReadOnly = True
        Me.TBoxD2.Size = New System.Drawing.Size(74, 19)
        Me.TBoxD2.TabIndex = 565
        Me.TBoxD2.TabStop = False
        Me.TBoxD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxD1
        '
        Me.TBoxD1.Location = New System.Drawing.Point(320, 260)
        Me.TBoxD1.Name = "TBoxD1"
        Me.TBoxD1.ReadOnly = True
        Me.TBoxD1.Size = New System.Drawing.Size(74, 19)
        Me.TBoxD1.TabIndex = 564
        Me.TBoxD1.TabStop = False
        Me.TBoxD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(170, 290)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 12)
        Me.Label37.TabIndex = 563
        Me.Label37.Text = "日"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(170, 263)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 562
        Me.Label36.Text = "時間"
        '
        'TBoxM0
        '
        Me.TBoxM0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBoxM0.Location = New System.Drawing.Point(108, 287)
        Me.TBoxM0.Name = "TBoxM0"
        Me.TBoxM0.Size = New System.Drawing.Size(56, 19)
        Me.TBoxM0.TabIndex = 9
        Me.TBoxM0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxD0
        '
        Me.TBoxD0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBoxD0.Location = New System.Drawing.Point(108, 260)
        Me.TBoxD0.Name = "TBoxD0"
        Me.TBoxD0.Size = New System.Drawing.Size(56, 19)
        Me.TBoxD0.TabIndex = 8
        Me.TBoxD0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxT2
        '
        Me.TBoxT2.Location = New System.Drawing.Point(530, 233)
        Me.TBoxT2.Name = "TBoxT2"
        Me.TBoxT2.ReadOnly = True
        Me.TBoxT2.Size = New System.Drawing.Size(74, 19)
        Me.TBoxT2.TabIndex = 561
        Me.TBoxT2.TabStop = False
        Me.TBoxT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBoxT1
        '
        Me.TBoxT1.Location = New System.Drawing.Point(320, 233)
        Me.TBoxT1.Name = "TBoxT1"
        Me.TBoxT1.ReadOnly = True
        Me.TBoxT1.Size = New System.Drawing.Size(74, 19)
        Me.TBoxT1.TabIndex = 560
        Me.TBoxT1.TabStop = False
        Me.TBoxT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(23, 236)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 12)
        Me.Label35.TabIndex = 559
        Me.Label35.Text = "TOTAL"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(22, 290)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 12)
        Me.Label34.TabIndex = 558
        Me.Label34.Text = "一カ月平均"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(22, 263)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 12)
        Me.Label33.TabIndex = 557
        Me.Label33.Text = "一日平均"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(318, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 12)
        Me.Label32.TabIndex = 556
        Me.Label32.Text = "従来照明"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(611, 182)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 12)
        Me.Label21.TabIndex = 555
        Me.Label21.Text = "W"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(611, 155)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 12)
        Me.Label22.TabIndex = 554
        Me.Label22.Text = "W"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(400, 182)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 12)
        Me.Label23.TabIndex = 553
        Me.Label23.Text = "W"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(400, 155)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 12)
        Me.Label24.TabIndex = 552
        Me.Label24.Text = "W"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(400, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 12)
        Me.Label25.TabIndex = 551
        Me.Label25.Text = "W"
        '
        'TBox52
        '
        Me.TBox52.Location = New System.Drawing.Point(531, 179)
        Me.TBox52.Name = "TBox52"
        Me.TBox52.ReadOnly = True
        Me.TBox52.Size = New System.Drawing.Size(74, 19)
        Me.TBox52.TabIndex = 550
        Me.TBox52.TabStop = False
        Me.TBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox42
        '
        Me.TBox42.Location = New System.Drawing.Point(531, 149)
        Me.TBox42.Name = "TBox42"
        Me.TBox42.ReadOnly = True
        Me.TBox42.Size = New System.Drawing.Size(74, 19)
        Me.TBox42.TabIndex = 549
        Me.TBox42.TabStop = False
        Me.TBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox32
        '
        Me.TBox32.Location = New System.Drawing.Point(530, 125)
        Me.TBox32.Name = "TBox32"
        Me.TBox32.ReadOnly = True
        Me.TBox32.Size = New System.Drawing.Size(74, 19)
        Me.TBox32.TabIndex = 548
        Me.TBox32.TabStop = False
        Me.TBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox22
        '
        Me.TBox22.Location = New System.Drawing.Point(531, 98)
        Me.TBox22.Name = "TBox22"
        Me.TBox22.ReadOnly = True
        Me.TBox22.Size = New System.Drawing.Size(74, 19)
        Me.TBox22.TabIndex = 547
        Me.TBox22.TabStop = False
        Me.TBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox12
        '
        Me.TBox12.Location = New System.Drawing.Point(531, 71)
        Me.TBox12.Name = "TBox12"
        Me.TBox12.ReadOnly = True
        Me.TBox12.Size = New System.Drawing.Size(74, 19)
        Me.TBox12.TabIndex = 546
        Me.TBox12.TabStop = False
        Me.TBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_kei110type
        '
        Me.Lbl_kei110type.AutoSize = True
        Me.Lbl_kei110type.Location = New System.Drawing.Point(449, 182)
        Me.Lbl_kei110type.Name = "Lbl_kei110type"
        Me.Lbl_kei110type.Size = New System.Drawing.Size(46, 12)
        Me.Lbl_kei110type.TabIndex = 545
        Me.Lbl_kei110type.Text = "×　48W"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(238, 182)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 12)
        Me.Label27.TabIndex = 544
        Me.Label27.Text = "×　110W"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(238, 155)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 12)
        Me.Label28.TabIndex = 543
        Me.Label28.Text = "×　46W"
        '
        'Lbl_haku60type
        '
        Me.Lbl_haku60type.AutoSize = True
        Me.Lbl_haku60type.Location = New System.Drawing.Point(449, 74)
        Me.Lbl_haku60type.Name = "Lbl_haku60type"
        Me.Lbl_haku60type.Size = New System.Drawing.Size(46, 12)
        Me.Lbl_haku60type.TabIndex = 542
        Me.Lbl_haku60type.Text = "×　10W"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(238, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 12)
        Me.Label30.TabIndex = 541
        Me.Label30.Text = "×　23W"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(611, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 12)
        Me.Label20.TabIndex = 540
        Me.Label20.Text = "W"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(611, 101)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 12)
        Me.Label19.TabIndex = 539
        Me.Label19.Text = "W"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(611, 74)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 12)
        Me.Label18.TabIndex = 538
        Me.Label18.Text = "W"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(400, 101)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 12)
        Me.Label17.TabIndex = 537
        Me.Label17.Text = "W"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(400, 74)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 12)
        Me.Label16.TabIndex = 536
        Me.Label16.Text = "W"
        '
        'TBox51
        '
        Me.TBox51.Location = New System.Drawing.Point(320, 179)
        Me.TBox51.Name = "TBox51"
        Me.TBox51.ReadOnly = True
        Me.TBox51.Size = New System.Drawing.Size(74, 19)
        Me.TBox51.TabIndex = 535
        Me.TBox51.TabStop = False
        Me.TBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox41
        '
        Me.TBox41.Location = New System.Drawing.Point(320, 152)
        Me.TBox41.Name = "TBox41"
        Me.TBox41.ReadOnly = True
        Me.TBox41.Size = New System.Drawing.Size(74, 19)
        Me.TBox41.TabIndex = 534
        Me.TBox41.TabStop = False
        Me.TBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox31
        '
        Me.TBox31.Location = New System.Drawing.Point(320, 125)
        Me.TBox31.Name = "TBox31"
        Me.TBox31.ReadOnly = True
        Me.TBox31.Size = New System.Drawing.Size(74, 19)
        Me.TBox31.TabIndex = 533
        Me.TBox31.TabStop = False
        Me.TBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox21
        '
        Me.TBox21.Location = New System.Drawing.Point(320, 98)
        Me.TBox21.Name = "TBox21"
        Me.TBox21.ReadOnly = True
        Me.TBox21.Size = New System.Drawing.Size(74, 19)
        Me.TBox21.TabIndex = 532
        Me.TBox21.TabStop = False
        Me.TBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox11
        '
        Me.TBox11.Location = New System.Drawing.Point(320, 71)
        Me.TBox11.Name = "TBox11"
        Me.TBox11.ReadOnly = True
        Me.TBox11.Size = New System.Drawing.Size(74, 19)
        Me.TBox11.TabIndex = 531
        Me.TBox11.TabStop = False
        Me.TBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_kei20type
        '
        Me.Lbl_kei20type.AutoSize = True
        Me.Lbl_kei20type.Location = New System.Drawing.Point(449, 128)
        Me.Lbl_kei20type.Name = "Lbl_kei20type"
        Me.Lbl_kei20type.Size = New System.Drawing.Size(46, 12)
        Me.Lbl_kei20type.TabIndex = 530
        Me.Lbl_kei20type.Text = "×　12W"
        '
        'Lbl_kei40type
        '
        Me.Lbl_kei40type.AutoSize = True
        Me.Lbl_kei40type.Location = New System.Drawing.Point(449, 155)
        Me.Lbl_kei40type.Name = "Lbl_kei40type"
        Me.Lbl_kei40type.Size = New System.Drawing.Size(46, 12)
        Me.Lbl_kei40type.TabIndex = 529
        Me.Lbl_kei40type.Text = "×　24W"
        '
        'Lbl_haku100type
        '
        Me.Lbl_haku100type.AutoSize = True
        Me.Lbl_haku100type.Location = New System.Drawing.Point(449, 101)
        Me.Lbl_haku100type.Name = "Lbl_haku100type"
        Me.Lbl_haku100type.Size = New System.Drawing.Size(46, 12)
        Me.Lbl_haku100type.TabIndex = 528
        Me.Lbl_haku100type.Text = "×　15W"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(238, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 12)
        Me.Label12.TabIndex = 527
        Me.Label12.Text = "×　100W"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(238, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 12)
        Me.Label11.TabIndex = 526
        Me.Label11.Text = "×　60W"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(170, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 525
        Me.Label10.Text = "台"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(170, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 524
        Me.Label9.Text = "台"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(170, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 523
        Me.Label8.Text = "台"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(170, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 522
        Me.Label7.Text = "台"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(170, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 521
        Me.Label6.Text = "台"
        '
        'TBox50
        '
        Me.TBox50.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBox50.Location = New System.Drawing.Point(108, 179)
        Me.TBox50.Name = "TBox50"
        Me.TBox50.Size = New System.Drawing.Size(56, 19)
        Me.TBox50.TabIndex = 6
        Me.TBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox40
        '
        Me.TBox40.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBox40.Location = New System.Drawing.Point(108, 152)
        Me.TBox40.Name = "TBox40"
        Me.TBox40.Size = New System.Drawing.Size(56, 19)
        Me.TBox40.TabIndex = 5
        Me.TBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox30
        '
        Me.TBox30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBox30.Location = New System.Drawing.Point(108, 125)
        Me.TBox30.Name = "TBox30"
        Me.TBox30.Size = New System.Drawing.Size(56, 19)
        Me.TBox30.TabIndex = 4
        Me.TBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBox20
        '
        Me.TBox20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBox20.Location = New System.Drawing.Point(108, 98)
        Me.TBox20.Name = "TBox20"
        Me.TBox20.Size = New System.Drawing.Size(56, 19)
        Me.TBox20.TabIndex = 3
        Me.TBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 12)
        Me.Label5.TabIndex = 516
        Me.Label5.Text = "100W白熱球"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 12)
        Me.Label4.TabIndex = 513
        Me.Label4.Text = "110W蛍光灯"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 12)
        Me.Label3.TabIndex = 512
        Me.Label3.Text = "60W白熱球"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 12)
        Me.Label2.TabIndex = 510
        Me.Label2.Text = "40W蛍光灯"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 12)
        Me.Label1.TabIndex = 507
        Me.Label1.Text = "20W蛍光灯"
        '
        'TBox10
        '
        Me.TBox10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TBox10.Location = New System.Drawing.Point(108, 71)
        Me.TBox10.Name = "TBox10"
        Me.TBox10.Size = New System.Drawing.Size(56, 19)
        Me.TBox10.TabIndex = 2
        Me.TBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn1
        '
        Me.Btn1.Location = New System.Drawing.Point(545, 382)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(75, 23)
        Me.Btn1.TabIndex = 11
        Me.Btn1.Text = "計算"
        Me.Btn1.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(809, 422)
        Me.ShapeContainer2.TabIndex = 610
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 48
        Me.LineShape2.X2 = 237
        Me.LineShape2.Y1 = 41
        Me.LineShape2.Y2 = 41
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.UseAntiAlias = True
        Me.PrintPreviewDialog1.Visible = False
        '
        'Menu1
        '
        Me.Menu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.Menu1.Location = New System.Drawing.Point(0, 0)
        Me.Menu1.Name = "Menu1"
        Me.Menu1.Size = New System.Drawing.Size(811, 26)
        Me.Menu1.TabIndex = 14
        Me.Menu1.TabStop = True
        Me.Menu1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成ToolStripMenuItem, Me.開くToolStripMenuItem, Me.名前を付けて保存ToolStripMenuItem, Me.toolStripSeparator1, Me.印刷ToolStripMenuItem, Me.印刷プレビューToolStripMenuItem, Me.toolStripSeparator2, Me.終了ToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル(F)"
        '
        '新規作成ToolStripMenuItem
        '
        Me.新規作成ToolStripMenuItem.Image = CType(resources.GetObject("新規作成ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.新規作成ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成ToolStripMenuItem.Name = "新規作成ToolStripMenuItem"
        Me.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.新規作成ToolStripMenuItem.Text = "新規作成"
        '
        '開くToolStripMenuItem
        '
        Me.開くToolStripMenuItem.Image = CType(resources.GetObject("開くToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くToolStripMenuItem.Name = "開くToolStripMenuItem"
        Me.開くToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.開くToolStripMenuItem.Text = "開く"
        '
        '名前を付けて保存ToolStripMenuItem
        '
        Me.名前を付けて保存ToolStripMenuItem.Image = CType(resources.GetObject("名前を付けて保存ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.名前を付けて保存ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.名前を付けて保存ToolStripMenuItem.Name = "名前を付けて保存ToolStripMenuItem"
        Me.名前を付けて保存ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.名前を付けて保存ToolStripMenuItem.Text = "名前を付けて保存"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        '印刷ToolStripMenuItem
        '
        Me.印刷ToolStripMenuItem.Image = CType(resources.GetObject("印刷ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷ToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷ToolStripMenuItem.Name = "印刷ToolStripMenuItem"
        Me.印刷ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.印刷ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.印刷ToolStripMenuItem.Text = "印刷"
        '
        '印刷プレビューToolStripMenuItem
        '
        Me.印刷プレビューToolStripMenuItem.Image = CType(resources.GetObject("印刷プレビューToolStripMenuItem.Image"), System.Drawing.Image)
        Me.印刷プレビューToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷プレビューToolStripMenuItem.Name = "印刷プレビューToolStripMenuItem"
        Me.印刷プレビューToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.印刷プレビューToolStripMenuItem.Text = "印刷プレビュー"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(169, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LED消費電力設定ToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(74, 22)
        Me.ツールTToolStripMenuItem.Text = "ツール(T)"
        '
        'LED消費電力設定ToolStripMenuItem
        '
        Me.LED消費電力設定ToolStripMenuItem.Image = My.Resources.Resources.Gear
        Me.LED消費電力設定ToolStripMenuItem.Name = "LED消費電力設定ToolStripMenuItem"
        Me.LED消費電力設定ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.LED消費電力設定ToolStripMenuItem.Text = "LED消費電力設定"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.検索ToolStripMenuItem, Me.toolStripSeparator5, Me.バージョン情報ToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ(H)"
        '
        '検索ToolStripMenuItem
        '
        Me.検索ToolStripMenuItem.Image = CType(resources.GetObject("検索ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.検索ToolStripMenuItem.Name = "検索ToolStripMenuItem"
        Me.検索ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.検索ToolStripMenuItem.Text = "DralaNoへ"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(169, 6)
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報..."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "lls"
        Me.OpenFileDialog1.Filter = "LED-Lighting Simulater(*.lls)|*.lls|すべてのファイル(*.*)|*.*"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "lls"
        Me.SaveFileDialog1.Filter = "LED-Lighting Simulater(*.lls)|*.lls|すべてのファイル(*.*)|*.*"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再計算ToolStripBtn, Me.ToolStripSeparator3, Me.新規作成ToolStripBtn, Me.開くToolStripBtn, Me.名前を付けて保存ToolStripBtn, Me.ToolStripSeparator4, Me.印刷ToolStripBtn, Me.印刷プレビューToolStripBtn, Me.ToolStripSeparator6, Me.ToolStripButton1, Me.ToolStripSeparator7, Me.検索ToolStripBtn, Me.バージョン情報ToolStripBtn, Me.ToolStripSeparator8, Me.終了ToolStripBtn})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(811, 25)
        Me.ToolStrip1.TabIndex = 103
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        '再計算ToolStripBtn
        '
        Me.再計算ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.再計算ToolStripBtn.Image = CType(resources.GetObject("再計算ToolStripBtn.Image"), System.Drawing.Image)
        Me.再計算ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.再計算ToolStripBtn.Name = "再計算ToolStripBtn"
        Me.再計算ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.再計算ToolStripBtn.Text = "再計算"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        '新規作成ToolStripBtn
        '
        Me.新規作成ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.新規作成ToolStripBtn.Image = CType(resources.GetObject("新規作成ToolStripBtn.Image"), System.Drawing.Image)
        Me.新規作成ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成ToolStripBtn.Name = "新規作成ToolStripBtn"
        Me.新規作成ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.新規作成ToolStripBtn.Text = "新規作成"
        '
        '開くToolStripBtn
        '
        Me.開くToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.開くToolStripBtn.Image = CType(resources.GetObject("開くToolStripBtn.Image"), System.Drawing.Image)
        Me.開くToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くToolStripBtn.Name = "開くToolStripBtn"
        Me.開くToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.開くToolStripBtn.Text = "ファイルを開く"
        '
        '名前を付けて保存ToolStripBtn
        '
        Me.名前を付けて保存ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.名前を付けて保存ToolStripBtn.Image = CType(resources.GetObject("名前を付けて保存ToolStripBtn.Image"), System.Drawing.Image)
        Me.名前を付けて保存ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.名前を付けて保存ToolStripBtn.Name = "名前を付けて保存ToolStripBtn"
        Me.名前を付けて保存ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.名前を付けて保存ToolStripBtn.Text = "名前を付けて保存"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        '印刷ToolStripBtn
        '
        Me.印刷ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.印刷ToolStripBtn.Image = CType(resources.GetObject("印刷ToolStripBtn.Image"), System.Drawing.Image)
        Me.印刷ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷ToolStripBtn.Name = "印刷ToolStripBtn"
        Me.印刷ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.印刷ToolStripBtn.Text = "印刷"
        '
        '印刷プレビューToolStripBtn
        '
        Me.印刷プレビューToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.印刷プレビューToolStripBtn.Image = CType(resources.GetObject("印刷プレビューToolStripBtn.Image"), System.Drawing.Image)
        Me.印刷プレビューToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.印刷プレビューToolStripBtn.Name = "印刷プレビューToolStripBtn"
        Me.印刷プレビューToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.印刷プレビューToolStripBtn.Text = "印刷プレビュー"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Gear
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "LED消費電力設定"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        '検索ToolStripBtn
        '
        Me.検索ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.検索ToolStripBtn.Image = CType(resources.GetObject("検索ToolStripBtn.Image"), System.Drawing.Image)
        Me.検索ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.検索ToolStripBtn.Name = "検索ToolStripBtn"
        Me.検索ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.検索ToolStripBtn.Text = "DralaNoへ"
        '
        'バージョン情報ToolStripBtn
        '
        Me.バージョン情報ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.バージョン情報ToolStripBtn.Image = CType(resources.GetObject("バージョン情報ToolStripBtn.Image"), System.Drawing.Image)
        Me.バージョン情報ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.バージョン情報ToolStripBtn.Name = "バージョン情報ToolStripBtn"
        Me.バージョン情報ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.バージョン情報ToolStripBtn.Text = "バージョン情報"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        '終了ToolStripBtn
        '
        Me.終了ToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.終了ToolStripBtn.Image = CType(resources.GetObject("終了ToolStripBtn.Image"), System.Drawing.Image)
        Me.終了ToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.終了ToolStripBtn.Name = "終了ToolStripBtn"
        Me.終了ToolStripBtn.Size = New System.Drawing.Size(23, 22)
        Me.終了ToolStripBtn.Text = "終了"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.Lantatro
        Me.PictureBox3.Location = New System.Drawing.Point(1, 469)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(811, 85)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 102
        Me.PictureBox3.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(811, 552)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Menu1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Menu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LED照明 Simulator"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Menu1.ResumeLayout(False)
        Me.Menu1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
