<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f221_作者参照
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f221_作者参照))
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.解説和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiコピー = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiすべて選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiGoogleで検索 = New System.Windows.Forms.ToolStripMenuItem()
        Me.解説英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.展示キャプション和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.展示キャプション英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者名かな = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者名英語 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.生没年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.btn閉じるF = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape２ = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.flpRow3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl解説和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl解説英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl展示キャプション和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl展示キャプション英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.pnlRow1 = New System.Windows.Forms.Panel()
        Me.lbl生没年 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作者名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作者名かな = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作者名英語 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn削除 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn編集 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn印刷 = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.btn閉じるH = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.解説和文, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.解説英文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展示キャプション和文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展示キャプション英文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名かな, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名英語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.生没年, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOuter.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.flpRow3.SuspendLayout()
        Me.pnlRow1.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        '解説和文
        '
        Me.解説和文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.解説和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説和文.LineSpace = 2
        Me.解説和文.Location = New System.Drawing.Point(110, 2)
        Me.解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説和文.Multiline = True
        Me.解説和文.Name = "解説和文"
        Me.解説和文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.解説和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.解説和文, Me.解説和文, Me.解説和文, Me.解説和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説和文.Size = New System.Drawing.Size(640, 24)
        Me.解説和文.TabIndex = 1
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
        '解説英文
        '
        Me.解説英文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.解説英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説英文.LineSpace = 2
        Me.解説英文.Location = New System.Drawing.Point(110, 30)
        Me.解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説英文.Multiline = True
        Me.解説英文.Name = "解説英文"
        Me.解説英文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.解説英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.解説英文, Me.解説英文, Me.解説英文, Me.解説英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説英文.Size = New System.Drawing.Size(640, 24)
        Me.解説英文.TabIndex = 3
        '
        '展示キャプション和文
        '
        Me.展示キャプション和文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション和文.LineSpace = 2
        Me.展示キャプション和文.Location = New System.Drawing.Point(110, 58)
        Me.展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション和文.Multiline = True
        Me.展示キャプション和文.Name = "展示キャプション和文"
        Me.展示キャプション和文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション和文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション和文.TabIndex = 5
        '
        '展示キャプション英文
        '
        Me.展示キャプション英文.ContextMenuStrip = Me.ContextMenuStrip1
        Me.展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション英文.LineSpace = 2
        Me.展示キャプション英文.Location = New System.Drawing.Point(110, 86)
        Me.展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション英文.Multiline = True
        Me.展示キャプション英文.Name = "展示キャプション英文"
        Me.展示キャプション英文.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション英文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション英文.TabIndex = 7
        '
        '作者名
        '
        Me.作者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名.Location = New System.Drawing.Point(110, 2)
        Me.作者名.Margin = New System.Windows.Forms.Padding(2)
        Me.作者名.MaxLength = 60
        Me.作者名.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.作者名.Name = "作者名"
        Me.作者名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.作者名, Me.作者名, Me.作者名, Me.作者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名.Size = New System.Drawing.Size(400, 24)
        Me.作者名.TabIndex = 4
        '
        '作者名かな
        '
        Me.作者名かな.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名かな.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名かな.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名かな.Location = New System.Drawing.Point(110, 30)
        Me.作者名かな.Margin = New System.Windows.Forms.Padding(2)
        Me.作者名かな.Name = "作者名かな"
        Me.作者名かな.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名かな, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.作者名かな, Me.作者名かな, Me.作者名かな, Me.作者名かな}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名かな.Size = New System.Drawing.Size(400, 24)
        Me.作者名かな.TabIndex = 6
        '
        '作者名英語
        '
        Me.作者名英語.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名英語.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作者名英語.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名英語.Location = New System.Drawing.Point(110, 58)
        Me.作者名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.作者名英語.MaxLength = 120
        Me.作者名英語.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.作者名英語.Name = "作者名英語"
        Me.作者名英語.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.作者名英語, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.作者名英語, Me.作者名英語, Me.作者名英語, Me.作者名英語}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名英語.Size = New System.Drawing.Size(400, 24)
        Me.作者名英語.TabIndex = 8
        '
        '生没年
        '
        Me.生没年.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.生没年.ContextMenuStrip = Me.ContextMenuStrip1
        Me.生没年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生没年.Location = New System.Drawing.Point(110, 86)
        Me.生没年.Margin = New System.Windows.Forms.Padding(2)
        Me.生没年.MaxLength = 120
        Me.生没年.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.生没年.Name = "生没年"
        Me.生没年.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.生没年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.生没年, Me.生没年, Me.生没年, Me.生没年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.生没年.Size = New System.Drawing.Size(400, 24)
        Me.生没年.TabIndex = 10
        '
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.flpRow3)
        Me.pnlOuter.Controls.Add(Me.pnlRow1)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(760, 400)
        Me.pnlOuter.TabIndex = 0
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.btn閉じるF)
        Me.pnlFooter.Controls.Add(Me.ShapeContainer2)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Location = New System.Drawing.Point(0, 298)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 65)
        Me.pnlFooter.TabIndex = 3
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
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape２})
        Me.ShapeContainer2.Size = New System.Drawing.Size(760, 65)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape２
        '
        Me.LineShape２.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LineShape２.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape２.Name = "LineShape２"
        Me.LineShape２.X1 = 5
        Me.LineShape２.X2 = 750
        Me.LineShape２.Y1 = 10
        Me.LineShape２.Y2 = 10
        '
        'flpRow3
        '
        Me.flpRow3.AutoSize = True
        Me.flpRow3.Controls.Add(Me.lbl解説和文)
        Me.flpRow3.Controls.Add(Me.解説和文)
        Me.flpRow3.Controls.Add(Me.lbl解説英文)
        Me.flpRow3.Controls.Add(Me.解説英文)
        Me.flpRow3.Controls.Add(Me.lbl展示キャプション和文)
        Me.flpRow3.Controls.Add(Me.展示キャプション和文)
        Me.flpRow3.Controls.Add(Me.lbl展示キャプション英文)
        Me.flpRow3.Controls.Add(Me.展示キャプション英文)
        Me.flpRow3.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow3.Location = New System.Drawing.Point(0, 186)
        Me.flpRow3.Name = "flpRow3"
        Me.flpRow3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.flpRow3.Size = New System.Drawing.Size(760, 112)
        Me.flpRow3.TabIndex = 2
        '
        'lbl解説和文
        '
        Me.lbl解説和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl解説和文.Location = New System.Drawing.Point(6, 2)
        Me.lbl解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説和文.Name = "lbl解説和文"
        Me.lbl解説和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説和文.TabIndex = 0
        Me.lbl解説和文.Text = "解説 和文"
        Me.lbl解説和文.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl解説和文.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'lbl解説英文
        '
        Me.lbl解説英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl解説英文.Location = New System.Drawing.Point(6, 30)
        Me.lbl解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説英文.Name = "lbl解説英文"
        Me.lbl解説英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説英文.TabIndex = 2
        Me.lbl解説英文.Text = "解説 英文"
        Me.lbl解説英文.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl解説英文.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'lbl展示キャプション和文
        '
        Me.lbl展示キャプション和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl展示キャプション和文.Location = New System.Drawing.Point(6, 58)
        Me.lbl展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション和文.Name = "lbl展示キャプション和文"
        Me.lbl展示キャプション和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション和文.TabIndex = 4
        Me.lbl展示キャプション和文.Text = "展示文 和文"
        Me.lbl展示キャプション和文.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl展示キャプション和文.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'lbl展示キャプション英文
        '
        Me.lbl展示キャプション英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl展示キャプション英文.Location = New System.Drawing.Point(6, 86)
        Me.lbl展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション英文.Name = "lbl展示キャプション英文"
        Me.lbl展示キャプション英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション英文.TabIndex = 6
        Me.lbl展示キャプション英文.Text = "展示文 英文"
        Me.lbl展示キャプション英文.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl展示キャプション英文.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'pnlRow1
        '
        Me.pnlRow1.AutoSize = True
        Me.pnlRow1.Controls.Add(Me.lbl生没年)
        Me.pnlRow1.Controls.Add(Me.生没年)
        Me.pnlRow1.Controls.Add(Me.lbl作者名)
        Me.pnlRow1.Controls.Add(Me.作者名)
        Me.pnlRow1.Controls.Add(Me.lbl作者名かな)
        Me.pnlRow1.Controls.Add(Me.作者名かな)
        Me.pnlRow1.Controls.Add(Me.lbl作者名英語)
        Me.pnlRow1.Controls.Add(Me.作者名英語)
        Me.pnlRow1.Controls.Add(Me.btn削除)
        Me.pnlRow1.Controls.Add(Me.btn編集)
        Me.pnlRow1.Controls.Add(Me.btn印刷)
        Me.pnlRow1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRow1.Location = New System.Drawing.Point(0, 65)
        Me.pnlRow1.Name = "pnlRow1"
        Me.pnlRow1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.pnlRow1.Size = New System.Drawing.Size(760, 121)
        Me.pnlRow1.TabIndex = 1
        '
        'lbl生没年
        '
        Me.lbl生没年.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl生没年.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl生没年.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl生没年.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl生没年.Location = New System.Drawing.Point(6, 86)
        Me.lbl生没年.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl生没年.Name = "lbl生没年"
        Me.lbl生没年.Size = New System.Drawing.Size(100, 24)
        Me.lbl生没年.TabIndex = 9
        Me.lbl生没年.Text = "生没年"
        Me.lbl生没年.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl生没年.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'lbl作者名
        '
        Me.lbl作者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作者名.Location = New System.Drawing.Point(6, 2)
        Me.lbl作者名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者名.Name = "lbl作者名"
        Me.lbl作者名.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者名.TabIndex = 3
        Me.lbl作者名.Text = "作者名"
        Me.lbl作者名.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl作者名.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'lbl作者名かな
        '
        Me.lbl作者名かな.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者名かな.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者名かな.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者名かな.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作者名かな.Location = New System.Drawing.Point(6, 30)
        Me.lbl作者名かな.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者名かな.Name = "lbl作者名かな"
        Me.lbl作者名かな.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者名かな.TabIndex = 5
        Me.lbl作者名かな.Text = "ふりがな"
        Me.lbl作者名かな.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl作者名かな.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'lbl作者名英語
        '
        Me.lbl作者名英語.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者名英語.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者名英語.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者名英語.GradientEffect = New GrapeCity.Win.Common.GradientEffect(CType(0, GrapeCity.Win.Common.GradientStyle), CType(2, GrapeCity.Win.Common.GradientDirection), System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.lbl作者名英語.Location = New System.Drawing.Point(6, 58)
        Me.lbl作者名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者名英語.Name = "lbl作者名英語"
        Me.lbl作者名英語.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者名英語.TabIndex = 7
        Me.lbl作者名英語.Text = "英語名"
        Me.lbl作者名英語.TextHAlign = CType(5, GrapeCity.Win.Common.TextHAlign)
        Me.lbl作者名英語.TextVAlign = CType(2, GrapeCity.Win.Common.TextVAlign)
        '
        'btn削除
        '
        Me.btn削除.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn削除.ForeColor = System.Drawing.Color.Brown
        Me.btn削除.Location = New System.Drawing.Point(589, 78)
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
        Me.btn編集.Location = New System.Drawing.Point(589, 2)
        Me.btn編集.Name = "btn編集"
        Me.btn編集.Size = New System.Drawing.Size(161, 32)
        Me.btn編集.TabIndex = 0
        Me.btn編集.Text = "編集"
        Me.btn編集.UseVisualStyleBackColor = True
        '
        'btn印刷
        '
        Me.btn印刷.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn印刷.Location = New System.Drawing.Point(589, 40)
        Me.btn印刷.Name = "btn印刷"
        Me.btn印刷.Size = New System.Drawing.Size(161, 32)
        Me.btn印刷.TabIndex = 1
        Me.btn印刷.Text = "印刷"
        Me.btn印刷.UseVisualStyleBackColor = True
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
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(32, 64, 96)
        Me.lblTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(221, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "作 者 詳 細 情 報"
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
        Me.LineShape1.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LineShape1.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 5
        Me.LineShape1.X2 = 750
        Me.LineShape1.Y1 = 55
        Me.LineShape1.Y2 = 55
        '
        'f221_作者参照
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 480)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "221")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "f221_作者参照"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "作者詳細情報"
        CType(Me.解説和文, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.解説英文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展示キャプション和文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展示キャプション英文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名かな, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名英語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.生没年, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlOuter.PerformLayout()
        Me.pnlFooter.ResumeLayout(False)
        Me.flpRow3.ResumeLayout(False)
        Me.pnlRow1.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlRow1 As System.Windows.Forms.Panel
    Friend WithEvents btn削除 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn編集 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn印刷 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents btn閉じるF As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape２ As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents flpRow3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl解説和文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 解説和文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl解説英文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 解説英文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl展示キャプション和文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 展示キャプション和文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl展示キャプション英文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 展示キャプション英文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents btn閉じるH As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lbl作者名 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl作者名かな As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名かな As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl作者名英語 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名英語 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl生没年 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 生没年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiすべて選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiGoogleで検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider


End Class
