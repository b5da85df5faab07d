<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f211_作者一覧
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f211_作者一覧))
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.pnlItemsFooter = New System.Windows.Forms.Panel()
        Me.lbl検索結果件数F = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn作者追加F = New GrapeCity.Win.Buttons.GcButton()
        Me.btn作者印刷F = New GrapeCity.Win.Buttons.GcButton()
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
        Me.flpItems = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.作者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiコピー = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiすべて選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiGoogleで検索 = New System.Windows.Forms.ToolStripMenuItem()
        Me.作者名かな = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者名英語 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.生没年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlItemsHeader = New System.Windows.Forms.Panel()
        Me.lbl検索結果件数H = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn作者追加H = New GrapeCity.Win.Buttons.GcButton()
        Me.btn作者印刷H = New GrapeCity.Win.Buttons.GcButton()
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
        Me.pnl検索 = New System.Windows.Forms.Panel()
        Me.検索キーワード = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn検索実行 = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlOuter.SuspendLayout()
        Me.pnlItemsFooter.SuspendLayout()
        Me.flpPageNaviF.SuspendLayout()
        Me.flpItems.SuspendLayout()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.作者名かな, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名英語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.生没年, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItemsHeader.SuspendLayout()
        Me.flpPageNaviH.SuspendLayout()
        Me.pnl検索.SuspendLayout()
        CType(Me.検索キーワード, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.pnlItemsFooter)
        Me.pnlOuter.Controls.Add(Me.flpItems)
        Me.pnlOuter.Controls.Add(Me.pnlItemsHeader)
        Me.pnlOuter.Controls.Add(Me.pnl検索)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(760, 433)
        Me.pnlOuter.TabIndex = 7
        '
        'pnlFooter
        '
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Location = New System.Drawing.Point(0, 373)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 30)
        Me.pnlFooter.TabIndex = 6
        '
        'pnlItemsFooter
        '
        Me.pnlItemsFooter.Controls.Add(Me.lbl検索結果件数F)
        Me.pnlItemsFooter.Controls.Add(Me.btn作者追加F)
        Me.pnlItemsFooter.Controls.Add(Me.btn作者印刷F)
        Me.pnlItemsFooter.Controls.Add(Me.flpPageNaviF)
        Me.pnlItemsFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlItemsFooter.Location = New System.Drawing.Point(0, 298)
        Me.pnlItemsFooter.Name = "pnlItemsFooter"
        Me.pnlItemsFooter.Size = New System.Drawing.Size(760, 75)
        Me.pnlItemsFooter.TabIndex = 5
        '
        'lbl検索結果件数F
        '
        Me.lbl検索結果件数F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl検索結果件数F.Location = New System.Drawing.Point(3, 11)
        Me.lbl検索結果件数F.Name = "lbl検索結果件数F"
        Me.lbl検索結果件数F.Size = New System.Drawing.Size(400, 22)
        Me.lbl検索結果件数F.TabIndex = 0
        Me.lbl検索結果件数F.Text = "検索結果 ( 100 件中 1～50 件を表示 )"
        Me.lbl検索結果件数F.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        '
        'btn作者追加F
        '
        Me.btn作者追加F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn作者追加F.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn作者追加F.Location = New System.Drawing.Point(657, 7)
        Me.btn作者追加F.Name = "btn作者追加F"
        Me.btn作者追加F.Size = New System.Drawing.Size(100, 28)
        Me.btn作者追加F.TabIndex = 2
        Me.btn作者追加F.Text = "作者追加"
        Me.btn作者追加F.UseVisualStyleBackColor = True
        '
        'btn作者印刷F
        '
        Me.btn作者印刷F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn作者印刷F.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn作者印刷F.Location = New System.Drawing.Point(551, 7)
        Me.btn作者印刷F.Name = "btn作者印刷F"
        Me.btn作者印刷F.Size = New System.Drawing.Size(100, 28)
        Me.btn作者印刷F.TabIndex = 1
        Me.btn作者印刷F.Text = "作者印刷"
        Me.btn作者印刷F.UseVisualStyleBackColor = True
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
        Me.flpPageNaviF.Location = New System.Drawing.Point(94, 41)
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
        'flpItems
        '
        Me.flpItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.flpItems.Controls.Add(Me.Label1)
        Me.flpItems.Controls.Add(Me.Label2)
        Me.flpItems.Controls.Add(Me.Label3)
        Me.flpItems.Controls.Add(Me.Label4)
        Me.flpItems.Controls.Add(Me.作者名)
        Me.flpItems.Controls.Add(Me.作者名かな)
        Me.flpItems.Controls.Add(Me.作者名英語)
        Me.flpItems.Controls.Add(Me.生没年)
        Me.flpItems.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpItems.Location = New System.Drawing.Point(0, 228)
        Me.flpItems.Name = "flpItems"
        Me.flpItems.Size = New System.Drawing.Size(760, 70)
        Me.flpItems.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(195, 28)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "作者名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(197, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(195, 28)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ふりがな"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(393, 1)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(195, 28)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "英語名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(589, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 28)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "生没年"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '作者名
        '
        Me.作者名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.作者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.作者名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.作者名.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.作者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.作者名.Location = New System.Drawing.Point(1, 30)
        Me.作者名.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.作者名.Name = "作者名"
        Me.作者名.Padding = New System.Windows.Forms.Padding(0)
        Me.作者名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.作者名, Me.作者名, Me.作者名, Me.作者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名.Size = New System.Drawing.Size(195, 28)
        Me.作者名.TabIndex = 10
        Me.作者名.Text = "一絲文守"
        Me.作者名.Visible = False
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
        '作者名かな
        '
        Me.作者名かな.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.作者名かな.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.作者名かな.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名かな.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.作者名かな.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名かな.Location = New System.Drawing.Point(197, 30)
        Me.作者名かな.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.作者名かな.Name = "作者名かな"
        Me.作者名かな.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名かな, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.作者名かな, Me.作者名かな, Me.作者名かな, Me.作者名かな}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名かな.Size = New System.Drawing.Size(195, 28)
        Me.作者名かな.TabIndex = 9
        Me.作者名かな.Text = "いっしぶんしゅ"
        Me.作者名かな.Visible = False
        '
        '作者名英語
        '
        Me.作者名英語.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.作者名英語.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.作者名英語.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名英語.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.作者名英語.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名英語.Location = New System.Drawing.Point(393, 30)
        Me.作者名英語.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.作者名英語.Name = "作者名英語"
        Me.作者名英語.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名英語, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.作者名英語, Me.作者名英語, Me.作者名英語, Me.作者名英語}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名英語.Size = New System.Drawing.Size(195, 28)
        Me.作者名英語.TabIndex = 11
        Me.作者名英語.Text = "Isshi Bunshu"
        Me.作者名英語.Visible = False
        '
        '生没年
        '
        Me.生没年.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.生没年.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.生没年.ContextMenuStrip = Me.ContextMenuStrip1
        Me.生没年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生没年.Location = New System.Drawing.Point(589, 30)
        Me.生没年.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.生没年.Name = "生没年"
        Me.生没年.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.生没年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.生没年, Me.生没年, Me.生没年, Me.生没年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.生没年.Size = New System.Drawing.Size(170, 28)
        Me.生没年.TabIndex = 14
        Me.生没年.Text = "1608年 ～ 1646年"
        Me.生没年.Visible = False
        '
        'pnlItemsHeader
        '
        Me.pnlItemsHeader.Controls.Add(Me.lbl検索結果件数H)
        Me.pnlItemsHeader.Controls.Add(Me.btn作者追加H)
        Me.pnlItemsHeader.Controls.Add(Me.btn作者印刷H)
        Me.pnlItemsHeader.Controls.Add(Me.flpPageNaviH)
        Me.pnlItemsHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlItemsHeader.Location = New System.Drawing.Point(0, 153)
        Me.pnlItemsHeader.Name = "pnlItemsHeader"
        Me.pnlItemsHeader.Size = New System.Drawing.Size(760, 75)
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
        Me.lbl検索結果件数H.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        '
        'btn作者追加H
        '
        Me.btn作者追加H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn作者追加H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn作者追加H.Location = New System.Drawing.Point(657, 2)
        Me.btn作者追加H.Name = "btn作者追加H"
        Me.btn作者追加H.Size = New System.Drawing.Size(100, 28)
        Me.btn作者追加H.TabIndex = 2
        Me.btn作者追加H.Text = "作者追加"
        Me.btn作者追加H.UseVisualStyleBackColor = True
        '
        'btn作者印刷H
        '
        Me.btn作者印刷H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn作者印刷H.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn作者印刷H.Location = New System.Drawing.Point(551, 2)
        Me.btn作者印刷H.Name = "btn作者印刷H"
        Me.btn作者印刷H.Size = New System.Drawing.Size(100, 28)
        Me.btn作者印刷H.TabIndex = 1
        Me.btn作者印刷H.Text = "作者印刷"
        Me.btn作者印刷H.UseVisualStyleBackColor = True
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
        'pnl検索
        '
        Me.pnl検索.Controls.Add(Me.検索キーワード)
        Me.pnl検索.Controls.Add(Me.GcLabel1)
        Me.pnl検索.Controls.Add(Me.btn検索実行)
        Me.pnl検索.Controls.Add(Me.ShapeContainer1)
        Me.pnl検索.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl検索.Location = New System.Drawing.Point(0, 55)
        Me.pnl検索.Name = "pnl検索"
        Me.pnl検索.Size = New System.Drawing.Size(760, 98)
        Me.pnl検索.TabIndex = 1
        '
        '検索キーワード
        '
        Me.検索キーワード.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.検索キーワード.HighlightText = True
        Me.検索キーワード.Location = New System.Drawing.Point(160, 20)
        Me.検索キーワード.Name = "検索キーワード"
        Me.GcShortcut1.SetShortcuts(Me.検索キーワード, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.検索キーワード, Me.検索キーワード, Me.検索キーワード, Me.検索キーワード}, New String() {"Paste", "Copy", "Cut", "SelectAll"}))
        Me.検索キーワード.Size = New System.Drawing.Size(500, 28)
        Me.検索キーワード.TabIndex = 2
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
        'btn検索実行
        '
        Me.btn検索実行.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn検索実行.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btn検索実行.Location = New System.Drawing.Point(330, 58)
        Me.btn検索実行.Name = "btn検索実行"
        Me.btn検索実行.Size = New System.Drawing.Size(100, 28)
        Me.btn検索実行.TabIndex = 3
        Me.btn検索実行.Text = "検索"
        Me.btn検索実行.UseVisualStyleBackColor = True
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
        Me.pnlHeader.Controls.Add(Me.pnlTitle)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(760, 55)
        Me.pnlHeader.TabIndex = 0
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
        Me.lblTitle.Text = "作 者 一 覧"
        '
        'f211_作者一覧
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 500)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "211")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "f211_作者一覧"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "作者一覧"
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlItemsFooter.ResumeLayout(False)
        Me.pnlItemsFooter.PerformLayout()
        Me.flpPageNaviF.ResumeLayout(False)
        Me.flpPageNaviF.PerformLayout()
        Me.flpItems.ResumeLayout(False)
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.作者名かな, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名英語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.生没年, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlItemsHeader.ResumeLayout(False)
        Me.pnlItemsHeader.PerformLayout()
        Me.flpPageNaviH.ResumeLayout(False)
        Me.flpPageNaviH.PerformLayout()
        Me.pnl検索.ResumeLayout(False)
        Me.pnl検索.PerformLayout()
        CType(Me.検索キーワード, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents pnl検索 As System.Windows.Forms.Panel
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents 検索キーワード As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents btn検索実行 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents pnlItemsFooter As System.Windows.Forms.Panel
    Friend WithEvents pnlItemsHeader As System.Windows.Forms.Panel
    Friend WithEvents flpPageNaviH As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblPagenaviPH As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviPCH As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi0H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi1H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi2H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi3H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi4H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi5H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi6H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi7H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi8H As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi9H As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviNCH As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviNH As System.Windows.Forms.Label
    Friend WithEvents lblPagenaviFH As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviLH As System.Windows.Forms.Label
    Friend WithEvents lbl検索結果件数H As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn作者追加H As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn作者印刷H As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents lbl検索結果件数F As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn作者追加F As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn作者印刷F As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents flpPageNaviF As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblPagenaviPF As System.Windows.Forms.Label
    Friend WithEvents lblPagenaviFF As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviPCF As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi0F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi1F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi2F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi3F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi4F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi5F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi6F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi7F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi8F As System.Windows.Forms.Label
    Friend WithEvents lblPageNavi9F As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviNCF As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviLF As System.Windows.Forms.Label
    Friend WithEvents lblPageNaviNF As System.Windows.Forms.Label
    Friend WithEvents flpItems As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 作者名かな As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 作者名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 作者名英語 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 生没年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiすべて選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiGoogleで検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
