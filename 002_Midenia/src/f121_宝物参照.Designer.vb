Partial Class f121_宝物参照
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f121_宝物参照))
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.国時代 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiコピー = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiすべて選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiGoogleで検索 = New System.Windows.Forms.ToolStripMenuItem()
        Me.製作年月 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.製作年代 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.材質技法 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.サイズ = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.員数 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.付属物 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.讃銘遺文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.解説和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.解説英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.展示キャプション和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.展示キャプション英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.宝物備考 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.文化財指定名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.文化財指定行政 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.文化財指定年月日 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.所蔵者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.委託先名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者名0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者役割0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.整理番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品分類 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品名かな = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品名英語 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.コメント0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox1 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ファイルピクセル0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ファイルサイズ0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ファイル名0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.貸出件名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.貸出日 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.返却日 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.返却済 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox2 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.媒体種類 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.btn閉じるF = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.flpRow4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl貸出記録 = New GrapeCity.Win.Buttons.GcLabel()
        Me.pnl貸出記録未登録 = New System.Windows.Forms.Panel()
        Me.flp貸出記録 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.flpRow3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl国時代 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl製作年月 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl製作年代 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl材質技法 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lblサイズ = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl員数 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl付属物 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl讃銘遺文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl解説和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl解説英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl展示キャプション和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl展示キャプション英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl宝物備考 = New GrapeCity.Win.Buttons.GcLabel()
        Me.flpRow2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblファイル = New GrapeCity.Win.Buttons.GcLabel()
        Me.flpRow2A = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlファイル未登録 = New System.Windows.Forms.Panel()
        Me.pnlファイル0 = New System.Windows.Forms.Panel()
        Me.ファイル画像0 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiファイルを開く = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiクリップボードへコピー = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmi名前を付けて保存 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiプロパティを表示 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlRow1 = New System.Windows.Forms.Panel()
        Me.作品画像 = New System.Windows.Forms.PictureBox()
        Me.btn削除 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn編集 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn印刷 = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlRow1A = New System.Windows.Forms.Panel()
        Me.flpRow1C = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl文化財指定名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl文化財指定行政 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl文化財指定年月日 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl所蔵者名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl委託先名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl貸出用写真 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出用写真ネガフィルムYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出用写真スライドYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出用写真電子データYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.flpRow1B = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl作者 = New GrapeCity.Win.Buttons.GcLabel()
        Me.flpRow1BA = New System.Windows.Forms.FlowLayoutPanel()
        Me.flpRow1A = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl整理番号 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作品分類 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作品名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作品名かな = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作品名英語 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.btn閉じるH = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lbl文化財指定番号 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        CType(Me.国時代, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.製作年月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.製作年代, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.材質技法, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.サイズ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.員数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.付属物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.讃銘遺文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.解説和文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.解説英文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展示キャプション和文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展示キャプション英文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.宝物備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定行政, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.所蔵者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.委託先名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者役割0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.整理番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品分類, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名かな, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名英語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.コメント0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ファイルピクセル0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ファイルサイズ0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ファイル名0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出件名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.返却日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.返却済, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.媒体種類, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOuter.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.flpRow4.SuspendLayout()
        Me.pnl貸出記録未登録.SuspendLayout()
        Me.flp貸出記録.SuspendLayout()
        Me.flpRow3.SuspendLayout()
        Me.flpRow2.SuspendLayout()
        Me.flpRow2A.SuspendLayout()
        Me.pnlファイル未登録.SuspendLayout()
        Me.pnlファイル0.SuspendLayout()
        CType(Me.ファイル画像0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.pnlRow1.SuspendLayout()
        CType(Me.作品画像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRow1A.SuspendLayout()
        Me.flpRow1C.SuspendLayout()
        Me.flpRow1B.SuspendLayout()
        Me.flpRow1BA.SuspendLayout()
        Me.flpRow1A.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        CType(Me.文化財指定番号, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '国時代
        '
        Me.国時代.ContextMenuStrip = Me.ContextMenuStrip1
        Me.国時代.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.国時代.Location = New System.Drawing.Point(110, 2)
        Me.国時代.Margin = New System.Windows.Forms.Padding(2, 2, 242, 2)
        Me.国時代.Multiline = True
        Me.国時代.Name = "国時代"
        Me.国時代.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.国時代, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.国時代, Me.国時代, Me.国時代, Me.国時代}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.国時代.Size = New System.Drawing.Size(400, 24)
        Me.国時代.TabIndex = 1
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
        '製作年月
        '
        Me.製作年月.ContextMenuStrip = Me.ContextMenuStrip1
        Me.製作年月.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作年月.Location = New System.Drawing.Point(110, 30)
        Me.製作年月.Margin = New System.Windows.Forms.Padding(2, 2, 242, 2)
        Me.製作年月.Multiline = True
        Me.製作年月.Name = "製作年月"
        Me.製作年月.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.製作年月, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作年月, Me.製作年月, Me.製作年月, Me.製作年月}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.製作年月.Size = New System.Drawing.Size(400, 24)
        Me.製作年月.TabIndex = 3
        '
        '製作年代
        '
        Me.製作年代.ContextMenuStrip = Me.ContextMenuStrip1
        Me.製作年代.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作年代.Location = New System.Drawing.Point(110, 58)
        Me.製作年代.Margin = New System.Windows.Forms.Padding(2, 2, 242, 2)
        Me.製作年代.Multiline = True
        Me.製作年代.Name = "製作年代"
        Me.製作年代.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.製作年代, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作年代, Me.製作年代, Me.製作年代, Me.製作年代}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.製作年代.Size = New System.Drawing.Size(400, 24)
        Me.製作年代.TabIndex = 5
        '
        '材質技法
        '
        Me.材質技法.ContextMenuStrip = Me.ContextMenuStrip1
        Me.材質技法.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.材質技法.Location = New System.Drawing.Point(110, 86)
        Me.材質技法.Margin = New System.Windows.Forms.Padding(2)
        Me.材質技法.Multiline = True
        Me.材質技法.Name = "材質技法"
        Me.材質技法.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.材質技法, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.材質技法, Me.材質技法, Me.材質技法, Me.材質技法}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.材質技法.Size = New System.Drawing.Size(640, 24)
        Me.材質技法.TabIndex = 7
        '
        'サイズ
        '
        Me.サイズ.ContextMenuStrip = Me.ContextMenuStrip1
        Me.サイズ.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.サイズ.Location = New System.Drawing.Point(110, 114)
        Me.サイズ.Margin = New System.Windows.Forms.Padding(2)
        Me.サイズ.Multiline = True
        Me.サイズ.Name = "サイズ"
        Me.サイズ.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.サイズ, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.サイズ, Me.サイズ, Me.サイズ, Me.サイズ}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.サイズ.Size = New System.Drawing.Size(640, 24)
        Me.サイズ.TabIndex = 9
        '
        '員数
        '
        Me.員数.ContextMenuStrip = Me.ContextMenuStrip1
        Me.員数.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.員数.Location = New System.Drawing.Point(110, 142)
        Me.員数.Margin = New System.Windows.Forms.Padding(2)
        Me.員数.Multiline = True
        Me.員数.Name = "員数"
        Me.員数.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.員数, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.員数, Me.員数, Me.員数, Me.員数}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.員数.Size = New System.Drawing.Size(640, 24)
        Me.員数.TabIndex = 11
        '
        '付属物
        '
        Me.付属物.ContextMenuStrip = Me.ContextMenuStrip1
        Me.付属物.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.付属物.LineSpace = 2
        Me.付属物.Location = New System.Drawing.Point(110, 170)
        Me.付属物.Margin = New System.Windows.Forms.Padding(2)
        Me.付属物.Multiline = True
        Me.付属物.Name = "付属物"
        Me.付属物.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.付属物, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.付属物, Me.付属物, Me.付属物, Me.付属物}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.付属物.Size = New System.Drawing.Size(640, 24)
        Me.付属物.TabIndex = 13
        '
        '讃銘遺文
        '
        Me.讃銘遺文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.讃銘遺文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.讃銘遺文.LineSpace = 2
        Me.讃銘遺文.Location = New System.Drawing.Point(110, 198)
        Me.讃銘遺文.Margin = New System.Windows.Forms.Padding(2)
        Me.讃銘遺文.Multiline = True
        Me.讃銘遺文.Name = "讃銘遺文"
        Me.讃銘遺文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.讃銘遺文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.讃銘遺文, Me.讃銘遺文, Me.讃銘遺文, Me.讃銘遺文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.讃銘遺文.Size = New System.Drawing.Size(640, 24)
        Me.讃銘遺文.TabIndex = 15
        '
        '解説和文
        '
        Me.解説和文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.解説和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説和文.LineSpace = 2
        Me.解説和文.Location = New System.Drawing.Point(110, 226)
        Me.解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説和文.Multiline = True
        Me.解説和文.Name = "解説和文"
        Me.解説和文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.解説和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.解説和文, Me.解説和文, Me.解説和文, Me.解説和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説和文.Size = New System.Drawing.Size(640, 24)
        Me.解説和文.TabIndex = 17
        '
        '解説英文
        '
        Me.解説英文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.解説英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説英文.LineSpace = 2
        Me.解説英文.Location = New System.Drawing.Point(110, 254)
        Me.解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説英文.Multiline = True
        Me.解説英文.Name = "解説英文"
        Me.解説英文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.解説英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.解説英文, Me.解説英文, Me.解説英文, Me.解説英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説英文.Size = New System.Drawing.Size(640, 24)
        Me.解説英文.TabIndex = 19
        '
        '展示キャプション和文
        '
        Me.展示キャプション和文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション和文.LineSpace = 2
        Me.展示キャプション和文.Location = New System.Drawing.Point(110, 282)
        Me.展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション和文.Multiline = True
        Me.展示キャプション和文.Name = "展示キャプション和文"
        Me.展示キャプション和文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション和文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション和文.TabIndex = 21
        '
        '展示キャプション英文
        '
        Me.展示キャプション英文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション英文.LineSpace = 2
        Me.展示キャプション英文.Location = New System.Drawing.Point(110, 310)
        Me.展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション英文.Multiline = True
        Me.展示キャプション英文.Name = "展示キャプション英文"
        Me.展示キャプション英文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション英文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション英文.TabIndex = 23
        '
        '宝物備考
        '
        Me.宝物備考.ContextMenuStrip = Me.ContextMenuStrip1
        Me.宝物備考.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.宝物備考.LineSpace = 2
        Me.宝物備考.Location = New System.Drawing.Point(110, 338)
        Me.宝物備考.Margin = New System.Windows.Forms.Padding(2)
        Me.宝物備考.Multiline = True
        Me.宝物備考.Name = "宝物備考"
        Me.宝物備考.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.宝物備考, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.宝物備考, Me.宝物備考, Me.宝物備考, Me.宝物備考}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.宝物備考.Size = New System.Drawing.Size(640, 24)
        Me.宝物備考.TabIndex = 25
        '
        '文化財指定名
        '
        Me.文化財指定名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.文化財指定名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定名.Location = New System.Drawing.Point(110, 2)
        Me.文化財指定名.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定名.MaxLength = 60
        Me.文化財指定名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.文化財指定名.Name = "文化財指定名"
        Me.文化財指定名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.文化財指定名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定名, Me.文化財指定名, Me.文化財指定名, Me.文化財指定名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定名.Size = New System.Drawing.Size(400, 24)
        Me.文化財指定名.TabIndex = 1
        '
        '文化財指定行政
        '
        Me.文化財指定行政.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定行政.ContextMenuStrip = Me.ContextMenuStrip1
        Me.文化財指定行政.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定行政.Location = New System.Drawing.Point(110, 30)
        Me.文化財指定行政.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定行政.Name = "文化財指定行政"
        Me.文化財指定行政.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.文化財指定行政, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定行政, Me.文化財指定行政, Me.文化財指定行政, Me.文化財指定行政}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定行政.Size = New System.Drawing.Size(400, 24)
        Me.文化財指定行政.TabIndex = 3
        '
        '文化財指定年月日
        '
        Me.文化財指定年月日.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定年月日.ContextMenuStrip = Me.ContextMenuStrip1
        Me.文化財指定年月日.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定年月日.Location = New System.Drawing.Point(110, 86)
        Me.文化財指定年月日.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定年月日.MaxLength = 120
        Me.文化財指定年月日.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.文化財指定年月日.Name = "文化財指定年月日"
        Me.文化財指定年月日.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.文化財指定年月日, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定年月日, Me.文化財指定年月日, Me.文化財指定年月日, Me.文化財指定年月日}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定年月日.Size = New System.Drawing.Size(400, 24)
        Me.文化財指定年月日.TabIndex = 7
        '
        '所蔵者名
        '
        Me.所蔵者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.所蔵者名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.所蔵者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所蔵者名.Location = New System.Drawing.Point(110, 114)
        Me.所蔵者名.Margin = New System.Windows.Forms.Padding(2)
        Me.所蔵者名.MaxLength = 120
        Me.所蔵者名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.所蔵者名.Name = "所蔵者名"
        Me.所蔵者名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.所蔵者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.所蔵者名.Size = New System.Drawing.Size(400, 24)
        Me.所蔵者名.TabIndex = 9
        '
        '委託先名
        '
        Me.委託先名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.委託先名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.委託先名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.委託先名.Location = New System.Drawing.Point(110, 142)
        Me.委託先名.Margin = New System.Windows.Forms.Padding(2)
        Me.委託先名.MaxLength = 120
        Me.委託先名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.委託先名.Name = "委託先名"
        Me.委託先名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.委託先名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.委託先名, Me.委託先名, Me.委託先名, Me.委託先名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.委託先名.Size = New System.Drawing.Size(400, 24)
        Me.委託先名.TabIndex = 11
        '
        '作者名0
        '
        Me.作者名0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名0.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名0.Location = New System.Drawing.Point(2, 2)
        Me.作者名0.Margin = New System.Windows.Forms.Padding(2)
        Me.作者名0.MaxLength = 40
        Me.作者名0.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.作者名0.Name = "作者名0"
        Me.作者名0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作者名0, Me.作者名0, Me.作者名0, Me.作者名0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名0.Size = New System.Drawing.Size(200, 24)
        Me.作者名0.TabIndex = 3
        '
        '作者役割0
        '
        Me.作者役割0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者役割0.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者役割0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者役割0.Location = New System.Drawing.Point(206, 2)
        Me.作者役割0.Margin = New System.Windows.Forms.Padding(2)
        Me.作者役割0.MaxLength = 40
        Me.作者役割0.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.作者役割0.Name = "作者役割0"
        Me.作者役割0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者役割0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作者役割0, Me.作者役割0, Me.作者役割0, Me.作者役割0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者役割0.Size = New System.Drawing.Size(80, 24)
        Me.作者役割0.TabIndex = 4
        '
        '整理番号
        '
        Me.整理番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.整理番号.ContextMenuStrip = Me.ContextMenuStrip1
        Me.整理番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.整理番号.Location = New System.Drawing.Point(110, 2)
        Me.整理番号.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.整理番号.MaxLength = 40
        Me.整理番号.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.整理番号.Name = "整理番号"
        Me.整理番号.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.整理番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.整理番号, Me.整理番号, Me.整理番号, Me.整理番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.整理番号.Size = New System.Drawing.Size(200, 24)
        Me.整理番号.TabIndex = 1
        '
        '作品分類
        '
        Me.作品分類.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品分類.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品分類.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品分類.Location = New System.Drawing.Point(110, 30)
        Me.作品分類.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.作品分類.MaxLength = 40
        Me.作品分類.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.作品分類.Name = "作品分類"
        Me.作品分類.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作品分類, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品分類, Me.作品分類, Me.作品分類, Me.作品分類}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品分類.Size = New System.Drawing.Size(200, 24)
        Me.作品分類.TabIndex = 3
        '
        '作品名
        '
        Me.作品名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名.Location = New System.Drawing.Point(110, 58)
        Me.作品名.Margin = New System.Windows.Forms.Padding(2)
        Me.作品名.MaxLength = 60
        Me.作品名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.作品名.Name = "作品名"
        Me.作品名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作品名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品名, Me.作品名, Me.作品名, Me.作品名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名.Size = New System.Drawing.Size(400, 24)
        Me.作品名.TabIndex = 5
        '
        '作品名かな
        '
        Me.作品名かな.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名かな.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品名かな.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名かな.Location = New System.Drawing.Point(110, 86)
        Me.作品名かな.Margin = New System.Windows.Forms.Padding(2)
        Me.作品名かな.Name = "作品名かな"
        Me.作品名かな.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作品名かな, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品名かな, Me.作品名かな, Me.作品名かな, Me.作品名かな}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名かな.Size = New System.Drawing.Size(400, 24)
        Me.作品名かな.TabIndex = 7
        '
        '作品名英語
        '
        Me.作品名英語.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名英語.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品名英語.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名英語.Location = New System.Drawing.Point(110, 114)
        Me.作品名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.作品名英語.MaxLength = 120
        Me.作品名英語.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.作品名英語.Name = "作品名英語"
        Me.作品名英語.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作品名英語, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品名英語, Me.作品名英語, Me.作品名英語, Me.作品名英語}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名英語.Size = New System.Drawing.Size(400, 24)
        Me.作品名英語.TabIndex = 9
        '
        'コメント0
        '
        Me.コメント0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.コメント0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.コメント0.ContextMenuStrip = Me.ContextMenuStrip1
        Me.コメント0.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.コメント0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.コメント0.Location = New System.Drawing.Point(82, 6)
        Me.コメント0.Margin = New System.Windows.Forms.Padding(2)
        Me.コメント0.Name = "コメント0"
        Me.コメント0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.コメント0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.コメント0, Me.コメント0, Me.コメント0, Me.コメント0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.コメント0.Size = New System.Drawing.Size(232, 18)
        Me.コメント0.TabIndex = 0
        Me.コメント0.Text = "あいうえおかきくけこさしすせそ"
        '
        'GcTextBox1
        '
        Me.GcTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GcTextBox1.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox1.Location = New System.Drawing.Point(7, 28)
        Me.GcTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox1.MaxLength = 40
        Me.GcTextBox1.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.GcTextBox1.Name = "GcTextBox1"
        Me.GcTextBox1.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.GcTextBox1, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.GcTextBox1, Me.GcTextBox1, Me.GcTextBox1, Me.GcTextBox1}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.GcTextBox1.Size = New System.Drawing.Size(200, 24)
        Me.GcTextBox1.TabIndex = 0
        Me.GcTextBox1.TabStop = False
        Me.GcTextBox1.Text = "ファイルは登録されていません"
        '
        'ファイルピクセル0
        '
        Me.ファイルピクセル0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ファイルピクセル0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ファイルピクセル0.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ファイルピクセル0.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.ファイルピクセル0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイルピクセル0.ForeColor = System.Drawing.Color.Green
        Me.ファイルピクセル0.Location = New System.Drawing.Point(92, 59)
        Me.ファイルピクセル0.Margin = New System.Windows.Forms.Padding(2)
        Me.ファイルピクセル0.Name = "ファイルピクセル0"
        Me.ファイルピクセル0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.ファイルピクセル0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.ファイルピクセル0, Me.ファイルピクセル0, Me.ファイルピクセル0, Me.ファイルピクセル0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.ファイルピクセル0.Size = New System.Drawing.Size(222, 18)
        Me.ファイルピクセル0.TabIndex = 3
        Me.ファイルピクセル0.TabStop = False
        Me.ファイルピクセル0.Text = "あいうえおかきくけこさしすせそ"
        '
        'ファイルサイズ0
        '
        Me.ファイルサイズ0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ファイルサイズ0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ファイルサイズ0.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ファイルサイズ0.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.ファイルサイズ0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイルサイズ0.ForeColor = System.Drawing.Color.Green
        Me.ファイルサイズ0.Location = New System.Drawing.Point(92, 43)
        Me.ファイルサイズ0.Margin = New System.Windows.Forms.Padding(2)
        Me.ファイルサイズ0.Name = "ファイルサイズ0"
        Me.ファイルサイズ0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.ファイルサイズ0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.ファイルサイズ0, Me.ファイルサイズ0, Me.ファイルサイズ0, Me.ファイルサイズ0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.ファイルサイズ0.Size = New System.Drawing.Size(222, 18)
        Me.ファイルサイズ0.TabIndex = 2
        Me.ファイルサイズ0.TabStop = False
        Me.ファイルサイズ0.Text = "あいうえおかきくけこさしすせそ"
        '
        'ファイル名0
        '
        Me.ファイル名0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ファイル名0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ファイル名0.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ファイル名0.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.ファイル名0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイル名0.ForeColor = System.Drawing.Color.Green
        Me.ファイル名0.Location = New System.Drawing.Point(92, 27)
        Me.ファイル名0.Margin = New System.Windows.Forms.Padding(2)
        Me.ファイル名0.Name = "ファイル名0"
        Me.ファイル名0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.ファイル名0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.ファイル名0, Me.ファイル名0, Me.ファイル名0, Me.ファイル名0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.ファイル名0.Size = New System.Drawing.Size(222, 18)
        Me.ファイル名0.TabIndex = 1
        Me.ファイル名0.TabStop = False
        Me.ファイル名0.Text = "あいうえおかきくけこさしすせそ"
        '
        '貸出件名
        '
        Me.貸出件名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.貸出件名.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.貸出件名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出件名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.貸出件名.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisEnd
        Me.貸出件名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出件名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.貸出件名.Location = New System.Drawing.Point(1, 24)
        Me.貸出件名.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.貸出件名.Name = "貸出件名"
        Me.貸出件名.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.貸出件名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.貸出件名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.貸出件名, Me.貸出件名, Me.貸出件名, Me.貸出件名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.貸出件名.Size = New System.Drawing.Size(223, 22)
        Me.貸出件名.TabIndex = 4
        Me.貸出件名.Text = "京都新聞"
        Me.貸出件名.Visible = False
        '
        '貸出日
        '
        Me.貸出日.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.貸出日.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.貸出日.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出日.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出日.Location = New System.Drawing.Point(225, 24)
        Me.貸出日.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.貸出日.Name = "貸出日"
        Me.貸出日.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.貸出日, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.貸出日, Me.貸出日, Me.貸出日, Me.貸出日}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.貸出日.Size = New System.Drawing.Size(125, 22)
        Me.貸出日.TabIndex = 5
        Me.貸出日.Text = "0000年00月00日"
        Me.貸出日.Visible = False
        '
        '返却日
        '
        Me.返却日.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.返却日.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.返却日.ContextMenuStrip = Me.ContextMenuStrip1
        Me.返却日.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.返却日.Location = New System.Drawing.Point(351, 24)
        Me.返却日.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.返却日.Name = "返却日"
        Me.返却日.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.返却日, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.返却日, Me.返却日, Me.返却日, Me.返却日}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.返却日.Size = New System.Drawing.Size(125, 22)
        Me.返却日.TabIndex = 6
        Me.返却日.Text = "0000年00月00日"
        Me.返却日.Visible = False
        '
        '返却済
        '
        Me.返却済.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.返却済.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.返却済.ContextMenuStrip = Me.ContextMenuStrip1
        Me.返却済.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.返却済.Location = New System.Drawing.Point(563, 24)
        Me.返却済.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.返却済.Name = "返却済"
        Me.返却済.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.返却済, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.返却済, Me.返却済, Me.返却済, Me.返却済}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.返却済.Size = New System.Drawing.Size(60, 22)
        Me.返却済.TabIndex = 7
        Me.返却済.Text = "済"
        Me.返却済.Visible = False
        '
        'GcTextBox2
        '
        Me.GcTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GcTextBox2.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcTextBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox2.Location = New System.Drawing.Point(7, 2)
        Me.GcTextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox2.MaxLength = 40
        Me.GcTextBox2.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.GcTextBox2.Name = "GcTextBox2"
        Me.GcTextBox2.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.GcTextBox2, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.GcTextBox2, Me.GcTextBox2, Me.GcTextBox2, Me.GcTextBox2}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.GcTextBox2.Size = New System.Drawing.Size(150, 24)
        Me.GcTextBox2.TabIndex = 0
        Me.GcTextBox2.TabStop = False
        Me.GcTextBox2.Text = "貸出記録はありません"
        '
        '媒体種類
        '
        Me.媒体種類.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.媒体種類.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.媒体種類.ContextMenuStrip = Me.ContextMenuStrip1
        Me.媒体種類.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.媒体種類.Location = New System.Drawing.Point(477, 24)
        Me.媒体種類.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.媒体種類.Name = "媒体種類"
        Me.媒体種類.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.媒体種類, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.媒体種類, Me.媒体種類, Me.媒体種類, Me.媒体種類}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.媒体種類.Size = New System.Drawing.Size(85, 22)
        Me.媒体種類.TabIndex = 9
        Me.媒体種類.Text = "ネガフィルム"
        Me.媒体種類.Visible = False
        '
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.flpRow4)
        Me.pnlOuter.Controls.Add(Me.flpRow3)
        Me.pnlOuter.Controls.Add(Me.flpRow2)
        Me.pnlOuter.Controls.Add(Me.pnlRow1)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(760, 1070)
        Me.pnlOuter.TabIndex = 0
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.btn閉じるF)
        Me.pnlFooter.Controls.Add(Me.ShapeContainer2)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Location = New System.Drawing.Point(0, 1017)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 65)
        Me.pnlFooter.TabIndex = 5
        '
        'btn閉じるF
        '
        Me.btn閉じるF.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じるF.Location = New System.Drawing.Point(630, 20)
        Me.btn閉じるF.Name = "btn閉じるF"
        Me.btn閉じるF.Size = New System.Drawing.Size(120, 32)
        Me.btn閉じるF.TabIndex = 1
        Me.btn閉じるF.Text = "閉じる(&C)"
        Me.btn閉じるF.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(760, 65)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape2.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 5
        Me.LineShape2.X2 = 750
        Me.LineShape2.Y1 = 10
        Me.LineShape2.Y2 = 10
        '
        'flpRow4
        '
        Me.flpRow4.AutoSize = True
        Me.flpRow4.Controls.Add(Me.lbl貸出記録)
        Me.flpRow4.Controls.Add(Me.pnl貸出記録未登録)
        Me.flpRow4.Controls.Add(Me.flp貸出記録)
        Me.flpRow4.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow4.Location = New System.Drawing.Point(0, 938)
        Me.flpRow4.Name = "flpRow4"
        Me.flpRow4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.flpRow4.Size = New System.Drawing.Size(760, 79)
        Me.flpRow4.TabIndex = 4
        '
        'lbl貸出記録
        '
        Me.lbl貸出記録.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出記録.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出記録.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出記録.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl貸出記録.Location = New System.Drawing.Point(6, 2)
        Me.lbl貸出記録.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出記録.Name = "lbl貸出記録"
        Me.lbl貸出記録.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出記録.TabIndex = 0
        Me.lbl貸出記録.Text = "貸出記録"
        Me.lbl貸出記録.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出記録.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'pnl貸出記録未登録
        '
        Me.pnl貸出記録未登録.Controls.Add(Me.GcTextBox2)
        Me.pnl貸出記録未登録.Location = New System.Drawing.Point(108, 0)
        Me.pnl貸出記録未登録.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl貸出記録未登録.Name = "pnl貸出記録未登録"
        Me.pnl貸出記録未登録.Size = New System.Drawing.Size(170, 28)
        Me.pnl貸出記録未登録.TabIndex = 1
        Me.pnl貸出記録未登録.Visible = False
        '
        'flp貸出記録
        '
        Me.flp貸出記録.AutoScroll = True
        Me.flp貸出記録.BackColor = System.Drawing.Color.LightGray
        Me.flp貸出記録.Controls.Add(Me.Label1)
        Me.flp貸出記録.Controls.Add(Me.Label2)
        Me.flp貸出記録.Controls.Add(Me.Label3)
        Me.flp貸出記録.Controls.Add(Me.Label4)
        Me.flp貸出記録.Controls.Add(Me.Label5)
        Me.flp貸出記録.Controls.Add(Me.貸出件名)
        Me.flp貸出記録.Controls.Add(Me.貸出日)
        Me.flp貸出記録.Controls.Add(Me.返却日)
        Me.flp貸出記録.Controls.Add(Me.媒体種類)
        Me.flp貸出記録.Controls.Add(Me.返却済)
        Me.flp貸出記録.Location = New System.Drawing.Point(6, 30)
        Me.flp貸出記録.Margin = New System.Windows.Forms.Padding(2)
        Me.flp貸出記録.Name = "flp貸出記録"
        Me.flp貸出記録.Size = New System.Drawing.Size(640, 47)
        Me.flp貸出記録.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "貸出件名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(225, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "貸出日"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(351, 1)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "返却日"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(477, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 22)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "媒体種類"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(563, 1)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 22)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "返却済"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'flpRow3
        '
        Me.flpRow3.AutoSize = True
        Me.flpRow3.Controls.Add(Me.lbl国時代)
        Me.flpRow3.Controls.Add(Me.国時代)
        Me.flpRow3.Controls.Add(Me.lbl製作年月)
        Me.flpRow3.Controls.Add(Me.製作年月)
        Me.flpRow3.Controls.Add(Me.lbl製作年代)
        Me.flpRow3.Controls.Add(Me.製作年代)
        Me.flpRow3.Controls.Add(Me.lbl材質技法)
        Me.flpRow3.Controls.Add(Me.材質技法)
        Me.flpRow3.Controls.Add(Me.lblサイズ)
        Me.flpRow3.Controls.Add(Me.サイズ)
        Me.flpRow3.Controls.Add(Me.lbl員数)
        Me.flpRow3.Controls.Add(Me.員数)
        Me.flpRow3.Controls.Add(Me.lbl付属物)
        Me.flpRow3.Controls.Add(Me.付属物)
        Me.flpRow3.Controls.Add(Me.lbl讃銘遺文)
        Me.flpRow3.Controls.Add(Me.讃銘遺文)
        Me.flpRow3.Controls.Add(Me.lbl解説和文)
        Me.flpRow3.Controls.Add(Me.解説和文)
        Me.flpRow3.Controls.Add(Me.lbl解説英文)
        Me.flpRow3.Controls.Add(Me.解説英文)
        Me.flpRow3.Controls.Add(Me.lbl展示キャプション和文)
        Me.flpRow3.Controls.Add(Me.展示キャプション和文)
        Me.flpRow3.Controls.Add(Me.lbl展示キャプション英文)
        Me.flpRow3.Controls.Add(Me.展示キャプション英文)
        Me.flpRow3.Controls.Add(Me.lbl宝物備考)
        Me.flpRow3.Controls.Add(Me.宝物備考)
        Me.flpRow3.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow3.Location = New System.Drawing.Point(0, 566)
        Me.flpRow3.Name = "flpRow3"
        Me.flpRow3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow3.Size = New System.Drawing.Size(760, 372)
        Me.flpRow3.TabIndex = 3
        '
        'lbl国時代
        '
        Me.lbl国時代.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl国時代.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl国時代.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl国時代.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl国時代.Location = New System.Drawing.Point(6, 2)
        Me.lbl国時代.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl国時代.Name = "lbl国時代"
        Me.lbl国時代.Size = New System.Drawing.Size(100, 24)
        Me.lbl国時代.TabIndex = 0
        Me.lbl国時代.Text = "国・時代"
        Me.lbl国時代.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl国時代.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl製作年月
        '
        Me.lbl製作年月.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl製作年月.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl製作年月.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl製作年月.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl製作年月.Location = New System.Drawing.Point(6, 30)
        Me.lbl製作年月.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl製作年月.Name = "lbl製作年月"
        Me.lbl製作年月.Size = New System.Drawing.Size(100, 24)
        Me.lbl製作年月.TabIndex = 2
        Me.lbl製作年月.Text = "製作年月"
        Me.lbl製作年月.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl製作年月.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl製作年代
        '
        Me.lbl製作年代.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl製作年代.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl製作年代.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl製作年代.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl製作年代.Location = New System.Drawing.Point(6, 58)
        Me.lbl製作年代.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl製作年代.Name = "lbl製作年代"
        Me.lbl製作年代.Size = New System.Drawing.Size(100, 24)
        Me.lbl製作年代.TabIndex = 4
        Me.lbl製作年代.Text = "製作年代"
        Me.lbl製作年代.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl製作年代.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl材質技法
        '
        Me.lbl材質技法.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl材質技法.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl材質技法.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl材質技法.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl材質技法.Location = New System.Drawing.Point(6, 86)
        Me.lbl材質技法.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl材質技法.Name = "lbl材質技法"
        Me.lbl材質技法.Size = New System.Drawing.Size(100, 24)
        Me.lbl材質技法.TabIndex = 6
        Me.lbl材質技法.Text = "材質・技法"
        Me.lbl材質技法.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl材質技法.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lblサイズ
        '
        Me.lblサイズ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblサイズ.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lblサイズ.Location = New System.Drawing.Point(6, 114)
        Me.lblサイズ.Margin = New System.Windows.Forms.Padding(2)
        Me.lblサイズ.Name = "lblサイズ"
        Me.lblサイズ.Size = New System.Drawing.Size(100, 24)
        Me.lblサイズ.TabIndex = 8
        Me.lblサイズ.Text = "サイズ"
        Me.lblサイズ.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lblサイズ.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl員数
        '
        Me.lbl員数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl員数.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl員数.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl員数.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl員数.Location = New System.Drawing.Point(6, 142)
        Me.lbl員数.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl員数.Name = "lbl員数"
        Me.lbl員数.Size = New System.Drawing.Size(100, 24)
        Me.lbl員数.TabIndex = 10
        Me.lbl員数.Text = "員数"
        Me.lbl員数.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl員数.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl付属物
        '
        Me.lbl付属物.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl付属物.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl付属物.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl付属物.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl付属物.Location = New System.Drawing.Point(6, 170)
        Me.lbl付属物.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl付属物.Name = "lbl付属物"
        Me.lbl付属物.Size = New System.Drawing.Size(100, 24)
        Me.lbl付属物.TabIndex = 12
        Me.lbl付属物.Text = "付属物"
        Me.lbl付属物.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl付属物.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl讃銘遺文
        '
        Me.lbl讃銘遺文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl讃銘遺文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl讃銘遺文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl讃銘遺文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl讃銘遺文.Location = New System.Drawing.Point(6, 198)
        Me.lbl讃銘遺文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl讃銘遺文.Name = "lbl讃銘遺文"
        Me.lbl讃銘遺文.Size = New System.Drawing.Size(100, 24)
        Me.lbl讃銘遺文.TabIndex = 14
        Me.lbl讃銘遺文.Text = "讃・銘・遺文"
        Me.lbl讃銘遺文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl讃銘遺文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl解説和文
        '
        Me.lbl解説和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl解説和文.Location = New System.Drawing.Point(6, 226)
        Me.lbl解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説和文.Name = "lbl解説和文"
        Me.lbl解説和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説和文.TabIndex = 16
        Me.lbl解説和文.Text = "解説 和文"
        Me.lbl解説和文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl解説和文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl解説英文
        '
        Me.lbl解説英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl解説英文.Location = New System.Drawing.Point(6, 254)
        Me.lbl解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説英文.Name = "lbl解説英文"
        Me.lbl解説英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説英文.TabIndex = 18
        Me.lbl解説英文.Text = "解説 英文"
        Me.lbl解説英文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl解説英文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl展示キャプション和文
        '
        Me.lbl展示キャプション和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl展示キャプション和文.Location = New System.Drawing.Point(6, 282)
        Me.lbl展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション和文.Name = "lbl展示キャプション和文"
        Me.lbl展示キャプション和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション和文.TabIndex = 20
        Me.lbl展示キャプション和文.Text = "展示文 和文"
        Me.lbl展示キャプション和文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl展示キャプション和文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl展示キャプション英文
        '
        Me.lbl展示キャプション英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl展示キャプション英文.Location = New System.Drawing.Point(6, 310)
        Me.lbl展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション英文.Name = "lbl展示キャプション英文"
        Me.lbl展示キャプション英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション英文.TabIndex = 22
        Me.lbl展示キャプション英文.Text = "展示文 英文"
        Me.lbl展示キャプション英文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl展示キャプション英文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl宝物備考
        '
        Me.lbl宝物備考.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl宝物備考.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl宝物備考.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl宝物備考.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl宝物備考.Location = New System.Drawing.Point(6, 338)
        Me.lbl宝物備考.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl宝物備考.Name = "lbl宝物備考"
        Me.lbl宝物備考.Size = New System.Drawing.Size(100, 24)
        Me.lbl宝物備考.TabIndex = 24
        Me.lbl宝物備考.Text = "備考"
        Me.lbl宝物備考.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl宝物備考.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'flpRow2
        '
        Me.flpRow2.AutoSize = True
        Me.flpRow2.Controls.Add(Me.lblファイル)
        Me.flpRow2.Controls.Add(Me.flpRow2A)
        Me.flpRow2.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow2.Location = New System.Drawing.Point(0, 476)
        Me.flpRow2.Name = "flpRow2"
        Me.flpRow2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow2.Size = New System.Drawing.Size(760, 90)
        Me.flpRow2.TabIndex = 2
        '
        'lblファイル
        '
        Me.lblファイル.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblファイル.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblファイル.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblファイル.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lblファイル.Location = New System.Drawing.Point(6, 2)
        Me.lblファイル.Margin = New System.Windows.Forms.Padding(2)
        Me.lblファイル.Name = "lblファイル"
        Me.lblファイル.Size = New System.Drawing.Size(100, 78)
        Me.lblファイル.TabIndex = 1
        Me.lblファイル.Text = "ファイル"
        Me.lblファイル.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lblファイル.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'flpRow2A
        '
        Me.flpRow2A.Controls.Add(Me.pnlファイル未登録)
        Me.flpRow2A.Controls.Add(Me.pnlファイル0)
        Me.flpRow2A.Location = New System.Drawing.Point(108, 0)
        Me.flpRow2A.Margin = New System.Windows.Forms.Padding(0)
        Me.flpRow2A.Name = "flpRow2A"
        Me.flpRow2A.Size = New System.Drawing.Size(645, 80)
        Me.flpRow2A.TabIndex = 2
        '
        'pnlファイル未登録
        '
        Me.pnlファイル未登録.Controls.Add(Me.GcTextBox1)
        Me.pnlファイル未登録.Location = New System.Drawing.Point(0, 0)
        Me.pnlファイル未登録.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlファイル未登録.Name = "pnlファイル未登録"
        Me.pnlファイル未登録.Size = New System.Drawing.Size(220, 80)
        Me.pnlファイル未登録.TabIndex = 0
        '
        'pnlファイル0
        '
        Me.pnlファイル0.Controls.Add(Me.ファイル名0)
        Me.pnlファイル0.Controls.Add(Me.ファイルピクセル0)
        Me.pnlファイル0.Controls.Add(Me.ファイルサイズ0)
        Me.pnlファイル0.Controls.Add(Me.コメント0)
        Me.pnlファイル0.Controls.Add(Me.ファイル画像0)
        Me.pnlファイル0.Location = New System.Drawing.Point(220, 0)
        Me.pnlファイル0.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlファイル0.Name = "pnlファイル0"
        Me.pnlファイル0.Size = New System.Drawing.Size(320, 80)
        Me.pnlファイル0.TabIndex = 0
        Me.pnlファイル0.Visible = False
        '
        'ファイル画像0
        '
        Me.ファイル画像0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ファイル画像0.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ファイル画像0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ファイル画像0.Location = New System.Drawing.Point(4, 4)
        Me.ファイル画像0.Name = "ファイル画像0"
        Me.ファイル画像0.Size = New System.Drawing.Size(72, 72)
        Me.ファイル画像0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ファイル画像0.TabIndex = 190
        Me.ファイル画像0.TabStop = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiファイルを開く, Me.tsmiクリップボードへコピー, Me.tsmi名前を付けて保存, Me.tsmiプロパティを表示})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(227, 92)
        '
        'tsmiファイルを開く
        '
        Me.tsmiファイルを開く.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tsmiファイルを開く.Name = "tsmiファイルを開く"
        Me.tsmiファイルを開く.Size = New System.Drawing.Size(226, 22)
        Me.tsmiファイルを開く.Text = "ファイルを開く(&O)"
        '
        'tsmiクリップボードへコピー
        '
        Me.tsmiクリップボードへコピー.Name = "tsmiクリップボードへコピー"
        Me.tsmiクリップボードへコピー.Size = New System.Drawing.Size(226, 22)
        Me.tsmiクリップボードへコピー.Text = "クリップボードへコピー(&C)"
        '
        'tsmi名前を付けて保存
        '
        Me.tsmi名前を付けて保存.Name = "tsmi名前を付けて保存"
        Me.tsmi名前を付けて保存.Size = New System.Drawing.Size(226, 22)
        Me.tsmi名前を付けて保存.Text = "名前を付けて保存(&S)"
        '
        'tsmiプロパティを表示
        '
        Me.tsmiプロパティを表示.Name = "tsmiプロパティを表示"
        Me.tsmiプロパティを表示.Size = New System.Drawing.Size(226, 22)
        Me.tsmiプロパティを表示.Text = "プロパティを表示(&R)"
        '
        'pnlRow1
        '
        Me.pnlRow1.AutoSize = True
        Me.pnlRow1.Controls.Add(Me.作品画像)
        Me.pnlRow1.Controls.Add(Me.btn削除)
        Me.pnlRow1.Controls.Add(Me.btn編集)
        Me.pnlRow1.Controls.Add(Me.btn印刷)
        Me.pnlRow1.Controls.Add(Me.pnlRow1A)
        Me.pnlRow1.Controls.Add(Me.ShapeContainer1)
        Me.pnlRow1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRow1.Location = New System.Drawing.Point(0, 65)
        Me.pnlRow1.Name = "pnlRow1"
        Me.pnlRow1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.pnlRow1.Size = New System.Drawing.Size(760, 411)
        Me.pnlRow1.TabIndex = 1
        '
        '作品画像
        '
        Me.作品画像.ContextMenuStrip = Me.ContextMenuStrip2
        Me.作品画像.Cursor = System.Windows.Forms.Cursors.Hand
        Me.作品画像.Location = New System.Drawing.Point(545, 7)
        Me.作品画像.Name = "作品画像"
        Me.作品画像.Size = New System.Drawing.Size(180, 180)
        Me.作品画像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.作品画像.TabIndex = 195
        Me.作品画像.TabStop = False
        '
        'btn削除
        '
        Me.btn削除.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn削除.ForeColor = System.Drawing.Color.Brown
        Me.btn削除.Location = New System.Drawing.Point(555, 279)
        Me.btn削除.Name = "btn削除"
        Me.btn削除.Size = New System.Drawing.Size(161, 32)
        Me.btn削除.TabIndex = 2
        Me.btn削除.Text = "削除"
        Me.btn削除.UseVisualStyleBackColor = True
        '
        'btn編集
        '
        Me.btn編集.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn編集.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn編集.Location = New System.Drawing.Point(555, 203)
        Me.btn編集.Name = "btn編集"
        Me.btn編集.Size = New System.Drawing.Size(161, 32)
        Me.btn編集.TabIndex = 0
        Me.btn編集.Text = "編集"
        Me.btn編集.UseVisualStyleBackColor = True
        '
        'btn印刷
        '
        Me.btn印刷.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn印刷.Location = New System.Drawing.Point(555, 241)
        Me.btn印刷.Name = "btn印刷"
        Me.btn印刷.Size = New System.Drawing.Size(161, 32)
        Me.btn印刷.TabIndex = 1
        Me.btn印刷.Text = "印刷"
        Me.btn印刷.UseVisualStyleBackColor = True
        '
        'pnlRow1A
        '
        Me.pnlRow1A.Controls.Add(Me.flpRow1C)
        Me.pnlRow1A.Controls.Add(Me.flpRow1B)
        Me.pnlRow1A.Controls.Add(Me.flpRow1A)
        Me.pnlRow1A.Location = New System.Drawing.Point(0, 0)
        Me.pnlRow1A.Name = "pnlRow1A"
        Me.pnlRow1A.Size = New System.Drawing.Size(520, 400)
        Me.pnlRow1A.TabIndex = 2
        '
        'flpRow1C
        '
        Me.flpRow1C.AutoSize = True
        Me.flpRow1C.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow1C.Controls.Add(Me.lbl文化財指定名)
        Me.flpRow1C.Controls.Add(Me.文化財指定名)
        Me.flpRow1C.Controls.Add(Me.lbl文化財指定行政)
        Me.flpRow1C.Controls.Add(Me.文化財指定行政)
        Me.flpRow1C.Controls.Add(Me.lbl文化財指定番号)
        Me.flpRow1C.Controls.Add(Me.文化財指定番号)
        Me.flpRow1C.Controls.Add(Me.lbl文化財指定年月日)
        Me.flpRow1C.Controls.Add(Me.文化財指定年月日)
        Me.flpRow1C.Controls.Add(Me.lbl所蔵者名)
        Me.flpRow1C.Controls.Add(Me.所蔵者名)
        Me.flpRow1C.Controls.Add(Me.lbl委託先名)
        Me.flpRow1C.Controls.Add(Me.委託先名)
        Me.flpRow1C.Controls.Add(Me.lbl貸出用写真)
        Me.flpRow1C.Controls.Add(Me.貸出用写真ネガフィルムYN)
        Me.flpRow1C.Controls.Add(Me.貸出用写真スライドYN)
        Me.flpRow1C.Controls.Add(Me.貸出用写真電子データYN)
        Me.flpRow1C.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow1C.Location = New System.Drawing.Point(0, 196)
        Me.flpRow1C.Name = "flpRow1C"
        Me.flpRow1C.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.flpRow1C.Size = New System.Drawing.Size(520, 196)
        Me.flpRow1C.TabIndex = 2
        '
        'lbl文化財指定名
        '
        Me.lbl文化財指定名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl文化財指定名.Location = New System.Drawing.Point(6, 2)
        Me.lbl文化財指定名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定名.Name = "lbl文化財指定名"
        Me.lbl文化財指定名.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定名.TabIndex = 0
        Me.lbl文化財指定名.Text = "文化財指定"
        Me.lbl文化財指定名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl文化財指定行政
        '
        Me.lbl文化財指定行政.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定行政.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定行政.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定行政.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl文化財指定行政.Location = New System.Drawing.Point(6, 30)
        Me.lbl文化財指定行政.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定行政.Name = "lbl文化財指定行政"
        Me.lbl文化財指定行政.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定行政.TabIndex = 2
        Me.lbl文化財指定行政.Text = "指定行政"
        Me.lbl文化財指定行政.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定行政.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl文化財指定年月日
        '
        Me.lbl文化財指定年月日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定年月日.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定年月日.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl文化財指定年月日.Location = New System.Drawing.Point(6, 86)
        Me.lbl文化財指定年月日.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定年月日.Name = "lbl文化財指定年月日"
        Me.lbl文化財指定年月日.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定年月日.TabIndex = 6
        Me.lbl文化財指定年月日.Text = "指定年月日"
        Me.lbl文化財指定年月日.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定年月日.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl所蔵者名
        '
        Me.lbl所蔵者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl所蔵者名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl所蔵者名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl所蔵者名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl所蔵者名.Location = New System.Drawing.Point(6, 114)
        Me.lbl所蔵者名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl所蔵者名.Name = "lbl所蔵者名"
        Me.lbl所蔵者名.Size = New System.Drawing.Size(100, 24)
        Me.lbl所蔵者名.TabIndex = 8
        Me.lbl所蔵者名.Text = "所蔵者"
        Me.lbl所蔵者名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl所蔵者名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl委託先名
        '
        Me.lbl委託先名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託先名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託先名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl委託先名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl委託先名.Location = New System.Drawing.Point(6, 142)
        Me.lbl委託先名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl委託先名.Name = "lbl委託先名"
        Me.lbl委託先名.Size = New System.Drawing.Size(100, 24)
        Me.lbl委託先名.TabIndex = 10
        Me.lbl委託先名.Text = "委託先"
        Me.lbl委託先名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl委託先名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl貸出用写真
        '
        Me.lbl貸出用写真.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出用写真.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出用写真.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出用写真.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl貸出用写真.Location = New System.Drawing.Point(6, 170)
        Me.lbl貸出用写真.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出用写真.Name = "lbl貸出用写真"
        Me.lbl貸出用写真.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出用写真.TabIndex = 12
        Me.lbl貸出用写真.Text = "貸出用写真"
        Me.lbl貸出用写真.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出用写真.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '貸出用写真ネガフィルムYN
        '
        Me.貸出用写真ネガフィルムYN.AutoCheck = False
        Me.貸出用写真ネガフィルムYN.AutoSize = True
        Me.貸出用写真ネガフィルムYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出用写真ネガフィルムYN.Location = New System.Drawing.Point(113, 173)
        Me.貸出用写真ネガフィルムYN.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.貸出用写真ネガフィルムYN.Name = "貸出用写真ネガフィルムYN"
        Me.貸出用写真ネガフィルムYN.Size = New System.Drawing.Size(95, 18)
        Me.貸出用写真ネガフィルムYN.TabIndex = 13
        Me.貸出用写真ネガフィルムYN.Text = "ネガフィルム"
        Me.貸出用写真ネガフィルムYN.UseVisualStyleBackColor = True
        '
        '貸出用写真スライドYN
        '
        Me.貸出用写真スライドYN.AutoCheck = False
        Me.貸出用写真スライドYN.AutoSize = True
        Me.貸出用写真スライドYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出用写真スライドYN.Location = New System.Drawing.Point(243, 173)
        Me.貸出用写真スライドYN.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.貸出用写真スライドYN.Name = "貸出用写真スライドYN"
        Me.貸出用写真スライドYN.Size = New System.Drawing.Size(72, 18)
        Me.貸出用写真スライドYN.TabIndex = 14
        Me.貸出用写真スライドYN.Text = "スライド"
        Me.貸出用写真スライドYN.UseVisualStyleBackColor = True
        '
        '貸出用写真電子データYN
        '
        Me.貸出用写真電子データYN.AutoCheck = False
        Me.貸出用写真電子データYN.AutoSize = True
        Me.貸出用写真電子データYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出用写真電子データYN.Location = New System.Drawing.Point(350, 173)
        Me.貸出用写真電子データYN.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.貸出用写真電子データYN.Name = "貸出用写真電子データYN"
        Me.貸出用写真電子データYN.Size = New System.Drawing.Size(93, 18)
        Me.貸出用写真電子データYN.TabIndex = 15
        Me.貸出用写真電子データYN.Text = "電子データ"
        Me.貸出用写真電子データYN.UseVisualStyleBackColor = True
        '
        'flpRow1B
        '
        Me.flpRow1B.AutoSize = True
        Me.flpRow1B.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow1B.Controls.Add(Me.lbl作者)
        Me.flpRow1B.Controls.Add(Me.flpRow1BA)
        Me.flpRow1B.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow1B.Location = New System.Drawing.Point(0, 148)
        Me.flpRow1B.Name = "flpRow1B"
        Me.flpRow1B.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow1B.Size = New System.Drawing.Size(520, 48)
        Me.flpRow1B.TabIndex = 1
        '
        'lbl作者
        '
        Me.lbl作者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作者.Location = New System.Drawing.Point(6, 2)
        Me.lbl作者.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者.Name = "lbl作者"
        Me.lbl作者.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者.TabIndex = 0
        Me.lbl作者.Text = "作者"
        Me.lbl作者.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作者.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'flpRow1BA
        '
        Me.flpRow1BA.Controls.Add(Me.作者名0)
        Me.flpRow1BA.Controls.Add(Me.作者役割0)
        Me.flpRow1BA.Location = New System.Drawing.Point(108, 0)
        Me.flpRow1BA.Margin = New System.Windows.Forms.Padding(0)
        Me.flpRow1BA.Name = "flpRow1BA"
        Me.flpRow1BA.Size = New System.Drawing.Size(300, 40)
        Me.flpRow1BA.TabIndex = 3
        '
        'flpRow1A
        '
        Me.flpRow1A.AutoSize = True
        Me.flpRow1A.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow1A.Controls.Add(Me.lbl整理番号)
        Me.flpRow1A.Controls.Add(Me.整理番号)
        Me.flpRow1A.Controls.Add(Me.lbl作品分類)
        Me.flpRow1A.Controls.Add(Me.作品分類)
        Me.flpRow1A.Controls.Add(Me.lbl作品名)
        Me.flpRow1A.Controls.Add(Me.作品名)
        Me.flpRow1A.Controls.Add(Me.lbl作品名かな)
        Me.flpRow1A.Controls.Add(Me.作品名かな)
        Me.flpRow1A.Controls.Add(Me.lbl作品名英語)
        Me.flpRow1A.Controls.Add(Me.作品名英語)
        Me.flpRow1A.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow1A.Location = New System.Drawing.Point(0, 0)
        Me.flpRow1A.Name = "flpRow1A"
        Me.flpRow1A.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow1A.Size = New System.Drawing.Size(520, 148)
        Me.flpRow1A.TabIndex = 0
        '
        'lbl整理番号
        '
        Me.lbl整理番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl整理番号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl整理番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl整理番号.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl整理番号.Location = New System.Drawing.Point(6, 2)
        Me.lbl整理番号.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl整理番号.Name = "lbl整理番号"
        Me.lbl整理番号.Size = New System.Drawing.Size(100, 24)
        Me.lbl整理番号.TabIndex = 0
        Me.lbl整理番号.Text = "整理番号"
        Me.lbl整理番号.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl整理番号.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl作品分類
        '
        Me.lbl作品分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品分類.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品分類.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品分類.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作品分類.Location = New System.Drawing.Point(6, 30)
        Me.lbl作品分類.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品分類.Name = "lbl作品分類"
        Me.lbl作品分類.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品分類.TabIndex = 2
        Me.lbl作品分類.Text = "作品分類"
        Me.lbl作品分類.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品分類.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl作品名
        '
        Me.lbl作品名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作品名.Location = New System.Drawing.Point(6, 58)
        Me.lbl作品名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名.Name = "lbl作品名"
        Me.lbl作品名.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名.TabIndex = 4
        Me.lbl作品名.Text = "作品名"
        Me.lbl作品名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl作品名かな
        '
        Me.lbl作品名かな.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名かな.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名かな.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名かな.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作品名かな.Location = New System.Drawing.Point(6, 86)
        Me.lbl作品名かな.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名かな.Name = "lbl作品名かな"
        Me.lbl作品名かな.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名かな.TabIndex = 6
        Me.lbl作品名かな.Text = "ふりがな"
        Me.lbl作品名かな.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名かな.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'lbl作品名英語
        '
        Me.lbl作品名英語.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名英語.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名英語.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名英語.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作品名英語.Location = New System.Drawing.Point(6, 114)
        Me.lbl作品名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名英語.Name = "lbl作品名英語"
        Me.lbl作品名英語.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名英語.TabIndex = 8
        Me.lbl作品名英語.Text = "英語名"
        Me.lbl作品名英語.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名英語.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(760, 403)
        Me.ShapeContainer1.TabIndex = 3
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(540, 2)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(189, 189)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.btn閉じるH)
        Me.pnlHeader.Controls.Add(Me.pnlTitle)
        Me.pnlHeader.Controls.Add(Me.ShapeContainer3)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(760, 65)
        Me.pnlHeader.TabIndex = 0
        '
        'btn閉じるH
        '
        Me.btn閉じるH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じるH.Location = New System.Drawing.Point(630, 15)
        Me.btn閉じるH.Name = "btn閉じるH"
        Me.btn閉じるH.Size = New System.Drawing.Size(120, 32)
        Me.btn閉じるH.TabIndex = 2
        Me.btn閉じるH.Text = "閉じる(&C)"
        Me.btn閉じるH.UseVisualStyleBackColor = True
        '
        'pnlTitle
        '
        Me.pnlTitle.BackgroundImage = CType(resources.GetObject("pnlTitle.BackgroundImage"), System.Drawing.Image)
        Me.pnlTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 10)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(600, 40)
        Me.pnlTitle.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(221, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "宝 物 詳 細 情 報"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(760, 65)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 5
        Me.LineShape1.X2 = 750
        Me.LineShape1.Y1 = 55
        Me.LineShape1.Y2 = 55
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        Me.HelpProvider1.Tag = ""
        '
        'lbl文化財指定番号
        '
        Me.lbl文化財指定番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定番号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定番号.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.DarkToLight, GrapeCity.Win.Common.GradientDirection.Vertical, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl文化財指定番号.Location = New System.Drawing.Point(6, 58)
        Me.lbl文化財指定番号.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定番号.Name = "lbl文化財指定番号"
        Me.lbl文化財指定番号.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定番号.TabIndex = 4
        Me.lbl文化財指定番号.Text = "指定番号"
        Me.lbl文化財指定番号.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定番号.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '文化財指定番号
        '
        Me.文化財指定番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定番号.ContextMenuStrip = Me.ContextMenuStrip1
        Me.文化財指定番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定番号.Location = New System.Drawing.Point(110, 58)
        Me.文化財指定番号.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定番号.Name = "文化財指定番号"
        Me.文化財指定番号.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.文化財指定番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定番号, Me.文化財指定番号, Me.文化財指定番号, Me.文化財指定番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定番号.Size = New System.Drawing.Size(400, 24)
        Me.文化財指定番号.TabIndex = 5
        '
        'f121_宝物参照
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 1044)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "121")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "f121_宝物参照"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "宝物詳細情報"
        CType(Me.国時代, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.製作年月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.製作年代, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.材質技法, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.サイズ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.員数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.付属物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.讃銘遺文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.解説和文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.解説英文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展示キャプション和文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展示キャプション英文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.宝物備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定行政, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.所蔵者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.委託先名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者役割0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.整理番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品分類, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名かな, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名英語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.コメント0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ファイルピクセル0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ファイルサイズ0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ファイル名0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出件名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.返却日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.返却済, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.媒体種類, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlOuter.PerformLayout()
        Me.pnlFooter.ResumeLayout(False)
        Me.flpRow4.ResumeLayout(False)
        Me.pnl貸出記録未登録.ResumeLayout(False)
        Me.flp貸出記録.ResumeLayout(False)
        Me.flpRow3.ResumeLayout(False)
        Me.flpRow2.ResumeLayout(False)
        Me.flpRow2A.ResumeLayout(False)
        Me.pnlファイル未登録.ResumeLayout(False)
        Me.pnlファイル0.ResumeLayout(False)
        CType(Me.ファイル画像0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.pnlRow1.ResumeLayout(False)
        CType(Me.作品画像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRow1A.ResumeLayout(False)
        Me.pnlRow1A.PerformLayout()
        Me.flpRow1C.ResumeLayout(False)
        Me.flpRow1C.PerformLayout()
        Me.flpRow1B.ResumeLayout(False)
        Me.flpRow1BA.ResumeLayout(False)
        Me.flpRow1A.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.文化財指定番号, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
