<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f322_貸出編集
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
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiコピー = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiすべて選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiGoogleで検索 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.btn保存F = New GrapeCity.Win.Buttons.GcButton()
        Me.btn閉じるF = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape２ = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.flpItems = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl番号 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl作品名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl貸出作品YN = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl貸出ネガフィルムYN = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl貸出スライドYN = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl貸出電子データYN = New GrapeCity.Win.Buttons.GcLabel()
        Me.lblbtn明細削除 = New GrapeCity.Win.Buttons.GcLabel()
        Me.番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作品名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.貸出作品YN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出ネガフィルムYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出スライドYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出電子データYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.btn明細削除 = New GrapeCity.Win.Buttons.GcButton()
        Me.pnl明細追加 = New System.Windows.Forms.Panel()
        Me.lbl追加作品 = New GrapeCity.Win.Buttons.GcLabel()
        Me.追加作品 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.btn明細追加 = New GrapeCity.Win.Buttons.GcButton()
        Me.flpRow2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl貸出備考 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出備考 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlRow1 = New System.Windows.Forms.Panel()
        Me.lbl貸出件名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出件名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl貸出日 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出日 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl返却日 = New GrapeCity.Win.Buttons.GcLabel()
        Me.返却日 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl貸出点数 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出点数 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl貸出金額 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出金額 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl運搬業者名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.運搬業者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl日付書式 = New GrapeCity.Win.Buttons.GcLabel()
        Me.返却確認YN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.更新日時 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.btn閉じるH = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存H = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.追加作品, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出件名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.返却日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出点数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸出金額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.運搬業者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.更新日時, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlOuter.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.flpItems.SuspendLayout()
        Me.pnl明細追加.SuspendLayout()
        Me.flpRow2.SuspendLayout()
        Me.pnlRow1.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.flpItems)
        Me.pnlOuter.Controls.Add(Me.pnl明細追加)
        Me.pnlOuter.Controls.Add(Me.flpRow2)
        Me.pnlOuter.Controls.Add(Me.pnlRow1)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Size = New System.Drawing.Size(760, 500)
        Me.pnlOuter.TabIndex = 0
        Me.pnlOuter.Name = "pnlOuter"
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.btn保存F)
        Me.pnlFooter.Controls.Add(Me.btn閉じるF)
        Me.pnlFooter.Controls.Add(Me.ShapeContainer2)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Size = New System.Drawing.Size(760, 65)
        Me.pnlFooter.TabIndex = 5
        Me.pnlFooter.Name = "pnlFooter"
        '
        'btn保存F
        '
        Me.btn保存F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存F.Location = New System.Drawing.Point(545, 20)
        Me.btn保存F.Size = New System.Drawing.Size(100, 32)
        Me.btn保存F.TabIndex = 1
        Me.btn保存F.Text = "保存(&S)"
        Me.btn保存F.Name = "btn保存F"
        Me.btn保存F.UseVisualStyleBackColor = True
        '
        'btn閉じるF
        '
        Me.btn閉じるF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じるF.Location = New System.Drawing.Point(651, 20)
        Me.btn閉じるF.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じるF.TabIndex = 2
        Me.btn閉じるF.Text = "閉じる(&C)"
        Me.btn閉じるF.Name = "btn閉じるF"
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
        Me.LineShape２.X1 = 5
        Me.LineShape２.X2 = 750
        Me.LineShape２.Y1 = 10
        Me.LineShape２.Y2 = 10
        Me.LineShape２.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape２.Name = "LineShape２"
        '
        'flpItems
        '
        Me.flpItems.Controls.Add(Me.lbl番号)
        Me.flpItems.Controls.Add(Me.lbl作品名)
        Me.flpItems.Controls.Add(Me.lbl貸出作品YN)
        Me.flpItems.Controls.Add(Me.lbl貸出ネガフィルムYN)
        Me.flpItems.Controls.Add(Me.lbl貸出スライドYN)
        Me.flpItems.Controls.Add(Me.lbl貸出電子データYN)
        Me.flpItems.Controls.Add(Me.lblbtn明細削除)
        Me.flpItems.Controls.Add(Me.番号)
        Me.flpItems.Controls.Add(Me.作品名)
        Me.flpItems.Controls.Add(Me.貸出作品YN)
        Me.flpItems.Controls.Add(Me.貸出ネガフィルムYN)
        Me.flpItems.Controls.Add(Me.貸出スライドYN)
        Me.flpItems.Controls.Add(Me.貸出電子データYN)
        Me.flpItems.Controls.Add(Me.btn明細削除)
        Me.flpItems.AutoSize = True
        Me.flpItems.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpItems.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.flpItems.Size = New System.Drawing.Size(760, 56)
        Me.flpItems.TabIndex = 4
        Me.flpItems.Name = "flpItems"
        '
        'lbl番号
        '
        Me.lbl番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl番号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl番号.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl番号.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl番号.Size = New System.Drawing.Size(50, 24)
        Me.lbl番号.TabIndex = 0
        Me.lbl番号.Text = "番号"
        Me.lbl番号.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl番号.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl番号.Name = "lbl番号"
        '
        'lbl作品名
        '
        Me.lbl作品名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作品名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名.Size = New System.Drawing.Size(260, 24)
        Me.lbl作品名.TabIndex = 1
        Me.lbl作品名.Text = "作品名"
        Me.lbl作品名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl作品名.Name = "lbl作品名"
        '
        'lbl貸出作品YN
        '
        Me.lbl貸出作品YN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出作品YN.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出作品YN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出作品YN.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出作品YN.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出作品YN.Size = New System.Drawing.Size(80, 24)
        Me.lbl貸出作品YN.TabIndex = 2
        Me.lbl貸出作品YN.Text = "作品"
        Me.lbl貸出作品YN.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出作品YN.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出作品YN.Name = "lbl貸出作品YN"
        '
        'lbl貸出ネガフィルムYN
        '
        Me.lbl貸出ネガフィルムYN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出ネガフィルムYN.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出ネガフィルムYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出ネガフィルムYN.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出ネガフィルムYN.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出ネガフィルムYN.Size = New System.Drawing.Size(90, 24)
        Me.lbl貸出ネガフィルムYN.TabIndex = 3
        Me.lbl貸出ネガフィルムYN.Text = "ネガフィルム"
        Me.lbl貸出ネガフィルムYN.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出ネガフィルムYN.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出ネガフィルムYN.Name = "lbl貸出ネガフィルムYN"
        '
        'lbl貸出スライドYN
        '
        Me.lbl貸出スライドYN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出スライドYN.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出スライドYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出スライドYN.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出スライドYN.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出スライドYN.Size = New System.Drawing.Size(80, 24)
        Me.lbl貸出スライドYN.TabIndex = 4
        Me.lbl貸出スライドYN.Text = "スライド"
        Me.lbl貸出スライドYN.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出スライドYN.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出スライドYN.Name = "lbl貸出スライドYN"
        '
        'lbl貸出電子データYN
        '
        Me.lbl貸出電子データYN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出電子データYN.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出電子データYN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出電子データYN.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出電子データYN.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出電子データYN.Size = New System.Drawing.Size(90, 24)
        Me.lbl貸出電子データYN.TabIndex = 5
        Me.lbl貸出電子データYN.Text = "電子データ"
        Me.lbl貸出電子データYN.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出電子データYN.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出電子データYN.Name = "lbl貸出電子データYN"
        '
        'lblbtn明細削除
        '
        Me.lblbtn明細削除.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbtn明細削除.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblbtn明細削除.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblbtn明細削除.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lblbtn明細削除.Margin = New System.Windows.Forms.Padding(2)
        Me.lblbtn明細削除.Size = New System.Drawing.Size(60, 24)
        Me.lblbtn明細削除.TabIndex = 6
        Me.lblbtn明細削除.Text = "削除"
        Me.lblbtn明細削除.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lblbtn明細削除.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lblbtn明細削除.Name = "lblbtn明細削除"
        '
        '番号
        '
        Me.番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.番号.ContextMenuStrip = Me.ContextMenuStrip1
        Me.番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.番号.Margin = New System.Windows.Forms.Padding(2)
        Me.番号.ReadOnly = True
        Me.番号.Size = New System.Drawing.Size(50, 24)
        Me.番号.TabIndex = 10
        Me.番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.番号.Visible = False
        Me.番号.Name = "番号"
        Me.GcShortcut1.SetShortcuts(Me.番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.番号, Me.番号, Me.番号, Me.番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        '作品名
        '
        Me.作品名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.作品名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名.Margin = New System.Windows.Forms.Padding(2)
        Me.作品名.ReadOnly = True
        Me.作品名.Size = New System.Drawing.Size(260, 24)
        Me.作品名.TabIndex = 11
        Me.作品名.Visible = False
        Me.作品名.Name = "作品名"
        Me.GcShortcut1.SetShortcuts(Me.作品名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.作品名, Me.作品名, Me.作品名, Me.作品名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        '貸出作品YN
        '
        Me.貸出作品YN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出作品YN.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.貸出作品YN.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出作品YN.Size = New System.Drawing.Size(80, 24)
        Me.貸出作品YN.TabIndex = 12
        Me.貸出作品YN.Visible = False
        Me.貸出作品YN.Name = "貸出作品YN"
        Me.貸出作品YN.UseVisualStyleBackColor = True
        '
        '貸出ネガフィルムYN
        '
        Me.貸出ネガフィルムYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出ネガフィルムYN.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.貸出ネガフィルムYN.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出ネガフィルムYN.Size = New System.Drawing.Size(90, 24)
        Me.貸出ネガフィルムYN.TabIndex = 13
        Me.貸出ネガフィルムYN.Visible = False
        Me.貸出ネガフィルムYN.Name = "貸出ネガフィルムYN"
        Me.貸出ネガフィルムYN.UseVisualStyleBackColor = True
        '
        '貸出スライドYN
        '
        Me.貸出スライドYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出スライドYN.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.貸出スライドYN.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出スライドYN.Size = New System.Drawing.Size(80, 24)
        Me.貸出スライドYN.TabIndex = 14
        Me.貸出スライドYN.Visible = False
        Me.貸出スライドYN.Name = "貸出スライドYN"
        Me.貸出スライドYN.UseVisualStyleBackColor = True
        '
        '貸出電子データYN
        '
        Me.貸出電子データYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出電子データYN.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.貸出電子データYN.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出電子データYN.Size = New System.Drawing.Size(90, 24)
        Me.貸出電子データYN.TabIndex = 15
        Me.貸出電子データYN.Visible = False
        Me.貸出電子データYN.Name = "貸出電子データYN"
        Me.貸出電子データYN.UseVisualStyleBackColor = True
        '
        'btn明細削除
        '
        Me.btn明細削除.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn明細削除.ForeColor = System.Drawing.Color.Brown
        Me.btn明細削除.Margin = New System.Windows.Forms.Padding(2)
        Me.btn明細削除.Size = New System.Drawing.Size(60, 24)
        Me.btn明細削除.TabIndex = 16
        Me.btn明細削除.Text = "削除"
        Me.btn明細削除.Visible = False
        Me.btn明細削除.Name = "btn明細削除"
        Me.btn明細削除.UseVisualStyleBackColor = True
        '
        'pnl明細追加
        '
        Me.pnl明細追加.Controls.Add(Me.lbl追加作品)
        Me.pnl明細追加.Controls.Add(Me.追加作品)
        Me.pnl明細追加.Controls.Add(Me.btn明細追加)
        Me.pnl明細追加.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl明細追加.Size = New System.Drawing.Size(760, 40)
        Me.pnl明細追加.TabIndex = 3
        Me.pnl明細追加.Name = "pnl明細追加"
        '
        'lbl追加作品
        '
        Me.lbl追加作品.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl追加作品.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl追加作品.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl追加作品.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl追加作品.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl追加作品.Location = New System.Drawing.Point(6, 6)
        Me.lbl追加作品.Size = New System.Drawing.Size(100, 24)
        Me.lbl追加作品.TabIndex = 0
        Me.lbl追加作品.Text = "貸出作品"
        Me.lbl追加作品.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl追加作品.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl追加作品.Name = "lbl追加作品"
        '
        '追加作品
        '
        Me.追加作品.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.追加作品.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.追加作品.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.追加作品.Margin = New System.Windows.Forms.Padding(2)
        Me.追加作品.Location = New System.Drawing.Point(110, 6)
        Me.追加作品.MaxDropDownItems = 15
        Me.追加作品.Size = New System.Drawing.Size(460, 24)
        Me.追加作品.TabIndex = 1
        Me.追加作品.TextSubItemIndex = 1
        Me.追加作品.Name = "追加作品"
        Me.GcShortcut1.SetShortcuts(Me.追加作品, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.追加作品, Me.追加作品, Me.追加作品, Me.追加作品}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'btn明細追加
        '
        Me.btn明細追加.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn明細追加.Location = New System.Drawing.Point(580, 4)
        Me.btn明細追加.Size = New System.Drawing.Size(100, 28)
        Me.btn明細追加.TabIndex = 2
        Me.btn明細追加.Text = "作品追加"
        Me.btn明細追加.Name = "btn明細追加"
        Me.btn明細追加.UseVisualStyleBackColor = True
        '
        'flpRow2
        '
        Me.flpRow2.Controls.Add(Me.lbl貸出備考)
        Me.flpRow2.Controls.Add(Me.貸出備考)
        Me.flpRow2.AutoSize = True
        Me.flpRow2.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow2.Size = New System.Drawing.Size(760, 36)
        Me.flpRow2.TabIndex = 2
        Me.flpRow2.Name = "flpRow2"
        '
        'lbl貸出備考
        '
        Me.lbl貸出備考.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出備考.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出備考.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出備考.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出備考.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出備考.Location = New System.Drawing.Point(6, 2)
        Me.lbl貸出備考.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出備考.TabIndex = 0
        Me.lbl貸出備考.Text = "貸出備考"
        Me.lbl貸出備考.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl貸出備考.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出備考.Name = "lbl貸出備考"
        '
        '貸出備考
        '
        Me.貸出備考.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.貸出備考.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出備考.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出備考.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出備考.LineSpace = 2
        Me.貸出備考.Location = New System.Drawing.Point(110, 2)
        Me.貸出備考.MaxLength = 4000
        Me.貸出備考.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.貸出備考.Multiline = True
        Me.貸出備考.Size = New System.Drawing.Size(640, 24)
        Me.貸出備考.TabIndex = 1
        Me.貸出備考.Name = "貸出備考"
        Me.GcShortcut1.SetShortcuts(Me.貸出備考, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.貸出備考, Me.貸出備考, Me.貸出備考, Me.貸出備考}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'pnlRow1
        '
        Me.pnlRow1.Controls.Add(Me.lbl貸出件名)
        Me.pnlRow1.Controls.Add(Me.貸出件名)
        Me.pnlRow1.Controls.Add(Me.lbl貸出日)
        Me.pnlRow1.Controls.Add(Me.貸出日)
        Me.pnlRow1.Controls.Add(Me.lbl返却日)
        Me.pnlRow1.Controls.Add(Me.返却日)
        Me.pnlRow1.Controls.Add(Me.lbl貸出点数)
        Me.pnlRow1.Controls.Add(Me.貸出点数)
        Me.pnlRow1.Controls.Add(Me.lbl貸出金額)
        Me.pnlRow1.Controls.Add(Me.貸出金額)
        Me.pnlRow1.Controls.Add(Me.lbl運搬業者名)
        Me.pnlRow1.Controls.Add(Me.運搬業者名)
        Me.pnlRow1.Controls.Add(Me.lbl日付書式)
        Me.pnlRow1.Controls.Add(Me.返却確認YN)
        Me.pnlRow1.Controls.Add(Me.更新日時)
        Me.pnlRow1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRow1.Location = New System.Drawing.Point(0, 65)
        Me.pnlRow1.Size = New System.Drawing.Size(760, 176)
        Me.pnlRow1.TabIndex = 1
        Me.pnlRow1.Name = "pnlRow1"
        '
        'lbl貸出件名
        '
        Me.lbl貸出件名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出件名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出件名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出件名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出件名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出件名.Location = New System.Drawing.Point(6, 2)
        Me.lbl貸出件名.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出件名.TabIndex = 0
        Me.lbl貸出件名.Text = "貸出件名"
        Me.lbl貸出件名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl貸出件名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出件名.Name = "lbl貸出件名"
        '
        '貸出件名
        '
        Me.貸出件名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.貸出件名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出件名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出件名.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出件名.Location = New System.Drawing.Point(110, 2)
        Me.貸出件名.MaxLength = 255
        Me.貸出件名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.貸出件名.Size = New System.Drawing.Size(460, 24)
        Me.貸出件名.TabIndex = 1
        Me.貸出件名.Name = "貸出件名"
        Me.GcShortcut1.SetShortcuts(Me.貸出件名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.貸出件名, Me.貸出件名, Me.貸出件名, Me.貸出件名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'lbl貸出日
        '
        Me.lbl貸出日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出日.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出日.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出日.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出日.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出日.Location = New System.Drawing.Point(6, 30)
        Me.lbl貸出日.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出日.TabIndex = 2
        Me.lbl貸出日.Text = "貸出日"
        Me.lbl貸出日.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl貸出日.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出日.Name = "lbl貸出日"
        '
        '貸出日
        '
        Me.貸出日.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.貸出日.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出日.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出日.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出日.Location = New System.Drawing.Point(110, 30)
        Me.貸出日.MaxLength = 10
        Me.貸出日.Size = New System.Drawing.Size(120, 24)
        Me.貸出日.TabIndex = 3
        Me.貸出日.Name = "貸出日"
        Me.GcShortcut1.SetShortcuts(Me.貸出日, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.貸出日, Me.貸出日, Me.貸出日, Me.貸出日}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'lbl返却日
        '
        Me.lbl返却日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl返却日.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl返却日.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl返却日.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl返却日.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl返却日.Location = New System.Drawing.Point(6, 58)
        Me.lbl返却日.Size = New System.Drawing.Size(100, 24)
        Me.lbl返却日.TabIndex = 4
        Me.lbl返却日.Text = "返却日"
        Me.lbl返却日.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl返却日.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl返却日.Name = "lbl返却日"
        '
        '返却日
        '
        Me.返却日.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.返却日.ContextMenuStrip = Me.ContextMenuStrip1
        Me.返却日.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.返却日.Margin = New System.Windows.Forms.Padding(2)
        Me.返却日.Location = New System.Drawing.Point(110, 58)
        Me.返却日.MaxLength = 10
        Me.返却日.Size = New System.Drawing.Size(120, 24)
        Me.返却日.TabIndex = 5
        Me.返却日.Name = "返却日"
        Me.GcShortcut1.SetShortcuts(Me.返却日, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.返却日, Me.返却日, Me.返却日, Me.返却日}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'lbl貸出点数
        '
        Me.lbl貸出点数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出点数.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出点数.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出点数.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出点数.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出点数.Location = New System.Drawing.Point(6, 86)
        Me.lbl貸出点数.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出点数.TabIndex = 6
        Me.lbl貸出点数.Text = "貸出点数"
        Me.lbl貸出点数.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl貸出点数.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出点数.Name = "lbl貸出点数"
        '
        '貸出点数
        '
        Me.貸出点数.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.貸出点数.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出点数.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出点数.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出点数.Format = "9"
        Me.貸出点数.Location = New System.Drawing.Point(110, 86)
        Me.貸出点数.MaxLength = 9
        Me.貸出点数.Size = New System.Drawing.Size(120, 24)
        Me.貸出点数.TabIndex = 7
        Me.貸出点数.Name = "貸出点数"
        Me.GcShortcut1.SetShortcuts(Me.貸出点数, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.貸出点数, Me.貸出点数, Me.貸出点数, Me.貸出点数}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'lbl貸出金額
        '
        Me.lbl貸出金額.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出金額.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出金額.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出金額.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出金額.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出金額.Location = New System.Drawing.Point(6, 114)
        Me.lbl貸出金額.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出金額.TabIndex = 8
        Me.lbl貸出金額.Text = "貸出金額"
        Me.lbl貸出金額.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl貸出金額.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl貸出金額.Name = "lbl貸出金額"
        '
        '貸出金額
        '
        Me.貸出金額.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.貸出金額.ContextMenuStrip = Me.ContextMenuStrip1
        Me.貸出金額.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出金額.Margin = New System.Windows.Forms.Padding(2)
        Me.貸出金額.Format = "9"
        Me.貸出金額.Location = New System.Drawing.Point(110, 114)
        Me.貸出金額.MaxLength = 12
        Me.貸出金額.Size = New System.Drawing.Size(120, 24)
        Me.貸出金額.TabIndex = 9
        Me.貸出金額.Name = "貸出金額"
        Me.GcShortcut1.SetShortcuts(Me.貸出金額, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.貸出金額, Me.貸出金額, Me.貸出金額, Me.貸出金額}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'lbl運搬業者名
        '
        Me.lbl運搬業者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl運搬業者名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl運搬業者名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl運搬業者名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl運搬業者名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl運搬業者名.Location = New System.Drawing.Point(6, 142)
        Me.lbl運搬業者名.Size = New System.Drawing.Size(100, 24)
        Me.lbl運搬業者名.TabIndex = 10
        Me.lbl運搬業者名.Text = "運搬業者名"
        Me.lbl運搬業者名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl運搬業者名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.lbl運搬業者名.Name = "lbl運搬業者名"
        '
        '運搬業者名
        '
        Me.運搬業者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.運搬業者名.ContextMenuStrip = Me.ContextMenuStrip1
        Me.運搬業者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.運搬業者名.Margin = New System.Windows.Forms.Padding(2)
        Me.運搬業者名.Location = New System.Drawing.Point(110, 142)
        Me.運搬業者名.MaxLength = 255
        Me.運搬業者名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.運搬業者名.Size = New System.Drawing.Size(460, 24)
        Me.運搬業者名.TabIndex = 11
        Me.運搬業者名.Name = "運搬業者名"
        Me.GcShortcut1.SetShortcuts(Me.運搬業者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.運搬業者名, Me.運搬業者名, Me.運搬業者名, Me.運搬業者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'lbl日付書式
        '
        Me.lbl日付書式.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付書式.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付書式.ForeColor = System.Drawing.Color.Brown
        Me.lbl日付書式.Location = New System.Drawing.Point(235, 30)
        Me.lbl日付書式.Size = New System.Drawing.Size(330, 24)
        Me.lbl日付書式.TabIndex = 20
        Me.lbl日付書式.Text = "（日付は 2010/04/01 のように入力します）"
        Me.lbl日付書式.Name = "lbl日付書式"
        '
        '返却確認YN
        '
        Me.返却確認YN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.返却確認YN.AutoSize = True
        Me.返却確認YN.Location = New System.Drawing.Point(240, 61)
        Me.返却確認YN.Margin = New System.Windows.Forms.Padding(5)
        Me.返却確認YN.Size = New System.Drawing.Size(59, 18)
        Me.返却確認YN.TabIndex = 5
        Me.返却確認YN.Text = "返却済"
        Me.返却確認YN.Name = "返却確認YN"
        Me.返却確認YN.UseVisualStyleBackColor = True
        '
        '更新日時
        '
        Me.更新日時.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.更新日時.ContextMenuStrip = Me.ContextMenuStrip1
        Me.更新日時.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.更新日時.Margin = New System.Windows.Forms.Padding(2)
        Me.更新日時.Location = New System.Drawing.Point(765, 0)
        Me.更新日時.Size = New System.Drawing.Size(24, 24)
        Me.更新日時.TabIndex = 30
        Me.更新日時.Visible = False
        Me.更新日時.Name = "更新日時"
        Me.GcShortcut1.SetShortcuts(Me.更新日時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.V Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.C Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.X Or System.Windows.Forms.Keys.Control, System.Windows.Forms.Keys.A Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcShortcut1, Me.更新日時, Me.更新日時, Me.更新日時, Me.更新日時}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.btn閉じるH)
        Me.pnlHeader.Controls.Add(Me.btn保存H)
        Me.pnlHeader.Controls.Add(Me.pnlTitle)
        Me.pnlHeader.Controls.Add(Me.ShapeContainer3)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Size = New System.Drawing.Size(760, 65)
        Me.pnlHeader.TabIndex = 0
        Me.pnlHeader.Name = "pnlHeader"
        '
        'btn閉じるH
        '
        Me.btn閉じるH.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じるH.Location = New System.Drawing.Point(651, 15)
        Me.btn閉じるH.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じるH.TabIndex = 3
        Me.btn閉じるH.Text = "閉じる(&C)"
        Me.btn閉じるH.Name = "btn閉じるH"
        Me.btn閉じるH.UseVisualStyleBackColor = True
        '
        'btn保存H
        '
        Me.btn保存H.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存H.Location = New System.Drawing.Point(545, 15)
        Me.btn保存H.Size = New System.Drawing.Size(100, 32)
        Me.btn保存H.TabIndex = 2
        Me.btn保存H.Text = "保存(&S)"
        Me.btn保存H.Name = "btn保存H"
        Me.btn保存H.UseVisualStyleBackColor = True
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 10)
        Me.pnlTitle.Size = New System.Drawing.Size(520, 40)
        Me.pnlTitle.TabIndex = 1
        Me.pnlTitle.Name = "pnlTitle"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(32, 96, 64)
        Me.lblTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblTitle.Size = New System.Drawing.Size(221, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "貸 出 情 報 編 集"
        Me.lblTitle.Name = "lblTitle"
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
        Me.LineShape1.X1 = 5
        Me.LineShape1.X2 = 750
        Me.LineShape1.Y1 = 55
        Me.LineShape1.Y2 = 55
        Me.LineShape1.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape1.Name = "LineShape1"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'f322_貸出編集
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 480)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "322")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "f322_貸出編集"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "貸出情報編集"
        CType(Me.番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.追加作品, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出件名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.返却日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出点数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸出金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.運搬業者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.更新日時, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlOuter.PerformLayout()
        Me.pnlFooter.ResumeLayout(False)
        Me.flpItems.ResumeLayout(False)
        Me.flpItems.PerformLayout()
        Me.pnl明細追加.ResumeLayout(False)
        Me.flpRow2.ResumeLayout(False)
        Me.flpRow2.PerformLayout()
        Me.pnlRow1.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents btn保存F As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn閉じるF As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape２ As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents flpItems As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl番号 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lbl作品名 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lbl貸出作品YN As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lbl貸出ネガフィルムYN As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lbl貸出スライドYN As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lbl貸出電子データYN As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lblbtn明細削除 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 番号 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 作品名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 貸出作品YN As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents 貸出ネガフィルムYN As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents 貸出スライドYN As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents 貸出電子データYN As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents btn明細削除 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnl明細追加 As System.Windows.Forms.Panel
    Friend WithEvents lbl追加作品 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 追加作品 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents btn明細追加 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents flpRow2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl貸出備考 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 貸出備考 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents pnlRow1 As System.Windows.Forms.Panel
    Friend WithEvents lbl貸出件名 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 貸出件名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl貸出日 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 貸出日 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl返却日 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 返却日 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl貸出点数 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 貸出点数 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl貸出金額 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 貸出金額 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl運搬業者名 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 運搬業者名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl日付書式 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 返却確認YN As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents 更新日時 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents btn閉じるH As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存H As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiコピー As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiすべて選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGoogleで検索 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider

End Class
