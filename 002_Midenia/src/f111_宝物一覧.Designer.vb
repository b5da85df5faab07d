Partial Class f111_宝物一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f111_宝物一覧))
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.pnlItemsFooter = New System.Windows.Forms.Panel()
        Me.lbl検索結果件数F = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn宝物追加F = New GrapeCity.Win.Buttons.GcButton()
        Me.btn宝物印刷F = New GrapeCity.Win.Buttons.GcButton()
        Me.flpPageNaviF = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblPagenaviPF = New System.Windows.Forms.Label()
        Me.lblPagenaviFF = New System.Windows.Forms.Label()
        Me.lblPageNaviPCF = New System.Windows.Forms.Label()
        Me.lblPageNavi0F = New System.Windows.Forms.Label()
        Me.lblPageNavi1F = New System.Windows.Forms.Label()
        Me.lblPageNavi2F = New System.Windows.Forms.Label()
        Me.lblPageNavi3F = New System.Windows.Forms.Label()
        Me.lblPageNavi4F = New System.Windows.Forms.Label()
        Me.lblPageNavi5F = New System.Windows.Forms.Label()
        Me.lblPageNavi6F = New System.Windows.Forms.Label()
        Me.lblPageNavi7F = New System.Windows.Forms.Label()
        Me.lblPageNavi8F = New System.Windows.Forms.Label()
        Me.lblPageNavi9F = New System.Windows.Forms.Label()
        Me.lblPageNaviNCF = New System.Windows.Forms.Label()
        Me.lblPageNaviLF = New System.Windows.Forms.Label()
        Me.lblPageNaviNF = New System.Windows.Forms.Label()
        Me.pnlItems = New System.Windows.Forms.Panel()
        Me.pnlItem = New System.Windows.Forms.Panel()
        Me.貸出中 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiコピー = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiすべて選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiGoogleで検索 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl貸出中 = New System.Windows.Forms.Label()
        Me.委託先名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.文化財指定 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.国時代 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.所蔵者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品分類 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.整理番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.作品画像 = New System.Windows.Forms.PictureBox()
        Me.pnlItemsHeader = New System.Windows.Forms.Panel()
        Me.lbl検索結果件数H = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn宝物追加H = New GrapeCity.Win.Buttons.GcButton()
        Me.btn宝物印刷H = New GrapeCity.Win.Buttons.GcButton()
        Me.flpPageNaviH = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblPagenaviPH = New System.Windows.Forms.Label()
        Me.lblPagenaviFH = New System.Windows.Forms.Label()
        Me.lblPageNaviPCH = New System.Windows.Forms.Label()
        Me.lblPageNavi0H = New System.Windows.Forms.Label()
        Me.lblPageNavi1H = New System.Windows.Forms.Label()
        Me.lblPageNavi2H = New System.Windows.Forms.Label()
        Me.lblPageNavi3H = New System.Windows.Forms.Label()
        Me.lblPageNavi4H = New System.Windows.Forms.Label()
        Me.lblPageNavi5H = New System.Windows.Forms.Label()
        Me.lblPageNavi6H = New System.Windows.Forms.Label()
        Me.lblPageNavi7H = New System.Windows.Forms.Label()
        Me.lblPageNavi8H = New System.Windows.Forms.Label()
        Me.lblPageNavi9H = New System.Windows.Forms.Label()
        Me.lblPageNaviNCH = New System.Windows.Forms.Label()
        Me.lblPageNaviLH = New System.Windows.Forms.Label()
        Me.lblPageNaviNH = New System.Windows.Forms.Label()
        Me.pnl詳細検索 = New System.Windows.Forms.Panel()
        Me.詳細委託先名 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細所蔵者名 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton8 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細文化財指定番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.詳細全文検索 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.詳細文化財指定ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細製作国時代1ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細製作国時代2ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細作品分類1ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細作品分類2ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.詳細作品名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.詳細作者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.詳細整理番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn詳細検索実行 = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.pnl簡単検索 = New System.Windows.Forms.Panel()
        Me.簡単キーワード = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn簡単検索実行 = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lnk簡単検索 = New System.Windows.Forms.LinkLabel()
        Me.lnk詳細検索 = New System.Windows.Forms.LinkLabel()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.作者名候補 = New GrapeCity.Win.Editors.GcListBox()
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn()
        Me.pnlOuter.SuspendLayout()
        Me.pnlItemsFooter.SuspendLayout()
        Me.flpPageNaviF.SuspendLayout()
        Me.pnlItems.SuspendLayout()
        Me.pnlItem.SuspendLayout()
        CType(Me.貸出中, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.委託先名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.国時代, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.所蔵者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品分類, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.整理番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品画像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItemsHeader.SuspendLayout()
        Me.flpPageNaviH.SuspendLayout()
        Me.pnl詳細検索.SuspendLayout()
        CType(Me.詳細委託先名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細所蔵者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細文化財指定番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細全文検索, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細文化財指定ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細製作国時代1ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細製作国時代2ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細作品分類1ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細作品分類2ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細作品名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細作者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.詳細整理番号, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl簡単検索.SuspendLayout()
        CType(Me.簡単キーワード, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        CType(Me.作者名候補, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.pnlItemsFooter)
        Me.pnlOuter.Controls.Add(Me.pnlItems)
        Me.pnlOuter.Controls.Add(Me.pnlItemsHeader)
        Me.pnlOuter.Controls.Add(Me.pnl詳細検索)
        Me.pnlOuter.Controls.Add(Me.pnl簡単検索)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(760, 760)
        Me.pnlOuter.TabIndex = 7
        '
        'pnlFooter
        '
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Location = New System.Drawing.Point(0, 707)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 30)
        Me.pnlFooter.TabIndex = 6
        '
        'pnlItemsFooter
        '
        Me.pnlItemsFooter.Controls.Add(Me.lbl検索結果件数F)
        Me.pnlItemsFooter.Controls.Add(Me.btn宝物追加F)
        Me.pnlItemsFooter.Controls.Add(Me.btn宝物印刷F)
        Me.pnlItemsFooter.Controls.Add(Me.flpPageNaviF)
        Me.pnlItemsFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlItemsFooter.Location = New System.Drawing.Point(0, 637)
        Me.pnlItemsFooter.Name = "pnlItemsFooter"
        Me.pnlItemsFooter.Size = New System.Drawing.Size(760, 70)
        Me.pnlItemsFooter.TabIndex = 5
        '
        'lbl検索結果件数F
        '
        Me.lbl検索結果件数F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl検索結果件数F.Location = New System.Drawing.Point(3, 6)
        Me.lbl検索結果件数F.Name = "lbl検索結果件数F"
        Me.lbl検索結果件数F.Size = New System.Drawing.Size(400, 22)
        Me.lbl検索結果件数F.TabIndex = 0
        Me.lbl検索結果件数F.Text = "検索結果 ( 100 件中 1～50 件を表示 )"
        Me.lbl検索結果件数F.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        '
        'btn宝物追加F
        '
        Me.btn宝物追加F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn宝物追加F.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn宝物追加F.Location = New System.Drawing.Point(657, 2)
        Me.btn宝物追加F.Name = "btn宝物追加F"
        Me.btn宝物追加F.Size = New System.Drawing.Size(100, 28)
        Me.btn宝物追加F.TabIndex = 2
        Me.btn宝物追加F.Text = "宝物追加"
        Me.btn宝物追加F.UseVisualStyleBackColor = True
        '
        'btn宝物印刷F
        '
        Me.btn宝物印刷F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn宝物印刷F.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn宝物印刷F.Location = New System.Drawing.Point(551, 2)
        Me.btn宝物印刷F.Name = "btn宝物印刷F"
        Me.btn宝物印刷F.Size = New System.Drawing.Size(100, 28)
        Me.btn宝物印刷F.TabIndex = 1
        Me.btn宝物印刷F.Text = "宝物印刷"
        Me.btn宝物印刷F.UseVisualStyleBackColor = True
        '
        'flpPageNaviF
        '
        Me.flpPageNaviF.AutoSize = True
        Me.flpPageNaviF.Controls.Add(Me.lblPagenaviPF)
        Me.flpPageNaviF.Controls.Add(Me.lblPagenaviFF)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNaviPCF)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi0F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi1F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi2F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi3F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi4F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi5F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi6F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi7F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi8F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNavi9F)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNaviNCF)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNaviLF)
        Me.flpPageNaviF.Controls.Add(Me.lblPageNaviNF)
        Me.flpPageNaviF.Location = New System.Drawing.Point(94, 36)
        Me.flpPageNaviF.Name = "flpPageNaviF"
        Me.flpPageNaviF.Size = New System.Drawing.Size(566, 31)
        Me.flpPageNaviF.TabIndex = 3
        '
        'lblPagenaviPF
        '
        Me.lblPagenaviPF.AutoSize = True
        Me.lblPagenaviPF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPagenaviPF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPagenaviPF.Location = New System.Drawing.Point(3, 3)
        Me.lblPagenaviPF.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPagenaviPF.Name = "lblPagenaviPF"
        Me.lblPagenaviPF.Padding = New System.Windows.Forms.Padding(5, 5, 6, 5)
        Me.lblPagenaviPF.Size = New System.Drawing.Size(63, 25)
        Me.lblPagenaviPF.TabIndex = 3
        Me.lblPagenaviPF.Text = "＜前へ"
        '
        'lblPagenaviFF
        '
        Me.lblPagenaviFF.AutoSize = True
        Me.lblPagenaviFF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPagenaviFF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPagenaviFF.Location = New System.Drawing.Point(72, 3)
        Me.lblPagenaviFF.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPagenaviFF.Name = "lblPagenaviFF"
        Me.lblPagenaviFF.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPagenaviFF.Size = New System.Drawing.Size(25, 25)
        Me.lblPagenaviFF.TabIndex = 17
        Me.lblPagenaviFF.Text = "1"
        '
        'lblPageNaviPCF
        '
        Me.lblPageNaviPCF.AutoSize = True
        Me.lblPageNaviPCF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviPCF.Location = New System.Drawing.Point(100, 3)
        Me.lblPageNaviPCF.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lblPageNaviPCF.Name = "lblPageNaviPCF"
        Me.lblPageNaviPCF.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.lblPageNaviPCF.Size = New System.Drawing.Size(19, 25)
        Me.lblPageNaviPCF.TabIndex = 4
        Me.lblPageNaviPCF.Text = "..."
        '
        'lblPageNavi0F
        '
        Me.lblPageNavi0F.AutoSize = True
        Me.lblPageNavi0F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi0F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi0F.Location = New System.Drawing.Point(122, 3)
        Me.lblPageNavi0F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi0F.Name = "lblPageNavi0F"
        Me.lblPageNavi0F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi0F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi0F.TabIndex = 5
        Me.lblPageNavi0F.Text = "1"
        '
        'lblPageNavi1F
        '
        Me.lblPageNavi1F.AutoSize = True
        Me.lblPageNavi1F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi1F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi1F.Location = New System.Drawing.Point(153, 3)
        Me.lblPageNavi1F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi1F.Name = "lblPageNavi1F"
        Me.lblPageNavi1F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi1F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi1F.TabIndex = 6
        Me.lblPageNavi1F.Tag = ""
        Me.lblPageNavi1F.Text = "2"
        '
        'lblPageNavi2F
        '
        Me.lblPageNavi2F.AutoSize = True
        Me.lblPageNavi2F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi2F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi2F.Location = New System.Drawing.Point(184, 3)
        Me.lblPageNavi2F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi2F.Name = "lblPageNavi2F"
        Me.lblPageNavi2F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi2F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi2F.TabIndex = 7
        Me.lblPageNavi2F.Text = "3"
        '
        'lblPageNavi3F
        '
        Me.lblPageNavi3F.AutoSize = True
        Me.lblPageNavi3F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi3F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi3F.Location = New System.Drawing.Point(215, 3)
        Me.lblPageNavi3F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi3F.Name = "lblPageNavi3F"
        Me.lblPageNavi3F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi3F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi3F.TabIndex = 8
        Me.lblPageNavi3F.Text = "4"
        '
        'lblPageNavi4F
        '
        Me.lblPageNavi4F.AutoSize = True
        Me.lblPageNavi4F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi4F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi4F.Location = New System.Drawing.Point(246, 3)
        Me.lblPageNavi4F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi4F.Name = "lblPageNavi4F"
        Me.lblPageNavi4F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi4F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi4F.TabIndex = 9
        Me.lblPageNavi4F.Text = "5"
        '
        'lblPageNavi5F
        '
        Me.lblPageNavi5F.AutoSize = True
        Me.lblPageNavi5F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi5F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi5F.Location = New System.Drawing.Point(277, 3)
        Me.lblPageNavi5F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi5F.Name = "lblPageNavi5F"
        Me.lblPageNavi5F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi5F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi5F.TabIndex = 10
        Me.lblPageNavi5F.Text = "6"
        '
        'lblPageNavi6F
        '
        Me.lblPageNavi6F.AutoSize = True
        Me.lblPageNavi6F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi6F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi6F.Location = New System.Drawing.Point(308, 3)
        Me.lblPageNavi6F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi6F.Name = "lblPageNavi6F"
        Me.lblPageNavi6F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi6F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi6F.TabIndex = 11
        Me.lblPageNavi6F.Text = "7"
        '
        'lblPageNavi7F
        '
        Me.lblPageNavi7F.AutoSize = True
        Me.lblPageNavi7F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi7F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi7F.Location = New System.Drawing.Point(339, 3)
        Me.lblPageNavi7F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi7F.Name = "lblPageNavi7F"
        Me.lblPageNavi7F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi7F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi7F.TabIndex = 12
        Me.lblPageNavi7F.Text = "8"
        '
        'lblPageNavi8F
        '
        Me.lblPageNavi8F.AutoSize = True
        Me.lblPageNavi8F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi8F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi8F.Location = New System.Drawing.Point(370, 3)
        Me.lblPageNavi8F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi8F.Name = "lblPageNavi8F"
        Me.lblPageNavi8F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi8F.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi8F.TabIndex = 13
        Me.lblPageNavi8F.Text = "9"
        '
        'lblPageNavi9F
        '
        Me.lblPageNavi9F.AutoSize = True
        Me.lblPageNavi9F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi9F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi9F.Location = New System.Drawing.Point(401, 3)
        Me.lblPageNavi9F.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi9F.Name = "lblPageNavi9F"
        Me.lblPageNavi9F.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi9F.Size = New System.Drawing.Size(34, 25)
        Me.lblPageNavi9F.TabIndex = 14
        Me.lblPageNavi9F.Text = "10"
        '
        'lblPageNaviNCF
        '
        Me.lblPageNaviNCF.AutoSize = True
        Me.lblPageNaviNCF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviNCF.Location = New System.Drawing.Point(438, 3)
        Me.lblPageNaviNCF.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lblPageNaviNCF.Name = "lblPageNaviNCF"
        Me.lblPageNaviNCF.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.lblPageNaviNCF.Size = New System.Drawing.Size(19, 25)
        Me.lblPageNaviNCF.TabIndex = 15
        Me.lblPageNaviNCF.Text = "..."
        '
        'lblPageNaviLF
        '
        Me.lblPageNaviLF.AutoSize = True
        Me.lblPageNaviLF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNaviLF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviLF.Location = New System.Drawing.Point(460, 3)
        Me.lblPageNaviLF.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNaviLF.Name = "lblPageNaviLF"
        Me.lblPageNaviLF.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNaviLF.Size = New System.Drawing.Size(34, 25)
        Me.lblPageNaviLF.TabIndex = 18
        Me.lblPageNaviLF.Text = "99"
        '
        'lblPageNaviNF
        '
        Me.lblPageNaviNF.AutoSize = True
        Me.lblPageNaviNF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNaviNF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviNF.Location = New System.Drawing.Point(500, 3)
        Me.lblPageNaviNF.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNaviNF.Name = "lblPageNaviNF"
        Me.lblPageNaviNF.Padding = New System.Windows.Forms.Padding(7, 5, 4, 5)
        Me.lblPageNaviNF.Size = New System.Drawing.Size(63, 25)
        Me.lblPageNaviNF.TabIndex = 16
        Me.lblPageNaviNF.Text = "次へ＞"
        '
        'pnlItems
        '
        Me.pnlItems.Controls.Add(Me.pnlItem)
        Me.pnlItems.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlItems.Location = New System.Drawing.Point(0, 437)
        Me.pnlItems.Name = "pnlItems"
        Me.pnlItems.Size = New System.Drawing.Size(760, 200)
        Me.pnlItems.TabIndex = 4
        '
        'pnlItem
        '
        Me.pnlItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pnlItem.Controls.Add(Me.貸出中)
        Me.pnlItem.Controls.Add(Me.lbl貸出中)
        Me.pnlItem.Controls.Add(Me.委託先名)
        Me.pnlItem.Controls.Add(Me.文化財指定)
        Me.pnlItem.Controls.Add(Me.国時代)
        Me.pnlItem.Controls.Add(Me.所蔵者名)
        Me.pnlItem.Controls.Add(Me.作者)
        Me.pnlItem.Controls.Add(Me.作品分類)
        Me.pnlItem.Controls.Add(Me.整理番号)
        Me.pnlItem.Controls.Add(Me.作品名)
        Me.pnlItem.Controls.Add(Me.Label7)
        Me.pnlItem.Controls.Add(Me.Label6)
        Me.pnlItem.Controls.Add(Me.Label5)
        Me.pnlItem.Controls.Add(Me.Label4)
        Me.pnlItem.Controls.Add(Me.Label3)
        Me.pnlItem.Controls.Add(Me.Label2)
        Me.pnlItem.Controls.Add(Me.Label1)
        Me.pnlItem.Controls.Add(Me.作品画像)
        Me.pnlItem.Location = New System.Drawing.Point(0, 5)
        Me.pnlItem.Margin = New System.Windows.Forms.Padding(5)
        Me.pnlItem.Name = "pnlItem"
        Me.pnlItem.Size = New System.Drawing.Size(760, 190)
        Me.pnlItem.TabIndex = 1
        Me.pnlItem.Visible = False
        '
        '貸出中
        '
        Me.貸出中.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.貸出中.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.貸出中.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出中.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出中.Location = New System.Drawing.Point(262, 150)
        Me.貸出中.Name = "貸出中"
        Me.貸出中.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.貸出中, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.貸出中, Me.貸出中, Me.貸出中, Me.貸出中}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.貸出中.Size = New System.Drawing.Size(485, 20)
        Me.貸出中.TabIndex = 17
        Me.貸出中.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiコピー, Me.ToolStripSeparator1, Me.tsmiすべて選択, Me.ToolStripSeparator2, Me.tsmiGoogleで検索})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(171, 82)
        '
        'tsmiコピー
        '
        Me.tsmiコピー.Name = "tsmiコピー"
        Me.tsmiコピー.Size = New System.Drawing.Size(170, 22)
        Me.tsmiコピー.Text = "コピー(C)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'tsmiすべて選択
        '
        Me.tsmiすべて選択.Name = "tsmiすべて選択"
        Me.tsmiすべて選択.Size = New System.Drawing.Size(170, 22)
        Me.tsmiすべて選択.Text = "すべて選択(A)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(167, 6)
        '
        'tsmiGoogleで検索
        '
        Me.tsmiGoogleで検索.Name = "tsmiGoogleで検索"
        Me.tsmiGoogleで検索.Size = New System.Drawing.Size(170, 22)
        Me.tsmiGoogleで検索.Text = "Googleで検索(S)"
        '
        'lbl貸出中
        '
        Me.lbl貸出中.AutoSize = True
        Me.lbl貸出中.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出中.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl貸出中.Location = New System.Drawing.Point(202, 154)
        Me.lbl貸出中.Name = "lbl貸出中"
        Me.lbl貸出中.Size = New System.Drawing.Size(57, 12)
        Me.lbl貸出中.TabIndex = 16
        Me.lbl貸出中.Text = "貸出情報"
        '
        '委託先名
        '
        Me.委託先名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.委託先名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.委託先名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.委託先名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.委託先名.Location = New System.Drawing.Point(547, 122)
        Me.委託先名.Name = "委託先名"
        Me.委託先名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.委託先名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.委託先名, Me.委託先名, Me.委託先名, Me.委託先名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.委託先名.Size = New System.Drawing.Size(200, 20)
        Me.委託先名.TabIndex = 15
        Me.委託先名.TabStop = False
        '
        '文化財指定
        '
        Me.文化財指定.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.文化財指定.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定.ContextMenuStrip = Me.ContextMenuStrip1
        Me.文化財指定.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定.Location = New System.Drawing.Point(547, 66)
        Me.文化財指定.Name = "文化財指定"
        Me.文化財指定.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.文化財指定, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.文化財指定, Me.文化財指定, Me.文化財指定, Me.文化財指定}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定.Size = New System.Drawing.Size(200, 20)
        Me.文化財指定.TabIndex = 14
        Me.文化財指定.TabStop = False
        '
        '国時代
        '
        Me.国時代.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.国時代.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.国時代.ContextMenuStrip = Me.ContextMenuStrip1
        Me.国時代.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.国時代.Location = New System.Drawing.Point(547, 38)
        Me.国時代.Name = "国時代"
        Me.国時代.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.国時代, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.国時代, Me.国時代, Me.国時代, Me.国時代}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.国時代.Size = New System.Drawing.Size(200, 20)
        Me.国時代.TabIndex = 13
        Me.国時代.TabStop = False
        '
        '所蔵者名
        '
        Me.所蔵者名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.所蔵者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.所蔵者名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.所蔵者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所蔵者名.Location = New System.Drawing.Point(262, 122)
        Me.所蔵者名.Name = "所蔵者名"
        Me.所蔵者名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.所蔵者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.所蔵者名.Size = New System.Drawing.Size(200, 20)
        Me.所蔵者名.TabIndex = 8
        Me.所蔵者名.TabStop = False
        '
        '作者
        '
        Me.作者.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.作者.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者.Location = New System.Drawing.Point(262, 94)
        Me.作者.Name = "作者"
        Me.作者.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.作者, Me.作者, Me.作者, Me.作者}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者.Size = New System.Drawing.Size(485, 20)
        Me.作者.TabIndex = 6
        Me.作者.TabStop = False
        '
        '作品分類
        '
        Me.作品分類.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.作品分類.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品分類.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品分類.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品分類.Location = New System.Drawing.Point(262, 66)
        Me.作品分類.Name = "作品分類"
        Me.作品分類.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作品分類, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.作品分類, Me.作品分類, Me.作品分類, Me.作品分類}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品分類.Size = New System.Drawing.Size(200, 20)
        Me.作品分類.TabIndex = 4
        Me.作品分類.TabStop = False
        '
        '整理番号
        '
        Me.整理番号.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.整理番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.整理番号.ContextMenuStrip = Me.ContextMenuStrip1
        Me.整理番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.整理番号.Location = New System.Drawing.Point(262, 38)
        Me.整理番号.Name = "整理番号"
        Me.整理番号.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.整理番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.整理番号, Me.整理番号, Me.整理番号, Me.整理番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.整理番号.Size = New System.Drawing.Size(200, 20)
        Me.整理番号.TabIndex = 2
        Me.整理番号.TabStop = False
        '
        '作品名
        '
        Me.作品名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.作品名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.作品名.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.作品名.Location = New System.Drawing.Point(197, 5)
        Me.作品名.Name = "作品名"
        Me.作品名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作品名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.作品名, Me.作品名, Me.作品名, Me.作品名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名.Size = New System.Drawing.Size(550, 25)
        Me.作品名.TabIndex = 0
        Me.作品名.Text = "作品名"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(474, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "委託先"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(474, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "文化財指定"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(474, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "国・時代"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(202, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "所蔵者"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(202, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "作者"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(202, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "作品分類"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(202, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "整理番号"
        '
        '作品画像
        '
        Me.作品画像.Cursor = System.Windows.Forms.Cursors.Hand
        Me.作品画像.Location = New System.Drawing.Point(5, 5)
        Me.作品画像.Name = "作品画像"
        Me.作品画像.Size = New System.Drawing.Size(180, 180)
        Me.作品画像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.作品画像.TabIndex = 0
        Me.作品画像.TabStop = False
        '
        'pnlItemsHeader
        '
        Me.pnlItemsHeader.Controls.Add(Me.lbl検索結果件数H)
        Me.pnlItemsHeader.Controls.Add(Me.btn宝物追加H)
        Me.pnlItemsHeader.Controls.Add(Me.btn宝物印刷H)
        Me.pnlItemsHeader.Controls.Add(Me.flpPageNaviH)
        Me.pnlItemsHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlItemsHeader.Location = New System.Drawing.Point(0, 367)
        Me.pnlItemsHeader.Name = "pnlItemsHeader"
        Me.pnlItemsHeader.Size = New System.Drawing.Size(760, 70)
        Me.pnlItemsHeader.TabIndex = 3
        '
        'lbl検索結果件数H
        '
        Me.lbl検索結果件数H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl検索結果件数H.Location = New System.Drawing.Point(3, 6)
        Me.lbl検索結果件数H.Name = "lbl検索結果件数H"
        Me.lbl検索結果件数H.Size = New System.Drawing.Size(400, 22)
        Me.lbl検索結果件数H.TabIndex = 0
        Me.lbl検索結果件数H.Text = "検索結果 ( 100 件中 1～50 件を表示 )"
        Me.lbl検索結果件数H.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        '
        'btn宝物追加H
        '
        Me.btn宝物追加H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn宝物追加H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn宝物追加H.Location = New System.Drawing.Point(657, 2)
        Me.btn宝物追加H.Name = "btn宝物追加H"
        Me.btn宝物追加H.Size = New System.Drawing.Size(100, 28)
        Me.btn宝物追加H.TabIndex = 2
        Me.btn宝物追加H.Text = "宝物追加"
        Me.btn宝物追加H.UseVisualStyleBackColor = True
        '
        'btn宝物印刷H
        '
        Me.btn宝物印刷H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn宝物印刷H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn宝物印刷H.Location = New System.Drawing.Point(551, 2)
        Me.btn宝物印刷H.Name = "btn宝物印刷H"
        Me.btn宝物印刷H.Size = New System.Drawing.Size(100, 28)
        Me.btn宝物印刷H.TabIndex = 1
        Me.btn宝物印刷H.Text = "宝物印刷"
        Me.btn宝物印刷H.UseVisualStyleBackColor = True
        '
        'flpPageNaviH
        '
        Me.flpPageNaviH.AutoSize = True
        Me.flpPageNaviH.Controls.Add(Me.lblPagenaviPH)
        Me.flpPageNaviH.Controls.Add(Me.lblPagenaviFH)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNaviPCH)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi0H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi1H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi2H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi3H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi4H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi5H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi6H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi7H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi8H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNavi9H)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNaviNCH)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNaviLH)
        Me.flpPageNaviH.Controls.Add(Me.lblPageNaviNH)
        Me.flpPageNaviH.Location = New System.Drawing.Point(94, 36)
        Me.flpPageNaviH.Name = "flpPageNaviH"
        Me.flpPageNaviH.Size = New System.Drawing.Size(566, 31)
        Me.flpPageNaviH.TabIndex = 3
        '
        'lblPagenaviPH
        '
        Me.lblPagenaviPH.AutoSize = True
        Me.lblPagenaviPH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPagenaviPH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPagenaviPH.Location = New System.Drawing.Point(3, 3)
        Me.lblPagenaviPH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPagenaviPH.Name = "lblPagenaviPH"
        Me.lblPagenaviPH.Padding = New System.Windows.Forms.Padding(5, 5, 6, 5)
        Me.lblPagenaviPH.Size = New System.Drawing.Size(63, 25)
        Me.lblPagenaviPH.TabIndex = 3
        Me.lblPagenaviPH.Text = "＜前へ"
        '
        'lblPagenaviFH
        '
        Me.lblPagenaviFH.AutoSize = True
        Me.lblPagenaviFH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPagenaviFH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPagenaviFH.Location = New System.Drawing.Point(72, 3)
        Me.lblPagenaviFH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPagenaviFH.Name = "lblPagenaviFH"
        Me.lblPagenaviFH.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPagenaviFH.Size = New System.Drawing.Size(25, 25)
        Me.lblPagenaviFH.TabIndex = 17
        Me.lblPagenaviFH.Text = "1"
        '
        'lblPageNaviPCH
        '
        Me.lblPageNaviPCH.AutoSize = True
        Me.lblPageNaviPCH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviPCH.Location = New System.Drawing.Point(100, 3)
        Me.lblPageNaviPCH.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lblPageNaviPCH.Name = "lblPageNaviPCH"
        Me.lblPageNaviPCH.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.lblPageNaviPCH.Size = New System.Drawing.Size(19, 25)
        Me.lblPageNaviPCH.TabIndex = 4
        Me.lblPageNaviPCH.Text = "..."
        '
        'lblPageNavi0H
        '
        Me.lblPageNavi0H.AutoSize = True
        Me.lblPageNavi0H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi0H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi0H.Location = New System.Drawing.Point(122, 3)
        Me.lblPageNavi0H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi0H.Name = "lblPageNavi0H"
        Me.lblPageNavi0H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi0H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi0H.TabIndex = 5
        Me.lblPageNavi0H.Text = "1"
        '
        'lblPageNavi1H
        '
        Me.lblPageNavi1H.AutoSize = True
        Me.lblPageNavi1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi1H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi1H.Location = New System.Drawing.Point(153, 3)
        Me.lblPageNavi1H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi1H.Name = "lblPageNavi1H"
        Me.lblPageNavi1H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi1H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi1H.TabIndex = 6
        Me.lblPageNavi1H.Tag = ""
        Me.lblPageNavi1H.Text = "2"
        '
        'lblPageNavi2H
        '
        Me.lblPageNavi2H.AutoSize = True
        Me.lblPageNavi2H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi2H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi2H.Location = New System.Drawing.Point(184, 3)
        Me.lblPageNavi2H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi2H.Name = "lblPageNavi2H"
        Me.lblPageNavi2H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi2H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi2H.TabIndex = 7
        Me.lblPageNavi2H.Text = "3"
        '
        'lblPageNavi3H
        '
        Me.lblPageNavi3H.AutoSize = True
        Me.lblPageNavi3H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi3H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi3H.Location = New System.Drawing.Point(215, 3)
        Me.lblPageNavi3H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi3H.Name = "lblPageNavi3H"
        Me.lblPageNavi3H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi3H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi3H.TabIndex = 8
        Me.lblPageNavi3H.Text = "4"
        '
        'lblPageNavi4H
        '
        Me.lblPageNavi4H.AutoSize = True
        Me.lblPageNavi4H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi4H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi4H.Location = New System.Drawing.Point(246, 3)
        Me.lblPageNavi4H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi4H.Name = "lblPageNavi4H"
        Me.lblPageNavi4H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi4H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi4H.TabIndex = 9
        Me.lblPageNavi4H.Text = "5"
        '
        'lblPageNavi5H
        '
        Me.lblPageNavi5H.AutoSize = True
        Me.lblPageNavi5H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi5H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi5H.Location = New System.Drawing.Point(277, 3)
        Me.lblPageNavi5H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi5H.Name = "lblPageNavi5H"
        Me.lblPageNavi5H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi5H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi5H.TabIndex = 10
        Me.lblPageNavi5H.Text = "6"
        '
        'lblPageNavi6H
        '
        Me.lblPageNavi6H.AutoSize = True
        Me.lblPageNavi6H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi6H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi6H.Location = New System.Drawing.Point(308, 3)
        Me.lblPageNavi6H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi6H.Name = "lblPageNavi6H"
        Me.lblPageNavi6H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi6H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi6H.TabIndex = 11
        Me.lblPageNavi6H.Text = "7"
        '
        'lblPageNavi7H
        '
        Me.lblPageNavi7H.AutoSize = True
        Me.lblPageNavi7H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi7H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi7H.Location = New System.Drawing.Point(339, 3)
        Me.lblPageNavi7H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi7H.Name = "lblPageNavi7H"
        Me.lblPageNavi7H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi7H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi7H.TabIndex = 12
        Me.lblPageNavi7H.Text = "8"
        '
        'lblPageNavi8H
        '
        Me.lblPageNavi8H.AutoSize = True
        Me.lblPageNavi8H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi8H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi8H.Location = New System.Drawing.Point(370, 3)
        Me.lblPageNavi8H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi8H.Name = "lblPageNavi8H"
        Me.lblPageNavi8H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi8H.Size = New System.Drawing.Size(25, 25)
        Me.lblPageNavi8H.TabIndex = 13
        Me.lblPageNavi8H.Text = "9"
        '
        'lblPageNavi9H
        '
        Me.lblPageNavi9H.AutoSize = True
        Me.lblPageNavi9H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNavi9H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNavi9H.Location = New System.Drawing.Point(401, 3)
        Me.lblPageNavi9H.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNavi9H.Name = "lblPageNavi9H"
        Me.lblPageNavi9H.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNavi9H.Size = New System.Drawing.Size(34, 25)
        Me.lblPageNavi9H.TabIndex = 14
        Me.lblPageNavi9H.Text = "10"
        '
        'lblPageNaviNCH
        '
        Me.lblPageNaviNCH.AutoSize = True
        Me.lblPageNaviNCH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviNCH.Location = New System.Drawing.Point(438, 3)
        Me.lblPageNaviNCH.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lblPageNaviNCH.Name = "lblPageNaviNCH"
        Me.lblPageNaviNCH.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.lblPageNaviNCH.Size = New System.Drawing.Size(19, 25)
        Me.lblPageNaviNCH.TabIndex = 15
        Me.lblPageNaviNCH.Text = "..."
        '
        'lblPageNaviLH
        '
        Me.lblPageNaviLH.AutoSize = True
        Me.lblPageNaviLH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNaviLH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviLH.Location = New System.Drawing.Point(460, 3)
        Me.lblPageNaviLH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNaviLH.Name = "lblPageNaviLH"
        Me.lblPageNaviLH.Padding = New System.Windows.Forms.Padding(6, 5, 3, 5)
        Me.lblPageNaviLH.Size = New System.Drawing.Size(34, 25)
        Me.lblPageNaviLH.TabIndex = 18
        Me.lblPageNaviLH.Text = "99"
        '
        'lblPageNaviNH
        '
        Me.lblPageNaviNH.AutoSize = True
        Me.lblPageNaviNH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPageNaviNH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageNaviNH.Location = New System.Drawing.Point(500, 3)
        Me.lblPageNaviNH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPageNaviNH.Name = "lblPageNaviNH"
        Me.lblPageNaviNH.Padding = New System.Windows.Forms.Padding(7, 5, 4, 5)
        Me.lblPageNaviNH.Size = New System.Drawing.Size(63, 25)
        Me.lblPageNaviNH.TabIndex = 16
        Me.lblPageNaviNH.Text = "次へ＞"
        '
        'pnl詳細検索
        '
        Me.pnl詳細検索.Controls.Add(Me.詳細委託先名)
        Me.pnl詳細検索.Controls.Add(Me.詳細所蔵者名)
        Me.pnl詳細検索.Controls.Add(Me.詳細文化財指定番号)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel11)
        Me.pnl詳細検索.Controls.Add(Me.詳細全文検索)
        Me.pnl詳細検索.Controls.Add(Me.詳細文化財指定ID)
        Me.pnl詳細検索.Controls.Add(Me.詳細製作国時代1ID)
        Me.pnl詳細検索.Controls.Add(Me.詳細製作国時代2ID)
        Me.pnl詳細検索.Controls.Add(Me.詳細作品分類1ID)
        Me.pnl詳細検索.Controls.Add(Me.詳細作品分類2ID)
        Me.pnl詳細検索.Controls.Add(Me.詳細作品名)
        Me.pnl詳細検索.Controls.Add(Me.詳細作者名)
        Me.pnl詳細検索.Controls.Add(Me.詳細整理番号)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel2)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel3)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel4)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel5)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel6)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel7)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel8)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel9)
        Me.pnl詳細検索.Controls.Add(Me.GcLabel10)
        Me.pnl詳細検索.Controls.Add(Me.btn詳細検索実行)
        Me.pnl詳細検索.Controls.Add(Me.ShapeContainer2)
        Me.pnl詳細検索.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl詳細検索.Location = New System.Drawing.Point(0, 153)
        Me.pnl詳細検索.Name = "pnl詳細検索"
        Me.pnl詳細検索.Size = New System.Drawing.Size(760, 214)
        Me.pnl詳細検索.TabIndex = 2
        Me.pnl詳細検索.Visible = False
        '
        '詳細委託先名
        '
        Me.詳細委託先名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細委託先名.DropDown.AllowResize = False
        Me.詳細委託先名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細委託先名.HighlightText = True
        Me.詳細委託先名.ListHeaderPane.Height = 22
        Me.詳細委託先名.ListHeaderPane.Visible = False
        Me.詳細委託先名.Location = New System.Drawing.Point(475, 140)
        Me.詳細委託先名.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.詳細委託先名.MaxDropDownItems = 15
        Me.詳細委託先名.MaxLength = 120
        Me.詳細委託先名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細委託先名.Name = "詳細委託先名"
        Me.GcShortcut1.SetShortcuts(Me.詳細委託先名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細委託先名, Me.詳細委託先名, Me.詳細委託先名, Me.詳細委託先名, Me.詳細委託先名, Me.詳細委託先名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細委託先名.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.詳細委託先名.Size = New System.Drawing.Size(240, 24)
        Me.詳細委託先名.Spin.Wrap = False
        Me.詳細委託先名.TabIndex = 21
        '
        'DropDownButton9
        '
        Me.DropDownButton9.Name = "DropDownButton9"
        '
        '詳細所蔵者名
        '
        Me.詳細所蔵者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細所蔵者名.DropDown.AllowResize = False
        Me.詳細所蔵者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細所蔵者名.HighlightText = True
        Me.詳細所蔵者名.ListHeaderPane.Height = 22
        Me.詳細所蔵者名.ListHeaderPane.Visible = False
        Me.詳細所蔵者名.Location = New System.Drawing.Point(475, 110)
        Me.詳細所蔵者名.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.詳細所蔵者名.MaxDropDownItems = 15
        Me.詳細所蔵者名.MaxLength = 120
        Me.詳細所蔵者名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細所蔵者名.Name = "詳細所蔵者名"
        Me.GcShortcut1.SetShortcuts(Me.詳細所蔵者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細所蔵者名, Me.詳細所蔵者名, Me.詳細所蔵者名, Me.詳細所蔵者名, Me.詳細所蔵者名, Me.詳細所蔵者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細所蔵者名.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.詳細所蔵者名.Size = New System.Drawing.Size(240, 24)
        Me.詳細所蔵者名.Spin.Wrap = False
        Me.詳細所蔵者名.TabIndex = 19
        '
        'DropDownButton8
        '
        Me.DropDownButton8.Name = "DropDownButton8"
        '
        '詳細文化財指定番号
        '
        Me.詳細文化財指定番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細文化財指定番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細文化財指定番号.HighlightText = True
        Me.詳細文化財指定番号.Location = New System.Drawing.Point(475, 80)
        Me.詳細文化財指定番号.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細文化財指定番号.MaxLength = 60
        Me.詳細文化財指定番号.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細文化財指定番号.Name = "詳細文化財指定番号"
        Me.GcShortcut1.SetShortcuts(Me.詳細文化財指定番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細文化財指定番号, Me.詳細文化財指定番号, Me.詳細文化財指定番号, Me.詳細文化財指定番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.詳細文化財指定番号.Size = New System.Drawing.Size(240, 24)
        Me.詳細文化財指定番号.TabIndex = 17
        '
        'GcLabel11
        '
        Me.GcLabel11.AutoSize = True
        Me.GcLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel11.Location = New System.Drawing.Point(396, 85)
        Me.GcLabel11.Name = "GcLabel11"
        Me.GcLabel11.Size = New System.Drawing.Size(74, 17)
        Me.GcLabel11.TabIndex = 16
        Me.GcLabel11.Text = "文化財番号"
        '
        '詳細全文検索
        '
        Me.詳細全文検索.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細全文検索.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細全文検索.HighlightText = True
        Me.詳細全文検索.Location = New System.Drawing.Point(90, 140)
        Me.詳細全文検索.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細全文検索.MaxLength = 60
        Me.詳細全文検索.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細全文検索.Name = "詳細全文検索"
        Me.GcShortcut1.SetShortcuts(Me.詳細全文検索, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細全文検索, Me.詳細全文検索, Me.詳細全文検索, Me.詳細全文検索}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.詳細全文検索.Size = New System.Drawing.Size(240, 24)
        Me.詳細全文検索.TabIndex = 11
        '
        '詳細文化財指定ID
        '
        Me.詳細文化財指定ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細文化財指定ID.DropDown.AllowResize = False
        Me.詳細文化財指定ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.詳細文化財指定ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細文化財指定ID.HighlightText = True
        Me.詳細文化財指定ID.ListHeaderPane.Height = 22
        Me.詳細文化財指定ID.ListHeaderPane.Visible = False
        Me.詳細文化財指定ID.Location = New System.Drawing.Point(475, ListViewCnt)
        Me.詳細文化財指定ID.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.詳細文化財指定ID.MaxDropDownItems = 15
        Me.詳細文化財指定ID.Name = "詳細文化財指定ID"
        Me.GcShortcut1.SetShortcuts(Me.詳細文化財指定ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細文化財指定ID, Me.詳細文化財指定ID, Me.詳細文化財指定ID, Me.詳細文化財指定ID, Me.詳細文化財指定ID, Me.詳細文化財指定ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細文化財指定ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.詳細文化財指定ID.Size = New System.Drawing.Size(241, 24)
        Me.詳細文化財指定ID.Spin.Wrap = False
        Me.詳細文化財指定ID.TabIndex = 15
        Me.詳細文化財指定ID.TextSubItemIndex = 1
        Me.詳細文化財指定ID.UseCompatibleDrawing = True
        '
        'DropDownButton6
        '
        Me.DropDownButton6.Name = "DropDownButton6"
        '
        '詳細製作国時代1ID
        '
        Me.詳細製作国時代1ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細製作国時代1ID.DropDown.AllowResize = False
        Me.詳細製作国時代1ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.詳細製作国時代1ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細製作国時代1ID.HighlightText = True
        Me.詳細製作国時代1ID.ListHeaderPane.Height = 22
        Me.詳細製作国時代1ID.ListHeaderPane.Visible = False
        Me.詳細製作国時代1ID.Location = New System.Drawing.Point(90, 110)
        Me.詳細製作国時代1ID.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細製作国時代1ID.MaxDropDownItems = 15
        Me.詳細製作国時代1ID.Name = "詳細製作国時代1ID"
        Me.GcShortcut1.SetShortcuts(Me.詳細製作国時代1ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細製作国時代1ID, Me.詳細製作国時代1ID, Me.詳細製作国時代1ID, Me.詳細製作国時代1ID, Me.詳細製作国時代1ID, Me.詳細製作国時代1ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細製作国時代1ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.詳細製作国時代1ID.Size = New System.Drawing.Size(98, 24)
        Me.詳細製作国時代1ID.Spin.Wrap = False
        Me.詳細製作国時代1ID.TabIndex = 8
        Me.詳細製作国時代1ID.TextSubItemIndex = 1
        Me.詳細製作国時代1ID.UseCompatibleDrawing = True
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        '詳細製作国時代2ID
        '
        Me.詳細製作国時代2ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細製作国時代2ID.DropDown.AllowResize = False
        Me.詳細製作国時代2ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.詳細製作国時代2ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細製作国時代2ID.HighlightText = True
        Me.詳細製作国時代2ID.ListHeaderPane.Height = 22
        Me.詳細製作国時代2ID.ListHeaderPane.Visible = False
        Me.詳細製作国時代2ID.Location = New System.Drawing.Point(192, 110)
        Me.詳細製作国時代2ID.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.詳細製作国時代2ID.MaxDropDownItems = 15
        Me.詳細製作国時代2ID.Name = "詳細製作国時代2ID"
        Me.GcShortcut1.SetShortcuts(Me.詳細製作国時代2ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細製作国時代2ID, Me.詳細製作国時代2ID, Me.詳細製作国時代2ID, Me.詳細製作国時代2ID, Me.詳細製作国時代2ID, Me.詳細製作国時代2ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細製作国時代2ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.詳細製作国時代2ID.Size = New System.Drawing.Size(138, 24)
        Me.詳細製作国時代2ID.Spin.Wrap = False
        Me.詳細製作国時代2ID.TabIndex = 9
        Me.詳細製作国時代2ID.TextSubItemIndex = 1
        Me.詳細製作国時代2ID.UseCompatibleDrawing = True
        '
        'DropDownButton5
        '
        Me.DropDownButton5.Name = "DropDownButton5"
        '
        '詳細作品分類1ID
        '
        Me.詳細作品分類1ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細作品分類1ID.DropDown.AllowResize = False
        Me.詳細作品分類1ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.詳細作品分類1ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細作品分類1ID.HighlightText = True
        Me.詳細作品分類1ID.ListHeaderPane.Height = 22
        Me.詳細作品分類1ID.ListHeaderPane.Visible = False
        Me.詳細作品分類1ID.Location = New System.Drawing.Point(90, 20)
        Me.詳細作品分類1ID.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細作品分類1ID.MaxDropDownItems = 15
        Me.詳細作品分類1ID.Name = "詳細作品分類1ID"
        Me.GcShortcut1.SetShortcuts(Me.詳細作品分類1ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細作品分類1ID, Me.詳細作品分類1ID, Me.詳細作品分類1ID, Me.詳細作品分類1ID, Me.詳細作品分類1ID, Me.詳細作品分類1ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細作品分類1ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.詳細作品分類1ID.Size = New System.Drawing.Size(98, 24)
        Me.詳細作品分類1ID.Spin.Wrap = False
        Me.詳細作品分類1ID.TabIndex = 1
        Me.詳細作品分類1ID.TextSubItemIndex = 1
        Me.詳細作品分類1ID.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        '詳細作品分類2ID
        '
        Me.詳細作品分類2ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細作品分類2ID.DropDown.AllowResize = False
        Me.詳細作品分類2ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.詳細作品分類2ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細作品分類2ID.HighlightText = True
        Me.詳細作品分類2ID.ListHeaderPane.Height = 22
        Me.詳細作品分類2ID.ListHeaderPane.Visible = False
        Me.詳細作品分類2ID.Location = New System.Drawing.Point(192, 20)
        Me.詳細作品分類2ID.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.詳細作品分類2ID.MaxDropDownItems = 15
        Me.詳細作品分類2ID.Name = "詳細作品分類2ID"
        Me.GcShortcut1.SetShortcuts(Me.詳細作品分類2ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)), System.Windows.Forms.Keys.F2, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細作品分類2ID, Me.詳細作品分類2ID, Me.詳細作品分類2ID, Me.詳細作品分類2ID, Me.詳細作品分類2ID, Me.詳細作品分類2ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.詳細作品分類2ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.詳細作品分類2ID.Size = New System.Drawing.Size(138, 24)
        Me.詳細作品分類2ID.Spin.Wrap = False
        Me.詳細作品分類2ID.TabIndex = 2
        Me.詳細作品分類2ID.TextSubItemIndex = 1
        Me.詳細作品分類2ID.UseCompatibleDrawing = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        '詳細作品名
        '
        Me.詳細作品名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細作品名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細作品名.HighlightText = True
        Me.詳細作品名.Location = New System.Drawing.Point(90, ListViewCnt)
        Me.詳細作品名.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細作品名.MaxLength = 60
        Me.詳細作品名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細作品名.Name = "詳細作品名"
        Me.GcShortcut1.SetShortcuts(Me.詳細作品名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細作品名, Me.詳細作品名, Me.詳細作品名, Me.詳細作品名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.詳細作品名.Size = New System.Drawing.Size(240, 24)
        Me.詳細作品名.TabIndex = 4
        '
        '詳細作者名
        '
        Me.詳細作者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細作者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細作者名.HighlightText = True
        Me.詳細作者名.Location = New System.Drawing.Point(90, 80)
        Me.詳細作者名.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細作者名.MaxLength = 60
        Me.詳細作者名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細作者名.Name = "詳細作者名"
        Me.GcShortcut1.SetShortcuts(Me.詳細作者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細作者名, Me.詳細作者名, Me.詳細作者名, Me.詳細作者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.詳細作者名.Size = New System.Drawing.Size(240, 24)
        Me.詳細作者名.TabIndex = 6
        '
        '詳細整理番号
        '
        Me.詳細整理番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.詳細整理番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.詳細整理番号.HighlightText = True
        Me.詳細整理番号.Location = New System.Drawing.Point(475, 20)
        Me.詳細整理番号.Margin = New System.Windows.Forms.Padding(2)
        Me.詳細整理番号.MaxLength = 60
        Me.詳細整理番号.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.詳細整理番号.Name = "詳細整理番号"
        Me.GcShortcut1.SetShortcuts(Me.詳細整理番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.GcShortcut1, Me.詳細整理番号, Me.詳細整理番号, Me.詳細整理番号, Me.詳細整理番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.詳細整理番号.Size = New System.Drawing.Size(240, 24)
        Me.詳細整理番号.TabIndex = 13
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(25, 25)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel2.TabIndex = 0
        Me.GcLabel2.Text = "作品分類"
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(25, 55)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel3.TabIndex = 3
        Me.GcLabel3.Text = "作品名"
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(25, 85)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel4.TabIndex = 5
        Me.GcLabel4.Text = "作者名"
        '
        'GcLabel5
        '
        Me.GcLabel5.AutoSize = True
        Me.GcLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel5.Location = New System.Drawing.Point(25, 115)
        Me.GcLabel5.Name = "GcLabel5"
        Me.GcLabel5.Size = New System.Drawing.Size(54, 17)
        Me.GcLabel5.TabIndex = 7
        Me.GcLabel5.Text = "国・時代"
        '
        'GcLabel6
        '
        Me.GcLabel6.AutoSize = True
        Me.GcLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel6.Location = New System.Drawing.Point(25, 145)
        Me.GcLabel6.Name = "GcLabel6"
        Me.GcLabel6.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel6.TabIndex = 10
        Me.GcLabel6.Text = "全文検索"
        '
        'GcLabel7
        '
        Me.GcLabel7.AutoSize = True
        Me.GcLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel7.Location = New System.Drawing.Point(396, 25)
        Me.GcLabel7.Name = "GcLabel7"
        Me.GcLabel7.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel7.TabIndex = 12
        Me.GcLabel7.Text = "整理番号"
        '
        'GcLabel8
        '
        Me.GcLabel8.AutoSize = True
        Me.GcLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel8.Location = New System.Drawing.Point(396, 55)
        Me.GcLabel8.Name = "GcLabel8"
        Me.GcLabel8.Size = New System.Drawing.Size(74, 17)
        Me.GcLabel8.TabIndex = 14
        Me.GcLabel8.Text = "文化財指定"
        '
        'GcLabel9
        '
        Me.GcLabel9.AutoSize = True
        Me.GcLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel9.Location = New System.Drawing.Point(396, 115)
        Me.GcLabel9.Name = "GcLabel9"
        Me.GcLabel9.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel9.TabIndex = 18
        Me.GcLabel9.Text = "所蔵者"
        '
        'GcLabel10
        '
        Me.GcLabel10.AutoSize = True
        Me.GcLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel10.Location = New System.Drawing.Point(396, 145)
        Me.GcLabel10.Name = "GcLabel10"
        Me.GcLabel10.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel10.TabIndex = 20
        Me.GcLabel10.Text = "委託先"
        '
        'btn詳細検索実行
        '
        Me.btn詳細検索実行.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn詳細検索実行.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn詳細検索実行.Location = New System.Drawing.Point(330, 174)
        Me.btn詳細検索実行.Name = "btn詳細検索実行"
        Me.btn詳細検索実行.Size = New System.Drawing.Size(100, 28)
        Me.btn詳細検索実行.TabIndex = 22
        Me.btn詳細検索実行.Text = "検索"
        Me.btn詳細検索実行.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(760, 214)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RectangleShape2.BackColor = System.Drawing.Color.White
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.RectangleShape2.CornerRadius = 4
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(0, 3)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(759, 207)
        '
        'pnl簡単検索
        '
        Me.pnl簡単検索.Controls.Add(Me.簡単キーワード)
        Me.pnl簡単検索.Controls.Add(Me.GcLabel1)
        Me.pnl簡単検索.Controls.Add(Me.btn簡単検索実行)
        Me.pnl簡単検索.Controls.Add(Me.ShapeContainer1)
        Me.pnl簡単検索.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl簡単検索.Location = New System.Drawing.Point(0, 55)
        Me.pnl簡単検索.Name = "pnl簡単検索"
        Me.pnl簡単検索.Size = New System.Drawing.Size(760, 98)
        Me.pnl簡単検索.TabIndex = 1
        '
        '簡単キーワード
        '
        Me.簡単キーワード.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.簡単キーワード.HighlightText = True
        Me.簡単キーワード.Location = New System.Drawing.Point(160, 20)
        Me.簡単キーワード.Name = "簡単キーワード"
        Me.GcShortcut1.SetShortcuts(Me.簡単キーワード, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)), (CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))}, New Object() {Me.簡単キーワード, Me.簡単キーワード, Me.簡単キーワード, Me.簡単キーワード}, New String() {"Paste", "Copy", "Cut", "SelectAll"}))
        Me.簡単キーワード.Size = New System.Drawing.Size(500, 28)
        Me.簡単キーワード.TabIndex = 2
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(68, 24)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(86, 24)
        Me.GcLabel1.TabIndex = 1
        Me.GcLabel1.Text = "キーワード"
        '
        'btn簡単検索実行
        '
        Me.btn簡単検索実行.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn簡単検索実行.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn簡単検索実行.Location = New System.Drawing.Point(330, 58)
        Me.btn簡単検索実行.Name = "btn簡単検索実行"
        Me.btn簡単検索実行.Size = New System.Drawing.Size(100, 28)
        Me.btn簡単検索実行.TabIndex = 3
        Me.btn簡単検索実行.Text = "検索"
        Me.btn簡単検索実行.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(760, 98)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.RectangleShape1.CornerRadius = 4
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(0, 3)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(759, 91)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lnk簡単検索)
        Me.pnlHeader.Controls.Add(Me.lnk詳細検索)
        Me.pnlHeader.Controls.Add(Me.pnlTitle)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(760, 55)
        Me.pnlHeader.TabIndex = 0
        '
        'lnk簡単検索
        '
        Me.lnk簡単検索.AutoSize = True
        Me.lnk簡単検索.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnk簡単検索.Location = New System.Drawing.Point(609, 39)
        Me.lnk簡単検索.Name = "lnk簡単検索"
        Me.lnk簡単検索.Size = New System.Drawing.Size(76, 13)
        Me.lnk簡単検索.TabIndex = 1
        Me.lnk簡単検索.TabStop = True
        Me.lnk簡単検索.Text = "かんたん検索"
        '
        'lnk詳細検索
        '
        Me.lnk詳細検索.AutoSize = True
        Me.lnk詳細検索.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnk詳細検索.Location = New System.Drawing.Point(691, 39)
        Me.lnk詳細検索.Name = "lnk詳細検索"
        Me.lnk詳細検索.Size = New System.Drawing.Size(59, 13)
        Me.lnk詳細検索.TabIndex = 2
        Me.lnk詳細検索.TabStop = True
        Me.lnk詳細検索.Text = "詳細検索"
        '
        'pnlTitle
        '
        Me.pnlTitle.BackgroundImage = CType(resources.GetObject("pnlTitle.BackgroundImage"), System.Drawing.Image)
        Me.pnlTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 10)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(600, 40)
        Me.pnlTitle.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(148, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "宝 物 一 覧"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        Me.HelpProvider1.Tag = ""
        '
        '作者名候補
        '
        Me.作者名候補.Columns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn1})
        Me.作者名候補.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名候補.ListHeaderPane.Height = 22
        Me.作者名候補.ListHeaderPane.Visible = False
        Me.作者名候補.Location = New System.Drawing.Point(766, 0)
        Me.作者名候補.Name = "作者名候補"
        Me.作者名候補.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.作者名候補.Size = New System.Drawing.Size(64, 32)
        Me.作者名候補.TabIndex = 183
        Me.作者名候補.Visible = False
        '
        'ListColumn1
        '
        Me.ListColumn1.DataPropertyName = "作者名"
        Me.ListColumn1.Header.Text = "Column1"
        '
        'f111_宝物一覧
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 800)
        Me.Controls.Add(Me.作者名候補)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "111")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "f111_宝物一覧"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "宝物一覧"
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlItemsFooter.ResumeLayout(False)
        Me.pnlItemsFooter.PerformLayout()
        Me.flpPageNaviF.ResumeLayout(False)
        Me.flpPageNaviF.PerformLayout()
        Me.pnlItems.ResumeLayout(False)
        Me.pnlItem.ResumeLayout(False)
        Me.pnlItem.PerformLayout()
        CType(Me.貸出中, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.委託先名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.国時代, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.所蔵者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品分類, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.整理番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品画像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlItemsHeader.ResumeLayout(False)
        Me.pnlItemsHeader.PerformLayout()
        Me.flpPageNaviH.ResumeLayout(False)
        Me.flpPageNaviH.PerformLayout()
        Me.pnl詳細検索.ResumeLayout(False)
        Me.pnl詳細検索.PerformLayout()
        CType(Me.詳細委託先名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細所蔵者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細文化財指定番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細全文検索, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細文化財指定ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細製作国時代1ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細製作国時代2ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細作品分類1ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細作品分類2ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細作品名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細作者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.詳細整理番号, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl簡単検索.ResumeLayout(False)
        Me.pnl簡単検索.PerformLayout()
        CType(Me.簡単キーワード, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.作者名候補, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
