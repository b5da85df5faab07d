<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f222_作者編集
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f222_作者編集))
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.btn閉じるF = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存F = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.flpRow2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl解説和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.解説和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl解説英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.解説英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl展示キャプション和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.展示キャプション和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl展示キャプション英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.展示キャプション英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.flpRow1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl作者名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.作者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl作者名かな = New GrapeCity.Win.Buttons.GcLabel()
        Me.作者名かな = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl作品名英語 = New GrapeCity.Win.Buttons.GcLabel()
        Me.作者名英語 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl生年 = New GrapeCity.Win.Buttons.GcLabel()
        Me.生西暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.生和暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl生年スペーサー = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn元号西暦変換1 = New GrapeCity.Win.Buttons.GcButton()
        Me.lbl没年 = New GrapeCity.Win.Buttons.GcLabel()
        Me.没西暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.没和暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.存命YN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.btn元号西暦変換2 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.btn閉じるH = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存H = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.更新日時 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.更新前作者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlOuter.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.flpRow2.SuspendLayout()
        CType(Me.解説和文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.解説英文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展示キャプション和文, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.展示キャプション英文, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpRow1.SuspendLayout()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名かな, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名英語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.生西暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.生和暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.没西暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.没和暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        CType(Me.更新日時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.更新前作者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.flpRow2)
        Me.pnlOuter.Controls.Add(Me.flpRow1)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(760, 430)
        Me.pnlOuter.TabIndex = 0
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.btn閉じるF)
        Me.pnlFooter.Controls.Add(Me.btn保存F)
        Me.pnlFooter.Controls.Add(Me.ShapeContainer2)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Location = New System.Drawing.Point(0, 350)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 65)
        Me.pnlFooter.TabIndex = 3
        '
        'btn閉じるF
        '
        Me.btn閉じるF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じるF.Location = New System.Drawing.Point(651, 20)
        Me.btn閉じるF.Name = "btn閉じるF"
        Me.btn閉じるF.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じるF.TabIndex = 1
        Me.btn閉じるF.Text = "閉じる(&C)"
        Me.btn閉じるF.UseVisualStyleBackColor = True
        '
        'btn保存F
        '
        Me.btn保存F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存F.Location = New System.Drawing.Point(545, 20)
        Me.btn保存F.Name = "btn保存F"
        Me.btn保存F.Size = New System.Drawing.Size(100, 32)
        Me.btn保存F.TabIndex = 0
        Me.btn保存F.Text = "保存(&S)"
        Me.btn保存F.UseVisualStyleBackColor = True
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
        'flpRow2
        '
        Me.flpRow2.AutoSize = True
        Me.flpRow2.Controls.Add(Me.lbl解説和文)
        Me.flpRow2.Controls.Add(Me.解説和文)
        Me.flpRow2.Controls.Add(Me.lbl解説英文)
        Me.flpRow2.Controls.Add(Me.解説英文)
        Me.flpRow2.Controls.Add(Me.lbl展示キャプション和文)
        Me.flpRow2.Controls.Add(Me.展示キャプション和文)
        Me.flpRow2.Controls.Add(Me.lbl展示キャプション英文)
        Me.flpRow2.Controls.Add(Me.展示キャプション英文)
        Me.flpRow2.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow2.Location = New System.Drawing.Point(0, 238)
        Me.flpRow2.Name = "flpRow2"
        Me.flpRow2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.flpRow2.Size = New System.Drawing.Size(760, 112)
        Me.flpRow2.TabIndex = 2
        '
        'lbl解説和文
        '
        Me.lbl解説和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl解説和文.Location = New System.Drawing.Point(6, 2)
        Me.lbl解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説和文.Name = "lbl解説和文"
        Me.lbl解説和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説和文.TabIndex = 0
        Me.lbl解説和文.Text = "解説 和文"
        Me.lbl解説和文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl解説和文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '解説和文
        '
        Me.解説和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説和文.HighlightText = True
        Me.解説和文.LineSpace = 2
        Me.解説和文.Location = New System.Drawing.Point(110, 2)
        Me.解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説和文.MaxLength = 4000
        Me.解説和文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.解説和文.Multiline = True
        Me.解説和文.Name = "解説和文"
        Me.GcShortcut1.SetShortcuts(Me.解説和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.解説和文, Me.解説和文, Me.解説和文, Me.解説和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説和文.Size = New System.Drawing.Size(640, 24)
        Me.解説和文.TabIndex = 1
        '
        'lbl解説英文
        '
        Me.lbl解説英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl解説英文.Location = New System.Drawing.Point(6, 30)
        Me.lbl解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説英文.Name = "lbl解説英文"
        Me.lbl解説英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説英文.TabIndex = 2
        Me.lbl解説英文.Text = "解説 英文"
        Me.lbl解説英文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl解説英文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '解説英文
        '
        Me.解説英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説英文.HighlightText = True
        Me.解説英文.LineSpace = 2
        Me.解説英文.Location = New System.Drawing.Point(110, 30)
        Me.解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説英文.MaxLength = 4000
        Me.解説英文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.解説英文.Multiline = True
        Me.解説英文.Name = "解説英文"
        Me.GcShortcut1.SetShortcuts(Me.解説英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.解説英文, Me.解説英文, Me.解説英文, Me.解説英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説英文.Size = New System.Drawing.Size(640, 24)
        Me.解説英文.TabIndex = 3
        '
        'lbl展示キャプション和文
        '
        Me.lbl展示キャプション和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl展示キャプション和文.Location = New System.Drawing.Point(6, 58)
        Me.lbl展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション和文.Name = "lbl展示キャプション和文"
        Me.lbl展示キャプション和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション和文.TabIndex = 4
        Me.lbl展示キャプション和文.Text = "展示文 和文"
        Me.lbl展示キャプション和文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl展示キャプション和文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '展示キャプション和文
        '
        Me.展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション和文.HighlightText = True
        Me.展示キャプション和文.LineSpace = 2
        Me.展示キャプション和文.Location = New System.Drawing.Point(110, 58)
        Me.展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション和文.MaxLength = 4000
        Me.展示キャプション和文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.展示キャプション和文.Multiline = True
        Me.展示キャプション和文.Name = "展示キャプション和文"
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション和文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション和文.TabIndex = 5
        '
        'lbl展示キャプション英文
        '
        Me.lbl展示キャプション英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl展示キャプション英文.Location = New System.Drawing.Point(6, 86)
        Me.lbl展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション英文.Name = "lbl展示キャプション英文"
        Me.lbl展示キャプション英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション英文.TabIndex = 6
        Me.lbl展示キャプション英文.Text = "展示文 英文"
        Me.lbl展示キャプション英文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl展示キャプション英文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '展示キャプション英文
        '
        Me.展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション英文.HighlightText = True
        Me.展示キャプション英文.LineSpace = 2
        Me.展示キャプション英文.Location = New System.Drawing.Point(110, 86)
        Me.展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション英文.MaxLength = 4000
        Me.展示キャプション英文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.展示キャプション英文.Multiline = True
        Me.展示キャプション英文.Name = "展示キャプション英文"
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション英文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション英文.TabIndex = 7
        '
        'flpRow1
        '
        Me.flpRow1.AutoSize = True
        Me.flpRow1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow1.Controls.Add(Me.lbl作者名)
        Me.flpRow1.Controls.Add(Me.作者名)
        Me.flpRow1.Controls.Add(Me.lbl作者名かな)
        Me.flpRow1.Controls.Add(Me.作者名かな)
        Me.flpRow1.Controls.Add(Me.lbl作品名英語)
        Me.flpRow1.Controls.Add(Me.作者名英語)
        Me.flpRow1.Controls.Add(Me.lbl生年)
        Me.flpRow1.Controls.Add(Me.生西暦年)
        Me.flpRow1.Controls.Add(Me.GcLabel6)
        Me.flpRow1.Controls.Add(Me.生和暦年)
        Me.flpRow1.Controls.Add(Me.GcLabel7)
        Me.flpRow1.Controls.Add(Me.lbl生年スペーサー)
        Me.flpRow1.Controls.Add(Me.btn元号西暦変換1)
        Me.flpRow1.Controls.Add(Me.lbl没年)
        Me.flpRow1.Controls.Add(Me.没西暦年)
        Me.flpRow1.Controls.Add(Me.GcLabel10)
        Me.flpRow1.Controls.Add(Me.没和暦年)
        Me.flpRow1.Controls.Add(Me.GcLabel11)
        Me.flpRow1.Controls.Add(Me.存命YN)
        Me.flpRow1.Controls.Add(Me.btn元号西暦変換2)
        Me.flpRow1.Controls.Add(Me.GcLabel1)
        Me.flpRow1.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow1.Location = New System.Drawing.Point(0, 65)
        Me.flpRow1.Name = "flpRow1"
        Me.flpRow1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow1.Size = New System.Drawing.Size(760, 173)
        Me.flpRow1.TabIndex = 1
        '
        'lbl作者名
        '
        Me.lbl作者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作者名.Location = New System.Drawing.Point(6, 2)
        Me.lbl作者名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者名.Name = "lbl作者名"
        Me.lbl作者名.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者名.TabIndex = 0
        Me.lbl作者名.Text = "作者名"
        Me.lbl作者名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl作者名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作者名
        '
        Me.作者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名.HighlightText = True
        Me.GcIme1.SetKanaMode(Me.作者名, GrapeCity.Win.Editors.KanaMode.Hiragana)
        Me.作者名.Location = New System.Drawing.Point(110, 2)
        Me.作者名.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.作者名.MaxLength = 60
        Me.作者名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.作者名.Name = "作者名"
        Me.GcIme1.SetReadingStringOutput(Me.作者名, New GrapeCity.Win.Editors.ReadingStringOutput(Me.作者名かな, GrapeCity.Win.Editors.ReadingStringOutputMode.Hiragana))
        Me.GcShortcut1.SetShortcuts(Me.作者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.作者名, Me.作者名, Me.作者名, Me.作者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名.Size = New System.Drawing.Size(400, 24)
        Me.作者名.TabIndex = 1
        '
        'lbl作者名かな
        '
        Me.lbl作者名かな.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者名かな.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者名かな.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者名かな.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作者名かな.Location = New System.Drawing.Point(6, 30)
        Me.lbl作者名かな.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者名かな.Name = "lbl作者名かな"
        Me.lbl作者名かな.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者名かな.TabIndex = 2
        Me.lbl作者名かな.Text = "ふりがな"
        Me.lbl作者名かな.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl作者名かな.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作者名かな
        '
        Me.作者名かな.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名かな.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名かな.HighlightText = True
        Me.作者名かな.Location = New System.Drawing.Point(110, 30)
        Me.作者名かな.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.作者名かな.MaxLength = 120
        Me.作者名かな.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.作者名かな.Name = "作者名かな"
        Me.GcShortcut1.SetShortcuts(Me.作者名かな, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.作者名かな, Me.作者名かな, Me.作者名かな, Me.作者名かな}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名かな.Size = New System.Drawing.Size(400, 24)
        Me.作者名かな.TabIndex = 3
        '
        'lbl作品名英語
        '
        Me.lbl作品名英語.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名英語.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名英語.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名英語.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作品名英語.Location = New System.Drawing.Point(6, 58)
        Me.lbl作品名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名英語.Name = "lbl作品名英語"
        Me.lbl作品名英語.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名英語.TabIndex = 4
        Me.lbl作品名英語.Text = "英語名"
        Me.lbl作品名英語.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl作品名英語.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作者名英語
        '
        Me.作者名英語.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名英語.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名英語.HighlightText = True
        Me.作者名英語.Location = New System.Drawing.Point(110, 58)
        Me.作者名英語.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.作者名英語.MaxLength = 120
        Me.作者名英語.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Element
        Me.作者名英語.Name = "作者名英語"
        Me.GcShortcut1.SetShortcuts(Me.作者名英語, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.作者名英語, Me.作者名英語, Me.作者名英語, Me.作者名英語}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名英語.Size = New System.Drawing.Size(400, 24)
        Me.作者名英語.TabIndex = 5
        '
        'lbl生年
        '
        Me.lbl生年.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl生年.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl生年.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl生年.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl生年.Location = New System.Drawing.Point(6, 86)
        Me.lbl生年.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl生年.Name = "lbl生年"
        Me.lbl生年.Size = New System.Drawing.Size(100, 24)
        Me.lbl生年.TabIndex = 6
        Me.lbl生年.Text = "生年"
        Me.lbl生年.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl生年.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '生西暦年
        '
        Me.生西暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生西暦年.Format = "9A"
        Me.生西暦年.HighlightText = True
        Me.生西暦年.Location = New System.Drawing.Point(110, 86)
        Me.生西暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.生西暦年.MaxLength = 6
        Me.生西暦年.Name = "生西暦年"
        Me.GcShortcut1.SetShortcuts(Me.生西暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.生西暦年, Me.生西暦年, Me.生西暦年, Me.生西暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.生西暦年.Size = New System.Drawing.Size(60, 24)
        Me.生西暦年.TabIndex = 7
        '
        'GcLabel6
        '
        Me.GcLabel6.AutoSize = True
        Me.GcLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel6.Location = New System.Drawing.Point(174, 90)
        Me.GcLabel6.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel6.Name = "GcLabel6"
        Me.GcLabel6.Size = New System.Drawing.Size(76, 17)
        Me.GcLabel6.TabIndex = 8
        Me.GcLabel6.Text = "年　（元号等"
        '
        '生和暦年
        '
        Me.生和暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.生和暦年.HighlightText = True
        Me.生和暦年.Location = New System.Drawing.Point(254, 86)
        Me.生和暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.生和暦年.MaxLength = 6
        Me.生和暦年.Name = "生和暦年"
        Me.GcShortcut1.SetShortcuts(Me.生和暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.生和暦年, Me.生和暦年, Me.生和暦年, Me.生和暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.生和暦年.Size = New System.Drawing.Size(90, 24)
        Me.生和暦年.TabIndex = 9
        '
        'GcLabel7
        '
        Me.GcLabel7.AutoSize = True
        Me.GcLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel7.Location = New System.Drawing.Point(348, 90)
        Me.GcLabel7.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel7.Name = "GcLabel7"
        Me.GcLabel7.Size = New System.Drawing.Size(27, 17)
        Me.GcLabel7.TabIndex = 10
        Me.GcLabel7.Text = "年）"
        '
        'lbl生年スペーサー
        '
        Me.lbl生年スペーサー.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl生年スペーサー.Location = New System.Drawing.Point(382, 89)
        Me.lbl生年スペーサー.Margin = New System.Windows.Forms.Padding(5)
        Me.lbl生年スペーサー.Name = "lbl生年スペーサー"
        Me.lbl生年スペーサー.Size = New System.Drawing.Size(59, 18)
        Me.lbl生年スペーサー.TabIndex = 19
        '
        'btn元号西暦変換1
        '
        Me.btn元号西暦変換1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn元号西暦変換1.Location = New System.Drawing.Point(448, 86)
        Me.btn元号西暦変換1.Margin = New System.Windows.Forms.Padding(2, 2, 102, 2)
        Me.btn元号西暦変換1.Name = "btn元号西暦変換1"
        Me.btn元号西暦変換1.Size = New System.Drawing.Size(140, 24)
        Me.btn元号西暦変換1.TabIndex = 11
        Me.btn元号西暦変換1.Text = "元号 → 西暦 変換"
        Me.btn元号西暦変換1.UseVisualStyleBackColor = True
        '
        'lbl没年
        '
        Me.lbl没年.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl没年.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl没年.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl没年.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.ForwardDiagonal, GrapeCity.Win.Common.GradientDirection.ToTop, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl没年.Location = New System.Drawing.Point(6, 114)
        Me.lbl没年.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl没年.Name = "lbl没年"
        Me.lbl没年.Size = New System.Drawing.Size(100, 24)
        Me.lbl没年.TabIndex = 12
        Me.lbl没年.Text = "没年"
        Me.lbl没年.TextHAlign = GrapeCity.Win.Common.TextHAlign.Justify
        Me.lbl没年.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '没西暦年
        '
        Me.没西暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.没西暦年.Format = "9A"
        Me.没西暦年.HighlightText = True
        Me.没西暦年.Location = New System.Drawing.Point(110, 114)
        Me.没西暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.没西暦年.MaxLength = 6
        Me.没西暦年.Name = "没西暦年"
        Me.GcShortcut1.SetShortcuts(Me.没西暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.没西暦年, Me.没西暦年, Me.没西暦年, Me.没西暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.没西暦年.Size = New System.Drawing.Size(60, 24)
        Me.没西暦年.TabIndex = 13
        '
        'GcLabel10
        '
        Me.GcLabel10.AutoSize = True
        Me.GcLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel10.Location = New System.Drawing.Point(174, 118)
        Me.GcLabel10.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel10.Name = "GcLabel10"
        Me.GcLabel10.Size = New System.Drawing.Size(76, 17)
        Me.GcLabel10.TabIndex = 14
        Me.GcLabel10.Text = "年　（元号等"
        '
        '没和暦年
        '
        Me.没和暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.没和暦年.HighlightText = True
        Me.没和暦年.Location = New System.Drawing.Point(254, 114)
        Me.没和暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.没和暦年.MaxLength = 6
        Me.没和暦年.Name = "没和暦年"
        Me.GcShortcut1.SetShortcuts(Me.没和暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.没和暦年, Me.没和暦年, Me.没和暦年, Me.没和暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.没和暦年.Size = New System.Drawing.Size(90, 24)
        Me.没和暦年.TabIndex = 15
        '
        'GcLabel11
        '
        Me.GcLabel11.AutoSize = True
        Me.GcLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel11.Location = New System.Drawing.Point(348, 118)
        Me.GcLabel11.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel11.Name = "GcLabel11"
        Me.GcLabel11.Size = New System.Drawing.Size(27, 17)
        Me.GcLabel11.TabIndex = 16
        Me.GcLabel11.Text = "年）"
        '
        '存命YN
        '
        Me.存命YN.AutoSize = True
        Me.存命YN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.存命YN.Location = New System.Drawing.Point(382, 117)
        Me.存命YN.Margin = New System.Windows.Forms.Padding(5)
        Me.存命YN.Name = "存命YN"
        Me.存命YN.Size = New System.Drawing.Size(59, 18)
        Me.存命YN.TabIndex = 17
        Me.存命YN.Text = "存命"
        Me.存命YN.UseVisualStyleBackColor = True
        '
        'btn元号西暦変換2
        '
        Me.btn元号西暦変換2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn元号西暦変換2.Location = New System.Drawing.Point(448, 114)
        Me.btn元号西暦変換2.Margin = New System.Windows.Forms.Padding(2, 2, 102, 2)
        Me.btn元号西暦変換2.Name = "btn元号西暦変換2"
        Me.btn元号西暦変換2.Size = New System.Drawing.Size(140, 24)
        Me.btn元号西暦変換2.TabIndex = 18
        Me.btn元号西暦変換2.Text = "元号 → 西暦 変換"
        Me.btn元号西暦変換2.UseVisualStyleBackColor = True
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.ForeColor = System.Drawing.Color.Brown
        Me.GcLabel1.Location = New System.Drawing.Point(110, 146)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(106, 6, 2, 2)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(511, 17)
        Me.GcLabel1.TabIndex = 14
        Me.GcLabel1.Text = "（生年・没年が紀元前の場合は、西暦年の数字の前に BC を付加します。　例：　BC123　など）"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.btn閉じるH)
        Me.pnlHeader.Controls.Add(Me.btn保存H)
        Me.pnlHeader.Controls.Add(Me.pnlTitle)
        Me.pnlHeader.Controls.Add(Me.ShapeContainer3)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(760, 65)
        Me.pnlHeader.TabIndex = 9
        '
        'btn閉じるH
        '
        Me.btn閉じるH.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じるH.Location = New System.Drawing.Point(651, 15)
        Me.btn閉じるH.Name = "btn閉じるH"
        Me.btn閉じるH.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じるH.TabIndex = 3
        Me.btn閉じるH.Text = "閉じる(&C)"
        Me.btn閉じるH.UseVisualStyleBackColor = True
        '
        'btn保存H
        '
        Me.btn保存H.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存H.Location = New System.Drawing.Point(545, 15)
        Me.btn保存H.Name = "btn保存H"
        Me.btn保存H.Size = New System.Drawing.Size(100, 32)
        Me.btn保存H.TabIndex = 2
        Me.btn保存H.Text = "保存(&S)"
        Me.btn保存H.UseVisualStyleBackColor = True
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
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(221, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "作 者 情 報 編 集"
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
        '更新日時
        '
        Me.更新日時.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.更新日時.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.更新日時.Location = New System.Drawing.Point(765, 0)
        Me.更新日時.Margin = New System.Windows.Forms.Padding(2)
        Me.更新日時.Name = "更新日時"
        Me.GcShortcut1.SetShortcuts(Me.更新日時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.更新日時, Me.更新日時, Me.更新日時, Me.更新日時}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.更新日時.Size = New System.Drawing.Size(24, 24)
        Me.更新日時.TabIndex = 180
        Me.更新日時.Visible = False
        '
        '更新前作者名
        '
        Me.更新前作者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.更新前作者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.更新前作者名.Location = New System.Drawing.Point(765, 28)
        Me.更新前作者名.Margin = New System.Windows.Forms.Padding(2)
        Me.更新前作者名.Name = "更新前作者名"
        Me.GcShortcut1.SetShortcuts(Me.更新前作者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.GcShortcut1, Me.更新前作者名, Me.更新前作者名, Me.更新前作者名, Me.更新前作者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.更新前作者名.Size = New System.Drawing.Size(24, 24)
        Me.更新前作者名.TabIndex = 181
        Me.更新前作者名.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'f222_作者編集
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 480)
        Me.Controls.Add(Me.更新前作者名)
        Me.Controls.Add(Me.更新日時)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "222")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "f222_作者編集"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "作者情報編集"
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlOuter.PerformLayout()
        Me.pnlFooter.ResumeLayout(False)
        Me.flpRow2.ResumeLayout(False)
        CType(Me.解説和文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.解説英文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展示キャプション和文, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.展示キャプション英文, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpRow1.ResumeLayout(False)
        Me.flpRow1.PerformLayout()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名かな, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名英語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.生西暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.生和暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.没西暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.没和暦年, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.更新日時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.更新前作者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents flpRow1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl作者名 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl作者名かな As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名かな As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents lbl作品名英語 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 作者名英語 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 更新日時 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents btn閉じるF As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存F As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btn閉じるH As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存H As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents lbl生年 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 生西暦年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 生和暦年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn元号西暦変換1 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents lbl没年 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 没西暦年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 没和暦年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn元号西暦変換2 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents flpRow2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl解説和文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 解説和文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl解説英文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 解説英文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl展示キャプション和文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 展示キャプション和文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents lbl展示キャプション英文 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 展示キャプション英文 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 存命YN As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents 更新前作者名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents lbl生年スペーサー As GrapeCity.Win.Buttons.GcLabel
End Class
