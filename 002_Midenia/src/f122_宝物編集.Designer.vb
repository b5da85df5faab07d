Partial Class f122_宝物編集
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f122_宝物編集))
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlFooter = New System.Windows.Forms.Panel()
        Me.btn閉じるF = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存F = New GrapeCity.Win.Buttons.GcButton()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.flpRow5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl国時代 = New GrapeCity.Win.Buttons.GcLabel()
        Me.製作国時代1ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.製作国時代2ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl製作年月 = New GrapeCity.Win.Buttons.GcLabel()
        Me.製作西暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.製作和暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.製作月 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn元号西暦変換2 = New GrapeCity.Win.Buttons.GcButton()
        Me.lbl製作年代 = New GrapeCity.Win.Buttons.GcLabel()
        Me.製作年代 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl材質技法 = New GrapeCity.Win.Buttons.GcLabel()
        Me.材質技法 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lblサイズ = New GrapeCity.Win.Buttons.GcLabel()
        Me.サイズ = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl員数 = New GrapeCity.Win.Buttons.GcLabel()
        Me.員数 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl付属物 = New GrapeCity.Win.Buttons.GcLabel()
        Me.付属物 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl讃銘遺文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.讃銘遺文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl解説和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.解説和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl解説英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.解説英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl展示キャプション和文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.展示キャプション和文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl展示キャプション英文 = New GrapeCity.Win.Buttons.GcLabel()
        Me.展示キャプション英文 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl宝物備考 = New GrapeCity.Win.Buttons.GcLabel()
        Me.宝物備考 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.flpRow4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblファイル = New GrapeCity.Win.Buttons.GcLabel()
        Me.flpRow4A = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlファイル0 = New System.Windows.Forms.Panel()
        Me.DPI0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Height0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Wide0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.FileSize0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ファイルパス0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.添付ファイルID0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lblコメント0 = New System.Windows.Forms.Label()
        Me.lblファイル名0 = New System.Windows.Forms.Label()
        Me.コメント0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.btnファイル削除0 = New GrapeCity.Win.Buttons.GcButton()
        Me.ファイル名0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ファイル画像0 = New System.Windows.Forms.PictureBox()
        Me.pnlFileAdd = New System.Windows.Forms.Panel()
        Me.lblFileAdd = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.flpRow3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl文化財指定名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl文化財指定行政 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定行政都道府県ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton7 = New GrapeCity.Win.Editors.DropDownButton()
        Me.文化財指定行政 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl文化財指定番号 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl文化財指定年月日 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定西暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定和暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定月 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.文化財指定日 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn元号西暦変換1 = New GrapeCity.Win.Buttons.GcButton()
        Me.lbl所蔵者名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.所蔵者名 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton8 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl委託先名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.委託先名 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton9 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl貸出用写真 = New GrapeCity.Win.Buttons.GcLabel()
        Me.貸出用写真ネガフィルムYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出用写真スライドYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.貸出用写真電子データYN = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.flpRow2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl作者 = New GrapeCity.Win.Buttons.GcLabel()
        Me.flpRow2A = New System.Windows.Forms.FlowLayoutPanel()
        Me.作者名0 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者役割0 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.btn作者削除0 = New GrapeCity.Win.Buttons.GcButton()
        Me.flpRow1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl整理番号 = New GrapeCity.Win.Buttons.GcLabel()
        Me.整理番号 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl作品分類 = New GrapeCity.Win.Buttons.GcLabel()
        Me.作品分類1ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.作品分類2ID = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl作品名 = New GrapeCity.Win.Buttons.GcLabel()
        Me.作品名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl作品名かな = New GrapeCity.Win.Buttons.GcLabel()
        Me.作品名かな = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lbl作品名英語 = New GrapeCity.Win.Buttons.GcLabel()
        Me.作品名英語 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.btn閉じるH = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存H = New GrapeCity.Win.Buttons.GcButton()
        Me.pnlTitle = New System.Windows.Forms.Panel()
        Me.lblTitle = New GrapeCity.Win.Buttons.GcLabel()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.作品画像 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者役割 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.作者名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.更新日時 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.作者名候補 = New GrapeCity.Win.Editors.GcListBox()
        Me.ListColumn1 = New GrapeCity.Win.Editors.ListColumn()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.pnlOuter.SuspendLayout()
        Me.pnlFooter.SuspendLayout()
        Me.flpRow5.SuspendLayout()
        CType(Me.製作国時代1ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.製作国時代2ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.製作西暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.製作和暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.製作月, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.flpRow4.SuspendLayout()
        Me.flpRow4A.SuspendLayout()
        Me.pnlファイル0.SuspendLayout()
        CType(Me.DPI0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Height0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wide0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSize0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ファイルパス0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.添付ファイルID0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.コメント0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ファイル名0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ファイル画像0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFileAdd.SuspendLayout()
        Me.flpRow3.SuspendLayout()
        CType(Me.文化財指定ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定行政都道府県ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定行政, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定西暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定和暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.文化財指定日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.所蔵者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.委託先名, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpRow2.SuspendLayout()
        Me.flpRow2A.SuspendLayout()
        CType(Me.作者名0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者役割0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpRow1.SuspendLayout()
        CType(Me.整理番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品分類1ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品分類2ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名かな, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作品名英語, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        CType(Me.作品画像, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者役割, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.更新日時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.作者名候補, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlOuter
        '
        Me.pnlOuter.Controls.Add(Me.pnlFooter)
        Me.pnlOuter.Controls.Add(Me.flpRow5)
        Me.pnlOuter.Controls.Add(Me.flpRow4)
        Me.pnlOuter.Controls.Add(Me.flpRow3)
        Me.pnlOuter.Controls.Add(Me.flpRow2)
        Me.pnlOuter.Controls.Add(Me.flpRow1)
        Me.pnlOuter.Controls.Add(Me.pnlHeader)
        Me.pnlOuter.Location = New System.Drawing.Point(0, 0)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(760, 1040)
        Me.pnlOuter.TabIndex = 0
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.btn閉じるF)
        Me.pnlFooter.Controls.Add(Me.btn保存F)
        Me.pnlFooter.Controls.Add(Me.ShapeContainer2)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFooter.Location = New System.Drawing.Point(0, 965)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 65)
        Me.pnlFooter.TabIndex = 6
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
        'flpRow5
        '
        Me.flpRow5.AutoSize = True
        Me.flpRow5.Controls.Add(Me.lbl国時代)
        Me.flpRow5.Controls.Add(Me.製作国時代1ID)
        Me.flpRow5.Controls.Add(Me.製作国時代2ID)
        Me.flpRow5.Controls.Add(Me.lbl製作年月)
        Me.flpRow5.Controls.Add(Me.製作西暦年)
        Me.flpRow5.Controls.Add(Me.GcLabel3)
        Me.flpRow5.Controls.Add(Me.製作和暦年)
        Me.flpRow5.Controls.Add(Me.GcLabel4)
        Me.flpRow5.Controls.Add(Me.製作月)
        Me.flpRow5.Controls.Add(Me.GcLabel5)
        Me.flpRow5.Controls.Add(Me.btn元号西暦変換2)
        Me.flpRow5.Controls.Add(Me.lbl製作年代)
        Me.flpRow5.Controls.Add(Me.製作年代)
        Me.flpRow5.Controls.Add(Me.lbl材質技法)
        Me.flpRow5.Controls.Add(Me.材質技法)
        Me.flpRow5.Controls.Add(Me.lblサイズ)
        Me.flpRow5.Controls.Add(Me.サイズ)
        Me.flpRow5.Controls.Add(Me.lbl員数)
        Me.flpRow5.Controls.Add(Me.員数)
        Me.flpRow5.Controls.Add(Me.lbl付属物)
        Me.flpRow5.Controls.Add(Me.付属物)
        Me.flpRow5.Controls.Add(Me.lbl讃銘遺文)
        Me.flpRow5.Controls.Add(Me.讃銘遺文)
        Me.flpRow5.Controls.Add(Me.lbl解説和文)
        Me.flpRow5.Controls.Add(Me.解説和文)
        Me.flpRow5.Controls.Add(Me.lbl解説英文)
        Me.flpRow5.Controls.Add(Me.解説英文)
        Me.flpRow5.Controls.Add(Me.lbl展示キャプション和文)
        Me.flpRow5.Controls.Add(Me.展示キャプション和文)
        Me.flpRow5.Controls.Add(Me.lbl展示キャプション英文)
        Me.flpRow5.Controls.Add(Me.展示キャプション英文)
        Me.flpRow5.Controls.Add(Me.lbl宝物備考)
        Me.flpRow5.Controls.Add(Me.宝物備考)
        Me.flpRow5.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow5.Location = New System.Drawing.Point(0, 601)
        Me.flpRow5.Name = "flpRow5"
        Me.flpRow5.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.flpRow5.Size = New System.Drawing.Size(760, 364)
        Me.flpRow5.TabIndex = 5
        '
        'lbl国時代
        '
        Me.lbl国時代.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl国時代.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl国時代.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl国時代.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl国時代.Location = New System.Drawing.Point(6, 2)
        Me.lbl国時代.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl国時代.Name = "lbl国時代"
        Me.lbl国時代.Size = New System.Drawing.Size(100, 24)
        Me.lbl国時代.TabIndex = 0
        Me.lbl国時代.Text = "国・時代"
        Me.lbl国時代.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl国時代.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '製作国時代1ID
        '
        Me.製作国時代1ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.製作国時代1ID.DropDown.AllowResize = False
        Me.製作国時代1ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.製作国時代1ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作国時代1ID.ListHeaderPane.Height = 22
        Me.製作国時代1ID.ListHeaderPane.Visible = False
        Me.製作国時代1ID.Location = New System.Drawing.Point(110, 2)
        Me.製作国時代1ID.Margin = New System.Windows.Forms.Padding(2)
        Me.製作国時代1ID.MaxDropDownItems = 15
        Me.製作国時代1ID.Name = "製作国時代1ID"
        Me.GcShortcut1.SetShortcuts(Me.製作国時代1ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作国時代1ID, Me.製作国時代1ID, Me.製作国時代1ID, Me.製作国時代1ID, Me.製作国時代1ID, Me.製作国時代1ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.製作国時代1ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.製作国時代1ID.Size = New System.Drawing.Size(100, 24)
        Me.製作国時代1ID.Spin.Wrap = False
        Me.製作国時代1ID.TabIndex = 1
        Me.製作国時代1ID.TextSubItemIndex = 1
        Me.製作国時代1ID.UseCompatibleDrawing = True
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        '製作国時代2ID
        '
        Me.製作国時代2ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.製作国時代2ID.DropDown.AllowResize = False
        Me.製作国時代2ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.製作国時代2ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作国時代2ID.ListHeaderPane.Height = 22
        Me.製作国時代2ID.ListHeaderPane.Visible = False
        Me.製作国時代2ID.Location = New System.Drawing.Point(214, 2)
        Me.製作国時代2ID.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.製作国時代2ID.MaxDropDownItems = 15
        Me.製作国時代2ID.Name = "製作国時代2ID"
        Me.GcShortcut1.SetShortcuts(Me.製作国時代2ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作国時代2ID, Me.製作国時代2ID, Me.製作国時代2ID, Me.製作国時代2ID, Me.製作国時代2ID, Me.製作国時代2ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.製作国時代2ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.製作国時代2ID.Size = New System.Drawing.Size(140, 24)
        Me.製作国時代2ID.Spin.Wrap = False
        Me.製作国時代2ID.TabIndex = 2
        Me.製作国時代2ID.TextSubItemIndex = 1
        Me.製作国時代2ID.UseCompatibleDrawing = True
        '
        'DropDownButton5
        '
        Me.DropDownButton5.Name = "DropDownButton5"
        '
        'lbl製作年月
        '
        Me.lbl製作年月.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl製作年月.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl製作年月.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl製作年月.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl製作年月.Location = New System.Drawing.Point(6, 30)
        Me.lbl製作年月.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl製作年月.Name = "lbl製作年月"
        Me.lbl製作年月.Size = New System.Drawing.Size(100, 24)
        Me.lbl製作年月.TabIndex = 3
        Me.lbl製作年月.Text = "製作年月"
        Me.lbl製作年月.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl製作年月.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '製作西暦年
        '
        Me.製作西暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作西暦年.Format = "9"
        Me.製作西暦年.HighlightText = True
        Me.製作西暦年.Location = New System.Drawing.Point(110, 30)
        Me.製作西暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.製作西暦年.MaxLength = 4
        Me.製作西暦年.Name = "製作西暦年"
        Me.GcShortcut1.SetShortcuts(Me.製作西暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作西暦年, Me.製作西暦年, Me.製作西暦年, Me.製作西暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.製作西暦年.Size = New System.Drawing.Size(60, 24)
        Me.製作西暦年.TabIndex = 4
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(174, 34)
        Me.GcLabel3.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(76, 17)
        Me.GcLabel3.TabIndex = 5
        Me.GcLabel3.Text = "年　（元号等"
        '
        '製作和暦年
        '
        Me.製作和暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作和暦年.HighlightText = True
        Me.製作和暦年.Location = New System.Drawing.Point(254, 30)
        Me.製作和暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.製作和暦年.MaxLength = 6
        Me.製作和暦年.Name = "製作和暦年"
        Me.GcShortcut1.SetShortcuts(Me.製作和暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作和暦年, Me.製作和暦年, Me.製作和暦年, Me.製作和暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.製作和暦年.Size = New System.Drawing.Size(90, 24)
        Me.製作和暦年.TabIndex = 6
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(348, 34)
        Me.GcLabel4.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(27, 17)
        Me.GcLabel4.TabIndex = 7
        Me.GcLabel4.Text = "年）"
        '
        '製作月
        '
        Me.製作月.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作月.Format = "9"
        Me.製作月.HighlightText = True
        Me.製作月.Location = New System.Drawing.Point(379, 30)
        Me.製作月.Margin = New System.Windows.Forms.Padding(2)
        Me.製作月.MaxLength = 2
        Me.製作月.Name = "製作月"
        Me.GcShortcut1.SetShortcuts(Me.製作月, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作月, Me.製作月, Me.製作月, Me.製作月}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.製作月.Size = New System.Drawing.Size(60, 24)
        Me.製作月.TabIndex = 8
        '
        'GcLabel5
        '
        Me.GcLabel5.AutoSize = True
        Me.GcLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel5.Location = New System.Drawing.Point(443, 34)
        Me.GcLabel5.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel5.Name = "GcLabel5"
        Me.GcLabel5.Size = New System.Drawing.Size(20, 17)
        Me.GcLabel5.TabIndex = 9
        Me.GcLabel5.Text = "月"
        '
        'btn元号西暦変換2
        '
        Me.btn元号西暦変換2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn元号西暦変換2.Location = New System.Drawing.Point(467, 30)
        Me.btn元号西暦変換2.Margin = New System.Windows.Forms.Padding(2, 2, 102, 2)
        Me.btn元号西暦変換2.Name = "btn元号西暦変換2"
        Me.btn元号西暦変換2.Size = New System.Drawing.Size(140, 24)
        Me.btn元号西暦変換2.TabIndex = 10
        Me.btn元号西暦変換2.Text = "元号 → 西暦 変換"
        Me.btn元号西暦変換2.UseVisualStyleBackColor = True
        '
        'lbl製作年代
        '
        Me.lbl製作年代.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl製作年代.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl製作年代.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl製作年代.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl製作年代.Location = New System.Drawing.Point(6, 58)
        Me.lbl製作年代.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl製作年代.Name = "lbl製作年代"
        Me.lbl製作年代.Size = New System.Drawing.Size(100, 24)
        Me.lbl製作年代.TabIndex = 11
        Me.lbl製作年代.Text = "製作年代"
        Me.lbl製作年代.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl製作年代.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '製作年代
        '
        Me.製作年代.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.製作年代.HighlightText = True
        Me.製作年代.Location = New System.Drawing.Point(110, 58)
        Me.製作年代.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.製作年代.MaxLength = 40
        Me.製作年代.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.製作年代.Name = "製作年代"
        Me.GcShortcut1.SetShortcuts(Me.製作年代, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.製作年代, Me.製作年代, Me.製作年代, Me.製作年代}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.製作年代.Size = New System.Drawing.Size(400, 24)
        Me.製作年代.TabIndex = 12
        '
        'lbl材質技法
        '
        Me.lbl材質技法.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl材質技法.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl材質技法.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl材質技法.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl材質技法.Location = New System.Drawing.Point(6, 86)
        Me.lbl材質技法.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl材質技法.Name = "lbl材質技法"
        Me.lbl材質技法.Size = New System.Drawing.Size(100, 24)
        Me.lbl材質技法.TabIndex = 14
        Me.lbl材質技法.Text = "材質・技法"
        Me.lbl材質技法.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl材質技法.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '材質技法
        '
        Me.材質技法.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.材質技法.HighlightText = True
        Me.材質技法.Location = New System.Drawing.Point(110, 86)
        Me.材質技法.Margin = New System.Windows.Forms.Padding(2)
        Me.材質技法.MaxLength = 4000
        Me.材質技法.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.材質技法.Multiline = True
        Me.材質技法.Name = "材質技法"
        Me.GcShortcut1.SetShortcuts(Me.材質技法, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.材質技法, Me.材質技法, Me.材質技法, Me.材質技法}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.材質技法.Size = New System.Drawing.Size(640, 24)
        Me.材質技法.TabIndex = 15
        '
        'lblサイズ
        '
        Me.lblサイズ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblサイズ.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lblサイズ.Location = New System.Drawing.Point(6, 114)
        Me.lblサイズ.Margin = New System.Windows.Forms.Padding(2)
        Me.lblサイズ.Name = "lblサイズ"
        Me.lblサイズ.Size = New System.Drawing.Size(100, 24)
        Me.lblサイズ.TabIndex = 16
        Me.lblサイズ.Text = "サイズ"
        Me.lblサイズ.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lblサイズ.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'サイズ
        '
        Me.サイズ.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.サイズ.HighlightText = True
        Me.サイズ.Location = New System.Drawing.Point(110, 114)
        Me.サイズ.Margin = New System.Windows.Forms.Padding(2)
        Me.サイズ.MaxLength = 4000
        Me.サイズ.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.サイズ.Multiline = True
        Me.サイズ.Name = "サイズ"
        Me.GcShortcut1.SetShortcuts(Me.サイズ, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.サイズ, Me.サイズ, Me.サイズ, Me.サイズ}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.サイズ.Size = New System.Drawing.Size(640, 24)
        Me.サイズ.TabIndex = 17
        '
        'lbl員数
        '
        Me.lbl員数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl員数.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl員数.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl員数.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl員数.Location = New System.Drawing.Point(6, 142)
        Me.lbl員数.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl員数.Name = "lbl員数"
        Me.lbl員数.Size = New System.Drawing.Size(100, 24)
        Me.lbl員数.TabIndex = 18
        Me.lbl員数.Text = "員数"
        Me.lbl員数.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl員数.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '員数
        '
        Me.員数.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.員数.HighlightText = True
        Me.員数.Location = New System.Drawing.Point(110, 142)
        Me.員数.Margin = New System.Windows.Forms.Padding(2)
        Me.員数.MaxLength = 60
        Me.員数.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.員数.Name = "員数"
        Me.GcShortcut1.SetShortcuts(Me.員数, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.員数, Me.員数, Me.員数, Me.員数}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.員数.Size = New System.Drawing.Size(640, 24)
        Me.員数.TabIndex = 19
        '
        'lbl付属物
        '
        Me.lbl付属物.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl付属物.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl付属物.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl付属物.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl付属物.Location = New System.Drawing.Point(6, 170)
        Me.lbl付属物.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl付属物.Name = "lbl付属物"
        Me.lbl付属物.Size = New System.Drawing.Size(100, 24)
        Me.lbl付属物.TabIndex = 20
        Me.lbl付属物.Text = "付属物"
        Me.lbl付属物.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl付属物.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '付属物
        '
        Me.付属物.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.付属物.HighlightText = True
        Me.付属物.LineSpace = 2
        Me.付属物.Location = New System.Drawing.Point(110, 170)
        Me.付属物.Margin = New System.Windows.Forms.Padding(2)
        Me.付属物.MaxLength = 4000
        Me.付属物.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.付属物.Multiline = True
        Me.付属物.Name = "付属物"
        Me.GcShortcut1.SetShortcuts(Me.付属物, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.付属物, Me.付属物, Me.付属物, Me.付属物}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.付属物.Size = New System.Drawing.Size(640, 24)
        Me.付属物.TabIndex = 21
        '
        'lbl讃銘遺文
        '
        Me.lbl讃銘遺文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl讃銘遺文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl讃銘遺文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl讃銘遺文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl讃銘遺文.Location = New System.Drawing.Point(6, 198)
        Me.lbl讃銘遺文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl讃銘遺文.Name = "lbl讃銘遺文"
        Me.lbl讃銘遺文.Size = New System.Drawing.Size(100, 24)
        Me.lbl讃銘遺文.TabIndex = 22
        Me.lbl讃銘遺文.Text = "讃・銘・遺文"
        Me.lbl讃銘遺文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl讃銘遺文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '讃銘遺文
        '
        Me.讃銘遺文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.讃銘遺文.HighlightText = True
        Me.讃銘遺文.LineSpace = 2
        Me.讃銘遺文.Location = New System.Drawing.Point(110, 198)
        Me.讃銘遺文.Margin = New System.Windows.Forms.Padding(2)
        Me.讃銘遺文.MaxLength = 4000
        Me.讃銘遺文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.讃銘遺文.Multiline = True
        Me.讃銘遺文.Name = "讃銘遺文"
        Me.GcShortcut1.SetShortcuts(Me.讃銘遺文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.讃銘遺文, Me.讃銘遺文, Me.讃銘遺文, Me.讃銘遺文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.讃銘遺文.Size = New System.Drawing.Size(640, 24)
        Me.讃銘遺文.TabIndex = 23
        '
        'lbl解説和文
        '
        Me.lbl解説和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl解説和文.Location = New System.Drawing.Point(6, 226)
        Me.lbl解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説和文.Name = "lbl解説和文"
        Me.lbl解説和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説和文.TabIndex = 24
        Me.lbl解説和文.Text = "解説 和文"
        Me.lbl解説和文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl解説和文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '解説和文
        '
        Me.解説和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説和文.HighlightText = True
        Me.解説和文.LineSpace = 2
        Me.解説和文.Location = New System.Drawing.Point(110, 226)
        Me.解説和文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説和文.MaxLength = 4000
        Me.解説和文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.解説和文.Multiline = True
        Me.解説和文.Name = "解説和文"
        Me.GcShortcut1.SetShortcuts(Me.解説和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.解説和文, Me.解説和文, Me.解説和文, Me.解説和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説和文.Size = New System.Drawing.Size(640, 24)
        Me.解説和文.TabIndex = 25
        '
        'lbl解説英文
        '
        Me.lbl解説英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl解説英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl解説英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl解説英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl解説英文.Location = New System.Drawing.Point(6, 254)
        Me.lbl解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl解説英文.Name = "lbl解説英文"
        Me.lbl解説英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl解説英文.TabIndex = 26
        Me.lbl解説英文.Text = "解説 英文"
        Me.lbl解説英文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl解説英文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '解説英文
        '
        Me.解説英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.解説英文.HighlightText = True
        Me.解説英文.LineSpace = 2
        Me.解説英文.Location = New System.Drawing.Point(110, 254)
        Me.解説英文.Margin = New System.Windows.Forms.Padding(2)
        Me.解説英文.MaxLength = 4000
        Me.解説英文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.解説英文.Multiline = True
        Me.解説英文.Name = "解説英文"
        Me.GcShortcut1.SetShortcuts(Me.解説英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.解説英文, Me.解説英文, Me.解説英文, Me.解説英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.解説英文.Size = New System.Drawing.Size(640, 24)
        Me.解説英文.TabIndex = 27
        '
        'lbl展示キャプション和文
        '
        Me.lbl展示キャプション和文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション和文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション和文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl展示キャプション和文.Location = New System.Drawing.Point(6, 282)
        Me.lbl展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション和文.Name = "lbl展示キャプション和文"
        Me.lbl展示キャプション和文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション和文.TabIndex = 28
        Me.lbl展示キャプション和文.Text = "展示文 和文"
        Me.lbl展示キャプション和文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl展示キャプション和文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '展示キャプション和文
        '
        Me.展示キャプション和文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション和文.HighlightText = True
        Me.展示キャプション和文.LineSpace = 2
        Me.展示キャプション和文.Location = New System.Drawing.Point(110, 282)
        Me.展示キャプション和文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション和文.MaxLength = 4000
        Me.展示キャプション和文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.展示キャプション和文.Multiline = True
        Me.展示キャプション和文.Name = "展示キャプション和文"
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション和文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文, Me.展示キャプション和文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション和文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション和文.TabIndex = 29
        '
        'lbl展示キャプション英文
        '
        Me.lbl展示キャプション英文.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl展示キャプション英文.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl展示キャプション英文.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl展示キャプション英文.Location = New System.Drawing.Point(6, 310)
        Me.lbl展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl展示キャプション英文.Name = "lbl展示キャプション英文"
        Me.lbl展示キャプション英文.Size = New System.Drawing.Size(100, 24)
        Me.lbl展示キャプション英文.TabIndex = 30
        Me.lbl展示キャプション英文.Text = "展示文 英文"
        Me.lbl展示キャプション英文.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl展示キャプション英文.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '展示キャプション英文
        '
        Me.展示キャプション英文.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.展示キャプション英文.HighlightText = True
        Me.展示キャプション英文.LineSpace = 2
        Me.展示キャプション英文.Location = New System.Drawing.Point(110, 310)
        Me.展示キャプション英文.Margin = New System.Windows.Forms.Padding(2)
        Me.展示キャプション英文.MaxLength = 4000
        Me.展示キャプション英文.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.展示キャプション英文.Multiline = True
        Me.展示キャプション英文.Name = "展示キャプション英文"
        Me.GcShortcut1.SetShortcuts(Me.展示キャプション英文, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文, Me.展示キャプション英文}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.展示キャプション英文.Size = New System.Drawing.Size(640, 24)
        Me.展示キャプション英文.TabIndex = 31
        '
        'lbl宝物備考
        '
        Me.lbl宝物備考.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl宝物備考.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl宝物備考.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl宝物備考.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl宝物備考.Location = New System.Drawing.Point(6, 338)
        Me.lbl宝物備考.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl宝物備考.Name = "lbl宝物備考"
        Me.lbl宝物備考.Size = New System.Drawing.Size(100, 24)
        Me.lbl宝物備考.TabIndex = 32
        Me.lbl宝物備考.Text = "備考"
        Me.lbl宝物備考.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl宝物備考.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '宝物備考
        '
        Me.宝物備考.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.宝物備考.HighlightText = True
        Me.宝物備考.LineSpace = 2
        Me.宝物備考.Location = New System.Drawing.Point(110, 338)
        Me.宝物備考.Margin = New System.Windows.Forms.Padding(2)
        Me.宝物備考.MaxLength = 4000
        Me.宝物備考.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.宝物備考.Multiline = True
        Me.宝物備考.Name = "宝物備考"
        Me.GcShortcut1.SetShortcuts(Me.宝物備考, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.宝物備考, Me.宝物備考, Me.宝物備考, Me.宝物備考}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.宝物備考.Size = New System.Drawing.Size(640, 24)
        Me.宝物備考.TabIndex = 33
        '
        'flpRow4
        '
        Me.flpRow4.AutoSize = True
        Me.flpRow4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow4.Controls.Add(Me.lblファイル)
        Me.flpRow4.Controls.Add(Me.flpRow4A)
        Me.flpRow4.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow4.Location = New System.Drawing.Point(0, 453)
        Me.flpRow4.Name = "flpRow4"
        Me.flpRow4.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow4.Size = New System.Drawing.Size(760, 148)
        Me.flpRow4.TabIndex = 4
        '
        'lblファイル
        '
        Me.lblファイル.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblファイル.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblファイル.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblファイル.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lblファイル.Location = New System.Drawing.Point(6, 2)
        Me.lblファイル.Margin = New System.Windows.Forms.Padding(2)
        Me.lblファイル.Name = "lblファイル"
        Me.lblファイル.Size = New System.Drawing.Size(100, 136)
        Me.lblファイル.TabIndex = 0
        Me.lblファイル.Text = "ファイル"
        Me.lblファイル.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lblファイル.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'flpRow4A
        '
        Me.flpRow4A.Controls.Add(Me.pnlファイル0)
        Me.flpRow4A.Controls.Add(Me.pnlFileAdd)
        Me.flpRow4A.Location = New System.Drawing.Point(108, 0)
        Me.flpRow4A.Margin = New System.Windows.Forms.Padding(0)
        Me.flpRow4A.Name = "flpRow4A"
        Me.flpRow4A.Size = New System.Drawing.Size(640, 140)
        Me.flpRow4A.TabIndex = 1
        '
        'pnlファイル0
        '
        Me.pnlファイル0.Controls.Add(Me.DPI0)
        Me.pnlファイル0.Controls.Add(Me.Height0)
        Me.pnlファイル0.Controls.Add(Me.Wide0)
        Me.pnlファイル0.Controls.Add(Me.FileSize0)
        Me.pnlファイル0.Controls.Add(Me.ファイルパス0)
        Me.pnlファイル0.Controls.Add(Me.添付ファイルID0)
        Me.pnlファイル0.Controls.Add(Me.lblコメント0)
        Me.pnlファイル0.Controls.Add(Me.lblファイル名0)
        Me.pnlファイル0.Controls.Add(Me.コメント0)
        Me.pnlファイル0.Controls.Add(Me.btnファイル削除0)
        Me.pnlファイル0.Controls.Add(Me.ファイル名0)
        Me.pnlファイル0.Controls.Add(Me.ファイル画像0)
        Me.pnlファイル0.Location = New System.Drawing.Point(0, 0)
        Me.pnlファイル0.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlファイル0.Name = "pnlファイル0"
        Me.pnlファイル0.Size = New System.Drawing.Size(630, 80)
        Me.pnlファイル0.TabIndex = 0
        Me.pnlファイル0.Visible = False
        '
        'DPI0
        '
        Me.DPI0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.DPI0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DPI0.Location = New System.Drawing.Point(597, 42)
        Me.DPI0.Margin = New System.Windows.Forms.Padding(2)
        Me.DPI0.Name = "DPI0"
        Me.DPI0.Size = New System.Drawing.Size(24, 24)
        Me.DPI0.TabIndex = 194
        Me.DPI0.Visible = False
        '
        'Height0
        '
        Me.Height0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.Height0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Height0.Location = New System.Drawing.Point(569, 42)
        Me.Height0.Margin = New System.Windows.Forms.Padding(2)
        Me.Height0.Name = "Height0"
        Me.Height0.Size = New System.Drawing.Size(24, 24)
        Me.Height0.TabIndex = 193
        Me.Height0.Visible = False
        '
        'Wide0
        '
        Me.Wide0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.Wide0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Wide0.Location = New System.Drawing.Point(541, 42)
        Me.Wide0.Margin = New System.Windows.Forms.Padding(2)
        Me.Wide0.Name = "Wide0"
        Me.Wide0.Size = New System.Drawing.Size(24, 24)
        Me.Wide0.TabIndex = 192
        Me.Wide0.Visible = False
        '
        'FileSize0
        '
        Me.FileSize0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.FileSize0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FileSize0.Location = New System.Drawing.Point(513, 42)
        Me.FileSize0.Margin = New System.Windows.Forms.Padding(2)
        Me.FileSize0.Name = "FileSize0"
        Me.FileSize0.Size = New System.Drawing.Size(24, 24)
        Me.FileSize0.TabIndex = 191
        Me.FileSize0.Visible = False
        '
        'ファイルパス0
        '
        Me.ファイルパス0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ファイルパス0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイルパス0.Location = New System.Drawing.Point(485, 42)
        Me.ファイルパス0.Margin = New System.Windows.Forms.Padding(2)
        Me.ファイルパス0.Name = "ファイルパス0"
        Me.ファイルパス0.Size = New System.Drawing.Size(24, 24)
        Me.ファイルパス0.TabIndex = 0
        Me.ファイルパス0.Visible = False
        '
        '添付ファイルID0
        '
        Me.添付ファイルID0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.添付ファイルID0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.添付ファイルID0.Location = New System.Drawing.Point(457, 42)
        Me.添付ファイルID0.Margin = New System.Windows.Forms.Padding(2)
        Me.添付ファイルID0.Name = "添付ファイルID0"
        Me.添付ファイルID0.Size = New System.Drawing.Size(24, 24)
        Me.添付ファイルID0.TabIndex = 0
        Me.添付ファイルID0.Visible = False
        '
        'lblコメント0
        '
        Me.lblコメント0.AutoSize = True
        Me.lblコメント0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblコメント0.Location = New System.Drawing.Point(93, 48)
        Me.lblコメント0.Name = "lblコメント0"
        Me.lblコメント0.Size = New System.Drawing.Size(44, 13)
        Me.lblコメント0.TabIndex = 2
        Me.lblコメント0.Text = "コメント"
        '
        'lblファイル名0
        '
        Me.lblファイル名0.AutoSize = True
        Me.lblファイル名0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblファイル名0.Location = New System.Drawing.Point(80, 19)
        Me.lblファイル名0.Name = "lblファイル名0"
        Me.lblファイル名0.Size = New System.Drawing.Size(57, 13)
        Me.lblファイル名0.TabIndex = 0
        Me.lblファイル名0.Text = "ファイル名"
        '
        'コメント0
        '
        Me.コメント0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.コメント0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.コメント0.Location = New System.Drawing.Point(143, 42)
        Me.コメント0.Margin = New System.Windows.Forms.Padding(2)
        Me.コメント0.MaxLength = 40
        Me.コメント0.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.コメント0.Name = "コメント0"
        Me.GcShortcut1.SetShortcuts(Me.コメント0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.コメント0, Me.コメント0, Me.コメント0, Me.コメント0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.コメント0.Size = New System.Drawing.Size(300, 24)
        Me.コメント0.TabIndex = 3
        '
        'btnファイル削除0
        '
        Me.btnファイル削除0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnファイル削除0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnファイル削除0.Location = New System.Drawing.Point(457, 14)
        Me.btnファイル削除0.Margin = New System.Windows.Forms.Padding(12, 2, 2, 2)
        Me.btnファイル削除0.Name = "btnファイル削除0"
        Me.btnファイル削除0.Size = New System.Drawing.Size(60, 24)
        Me.btnファイル削除0.TabIndex = 4
        Me.btnファイル削除0.TabStop = False
        Me.btnファイル削除0.Text = "削除"
        Me.btnファイル削除0.UseVisualStyleBackColor = True
        '
        'ファイル名0
        '
        Me.ファイル名0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ファイル名0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイル名0.ForeColor = System.Drawing.Color.Green
        Me.ファイル名0.Location = New System.Drawing.Point(143, 14)
        Me.ファイル名0.Margin = New System.Windows.Forms.Padding(2)
        Me.ファイル名0.Name = "ファイル名0"
        Me.ファイル名0.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.ファイル名0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.ファイル名0, Me.ファイル名0, Me.ファイル名0, Me.ファイル名0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.ファイル名0.Size = New System.Drawing.Size(300, 24)
        Me.ファイル名0.TabIndex = 1
        '
        'ファイル画像0
        '
        Me.ファイル画像0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ファイル画像0.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.ファイル画像0.Location = New System.Drawing.Point(2, 4)
        Me.ファイル画像0.Name = "ファイル画像0"
        Me.ファイル画像0.Size = New System.Drawing.Size(72, 72)
        Me.ファイル画像0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ファイル画像0.TabIndex = 190
        Me.ファイル画像0.TabStop = False
        '
        'pnlFileAdd
        '
        Me.pnlFileAdd.Controls.Add(Me.lblFileAdd)
        Me.pnlFileAdd.Controls.Add(Me.ShapeContainer1)
        Me.pnlFileAdd.Location = New System.Drawing.Point(0, 80)
        Me.pnlFileAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlFileAdd.Name = "pnlFileAdd"
        Me.pnlFileAdd.Size = New System.Drawing.Size(630, 60)
        Me.pnlFileAdd.TabIndex = 999
        '
        'lblFileAdd
        '
        Me.lblFileAdd.AllowDrop = True
        Me.lblFileAdd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFileAdd.ForeColor = System.Drawing.Color.Blue
        Me.lblFileAdd.Location = New System.Drawing.Point(3, 6)
        Me.lblFileAdd.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFileAdd.Name = "lblFileAdd"
        Me.lblFileAdd.Size = New System.Drawing.Size(568, 48)
        Me.lblFileAdd.TabIndex = 0
        Me.lblFileAdd.Text = "ここにファイルをドロップ、またはここをクリックしてファイルを追加してください。"
        Me.lblFileAdd.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        Me.lblFileAdd.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(630, 60)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 5)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(570, 50)
        '
        'flpRow3
        '
        Me.flpRow3.AutoSize = True
        Me.flpRow3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow3.Controls.Add(Me.lbl文化財指定名)
        Me.flpRow3.Controls.Add(Me.文化財指定ID)
        Me.flpRow3.Controls.Add(Me.lbl文化財指定行政)
        Me.flpRow3.Controls.Add(Me.文化財指定行政都道府県ID)
        Me.flpRow3.Controls.Add(Me.文化財指定行政)
        Me.flpRow3.Controls.Add(Me.lbl文化財指定番号)
        Me.flpRow3.Controls.Add(Me.文化財指定番号)
        Me.flpRow3.Controls.Add(Me.lbl文化財指定年月日)
        Me.flpRow3.Controls.Add(Me.文化財指定西暦年)
        Me.flpRow3.Controls.Add(Me.GcLabel6)
        Me.flpRow3.Controls.Add(Me.文化財指定和暦年)
        Me.flpRow3.Controls.Add(Me.GcLabel7)
        Me.flpRow3.Controls.Add(Me.文化財指定月)
        Me.flpRow3.Controls.Add(Me.GcLabel8)
        Me.flpRow3.Controls.Add(Me.文化財指定日)
        Me.flpRow3.Controls.Add(Me.GcLabel9)
        Me.flpRow3.Controls.Add(Me.btn元号西暦変換1)
        Me.flpRow3.Controls.Add(Me.lbl所蔵者名)
        Me.flpRow3.Controls.Add(Me.所蔵者名)
        Me.flpRow3.Controls.Add(Me.lbl委託先名)
        Me.flpRow3.Controls.Add(Me.委託先名)
        Me.flpRow3.Controls.Add(Me.lbl貸出用写真)
        Me.flpRow3.Controls.Add(Me.貸出用写真ネガフィルムYN)
        Me.flpRow3.Controls.Add(Me.貸出用写真スライドYN)
        Me.flpRow3.Controls.Add(Me.貸出用写真電子データYN)
        Me.flpRow3.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow3.Location = New System.Drawing.Point(0, 249)
        Me.flpRow3.Name = "flpRow3"
        Me.flpRow3.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow3.Size = New System.Drawing.Size(760, 204)
        Me.flpRow3.TabIndex = 3
        '
        'lbl文化財指定名
        '
        Me.lbl文化財指定名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl文化財指定名.Location = New System.Drawing.Point(6, 2)
        Me.lbl文化財指定名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定名.Name = "lbl文化財指定名"
        Me.lbl文化財指定名.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定名.TabIndex = 0
        Me.lbl文化財指定名.Text = "文化財指定"
        Me.lbl文化財指定名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '文化財指定ID
        '
        Me.文化財指定ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定ID.DropDown.AllowResize = False
        Me.文化財指定ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.文化財指定ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定ID.ListHeaderPane.Height = 22
        Me.文化財指定ID.ListHeaderPane.Visible = False
        Me.文化財指定ID.Location = New System.Drawing.Point(110, 2)
        Me.文化財指定ID.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.文化財指定ID.MaxDropDownItems = 15
        Me.文化財指定ID.Name = "文化財指定ID"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定ID, Me.文化財指定ID, Me.文化財指定ID, Me.文化財指定ID, Me.文化財指定ID, Me.文化財指定ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.文化財指定ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.文化財指定ID.Size = New System.Drawing.Size(180, 24)
        Me.文化財指定ID.Spin.Wrap = False
        Me.文化財指定ID.TabIndex = 1
        Me.文化財指定ID.TextSubItemIndex = 1
        Me.文化財指定ID.UseCompatibleDrawing = True
        '
        'DropDownButton6
        '
        Me.DropDownButton6.Name = "DropDownButton6"
        '
        'lbl文化財指定行政
        '
        Me.lbl文化財指定行政.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定行政.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定行政.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定行政.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl文化財指定行政.Location = New System.Drawing.Point(6, 30)
        Me.lbl文化財指定行政.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定行政.Name = "lbl文化財指定行政"
        Me.lbl文化財指定行政.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定行政.TabIndex = 2
        Me.lbl文化財指定行政.Text = "指定行政"
        Me.lbl文化財指定行政.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定行政.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '文化財指定行政都道府県ID
        '
        Me.文化財指定行政都道府県ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定行政都道府県ID.DropDown.AllowResize = False
        Me.文化財指定行政都道府県ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.文化財指定行政都道府県ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定行政都道府県ID.ListHeaderPane.Height = 22
        Me.文化財指定行政都道府県ID.ListHeaderPane.Visible = False
        Me.文化財指定行政都道府県ID.Location = New System.Drawing.Point(110, 30)
        Me.文化財指定行政都道府県ID.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定行政都道府県ID.MaxDropDownItems = 15
        Me.文化財指定行政都道府県ID.Name = "文化財指定行政都道府県ID"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定行政都道府県ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定行政都道府県ID, Me.文化財指定行政都道府県ID, Me.文化財指定行政都道府県ID, Me.文化財指定行政都道府県ID, Me.文化財指定行政都道府県ID, Me.文化財指定行政都道府県ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.文化財指定行政都道府県ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton7})
        Me.文化財指定行政都道府県ID.Size = New System.Drawing.Size(120, 24)
        Me.文化財指定行政都道府県ID.Spin.Wrap = False
        Me.文化財指定行政都道府県ID.TabIndex = 3
        Me.文化財指定行政都道府県ID.TextSubItemIndex = 1
        Me.文化財指定行政都道府県ID.UseCompatibleDrawing = True
        '
        'DropDownButton7
        '
        Me.DropDownButton7.Name = "DropDownButton7"
        '
        '文化財指定行政
        '
        Me.文化財指定行政.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.文化財指定行政.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定行政.HighlightText = True
        Me.文化財指定行政.Location = New System.Drawing.Point(234, 30)
        Me.文化財指定行政.Margin = New System.Windows.Forms.Padding(2, 2, 302, 2)
        Me.文化財指定行政.MaxLength = 40
        Me.文化財指定行政.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.文化財指定行政.Name = "文化財指定行政"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定行政, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定行政, Me.文化財指定行政, Me.文化財指定行政, Me.文化財指定行政}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定行政.Size = New System.Drawing.Size(180, 24)
        Me.文化財指定行政.TabIndex = 4
        '
        'lbl文化財指定番号
        '
        Me.lbl文化財指定番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定番号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定番号.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl文化財指定番号.Location = New System.Drawing.Point(6, 58)
        Me.lbl文化財指定番号.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定番号.Name = "lbl文化財指定番号"
        Me.lbl文化財指定番号.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定番号.TabIndex = 5
        Me.lbl文化財指定番号.Text = "指定番号"
        Me.lbl文化財指定番号.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定番号.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '文化財指定番号
        '
        Me.文化財指定番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定番号.HighlightText = True
        Me.文化財指定番号.Location = New System.Drawing.Point(110, 58)
        Me.文化財指定番号.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.文化財指定番号.MaxLength = 40
        Me.文化財指定番号.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.文化財指定番号.Name = "文化財指定番号"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定番号, Me.文化財指定番号, Me.文化財指定番号, Me.文化財指定番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定番号.Size = New System.Drawing.Size(180, 24)
        Me.文化財指定番号.TabIndex = 6
        '
        'lbl文化財指定年月日
        '
        Me.lbl文化財指定年月日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl文化財指定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl文化財指定年月日.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl文化財指定年月日.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl文化財指定年月日.Location = New System.Drawing.Point(6, 86)
        Me.lbl文化財指定年月日.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl文化財指定年月日.Name = "lbl文化財指定年月日"
        Me.lbl文化財指定年月日.Size = New System.Drawing.Size(100, 24)
        Me.lbl文化財指定年月日.TabIndex = 7
        Me.lbl文化財指定年月日.Text = "指定年月日"
        Me.lbl文化財指定年月日.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl文化財指定年月日.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '文化財指定西暦年
        '
        Me.文化財指定西暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定西暦年.Format = "9"
        Me.文化財指定西暦年.HighlightText = True
        Me.文化財指定西暦年.Location = New System.Drawing.Point(110, 86)
        Me.文化財指定西暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定西暦年.MaxLength = 4
        Me.文化財指定西暦年.Name = "文化財指定西暦年"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定西暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定西暦年, Me.文化財指定西暦年, Me.文化財指定西暦年, Me.文化財指定西暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定西暦年.Size = New System.Drawing.Size(60, 24)
        Me.文化財指定西暦年.TabIndex = 8
        '
        'GcLabel6
        '
        Me.GcLabel6.AutoSize = True
        Me.GcLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel6.Location = New System.Drawing.Point(174, 90)
        Me.GcLabel6.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel6.Name = "GcLabel6"
        Me.GcLabel6.Size = New System.Drawing.Size(76, 17)
        Me.GcLabel6.TabIndex = 9
        Me.GcLabel6.Text = "年　（元号等"
        '
        '文化財指定和暦年
        '
        Me.文化財指定和暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定和暦年.HighlightText = True
        Me.文化財指定和暦年.Location = New System.Drawing.Point(254, 86)
        Me.文化財指定和暦年.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定和暦年.MaxLength = 8
        Me.文化財指定和暦年.Name = "文化財指定和暦年"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定和暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定和暦年, Me.文化財指定和暦年, Me.文化財指定和暦年, Me.文化財指定和暦年}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定和暦年.Size = New System.Drawing.Size(90, 24)
        Me.文化財指定和暦年.TabIndex = 10
        '
        'GcLabel7
        '
        Me.GcLabel7.AutoSize = True
        Me.GcLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel7.Location = New System.Drawing.Point(348, 90)
        Me.GcLabel7.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel7.Name = "GcLabel7"
        Me.GcLabel7.Size = New System.Drawing.Size(27, 17)
        Me.GcLabel7.TabIndex = 11
        Me.GcLabel7.Text = "年）"
        '
        '文化財指定月
        '
        Me.文化財指定月.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定月.Format = "9"
        Me.文化財指定月.HighlightText = True
        Me.文化財指定月.Location = New System.Drawing.Point(379, 86)
        Me.文化財指定月.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定月.MaxLength = 2
        Me.文化財指定月.Name = "文化財指定月"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定月, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定月, Me.文化財指定月, Me.文化財指定月, Me.文化財指定月}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定月.Size = New System.Drawing.Size(60, 24)
        Me.文化財指定月.TabIndex = 12
        '
        'GcLabel8
        '
        Me.GcLabel8.AutoSize = True
        Me.GcLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel8.Location = New System.Drawing.Point(443, 90)
        Me.GcLabel8.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel8.Name = "GcLabel8"
        Me.GcLabel8.Size = New System.Drawing.Size(20, 17)
        Me.GcLabel8.TabIndex = 13
        Me.GcLabel8.Text = "月"
        '
        '文化財指定日
        '
        Me.文化財指定日.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.文化財指定日.Format = "9"
        Me.文化財指定日.HighlightText = True
        Me.文化財指定日.Location = New System.Drawing.Point(467, 86)
        Me.文化財指定日.Margin = New System.Windows.Forms.Padding(2)
        Me.文化財指定日.MaxLength = 2
        Me.文化財指定日.Name = "文化財指定日"
        Me.GcShortcut1.SetShortcuts(Me.文化財指定日, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.文化財指定日, Me.文化財指定日, Me.文化財指定日, Me.文化財指定日}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.文化財指定日.Size = New System.Drawing.Size(60, 24)
        Me.文化財指定日.TabIndex = 14
        '
        'GcLabel9
        '
        Me.GcLabel9.AutoSize = True
        Me.GcLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel9.Location = New System.Drawing.Point(531, 90)
        Me.GcLabel9.Margin = New System.Windows.Forms.Padding(2, 6, 2, 2)
        Me.GcLabel9.Name = "GcLabel9"
        Me.GcLabel9.Size = New System.Drawing.Size(20, 17)
        Me.GcLabel9.TabIndex = 15
        Me.GcLabel9.Text = "日"
        '
        'btn元号西暦変換1
        '
        Me.btn元号西暦変換1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn元号西暦変換1.Location = New System.Drawing.Point(555, 86)
        Me.btn元号西暦変換1.Margin = New System.Windows.Forms.Padding(2)
        Me.btn元号西暦変換1.Name = "btn元号西暦変換1"
        Me.btn元号西暦変換1.Size = New System.Drawing.Size(140, 24)
        Me.btn元号西暦変換1.TabIndex = 16
        Me.btn元号西暦変換1.Text = "元号 → 西暦 変換"
        Me.btn元号西暦変換1.UseVisualStyleBackColor = True
        '
        'lbl所蔵者名
        '
        Me.lbl所蔵者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl所蔵者名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl所蔵者名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl所蔵者名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl所蔵者名.Location = New System.Drawing.Point(6, 114)
        Me.lbl所蔵者名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl所蔵者名.Name = "lbl所蔵者名"
        Me.lbl所蔵者名.Size = New System.Drawing.Size(100, 24)
        Me.lbl所蔵者名.TabIndex = 17
        Me.lbl所蔵者名.Text = "所蔵者"
        Me.lbl所蔵者名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl所蔵者名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '所蔵者名
        '
        Me.所蔵者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.所蔵者名.DropDown.AllowResize = False
        Me.所蔵者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所蔵者名.HighlightText = True
        Me.所蔵者名.ListHeaderPane.Height = 22
        Me.所蔵者名.ListHeaderPane.Visible = False
        Me.所蔵者名.Location = New System.Drawing.Point(110, 114)
        Me.所蔵者名.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.所蔵者名.MaxDropDownItems = 15
        Me.所蔵者名.MaxLength = 120
        Me.所蔵者名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.所蔵者名.Name = "所蔵者名"
        Me.GcShortcut1.SetShortcuts(Me.所蔵者名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名, Me.所蔵者名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.所蔵者名.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton8})
        Me.所蔵者名.Size = New System.Drawing.Size(400, 24)
        Me.所蔵者名.Spin.Wrap = False
        Me.所蔵者名.TabIndex = 18
        '
        'DropDownButton8
        '
        Me.DropDownButton8.Name = "DropDownButton8"
        '
        'lbl委託先名
        '
        Me.lbl委託先名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託先名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託先名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl委託先名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl委託先名.Location = New System.Drawing.Point(6, 142)
        Me.lbl委託先名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl委託先名.Name = "lbl委託先名"
        Me.lbl委託先名.Size = New System.Drawing.Size(100, 24)
        Me.lbl委託先名.TabIndex = 19
        Me.lbl委託先名.Text = "委託先"
        Me.lbl委託先名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl委託先名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '委託先名
        '
        Me.委託先名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.委託先名.DropDown.AllowResize = False
        Me.委託先名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.委託先名.HighlightText = True
        Me.委託先名.ListHeaderPane.Height = 22
        Me.委託先名.ListHeaderPane.Visible = False
        Me.委託先名.Location = New System.Drawing.Point(110, 142)
        Me.委託先名.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.委託先名.MaxDropDownItems = 15
        Me.委託先名.MaxLength = 120
        Me.委託先名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.委託先名.Name = "委託先名"
        Me.GcShortcut1.SetShortcuts(Me.委託先名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.委託先名, Me.委託先名, Me.委託先名, Me.委託先名, Me.委託先名, Me.委託先名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.委託先名.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton9})
        Me.委託先名.Size = New System.Drawing.Size(400, 24)
        Me.委託先名.Spin.Wrap = False
        Me.委託先名.TabIndex = 20
        '
        'DropDownButton9
        '
        Me.DropDownButton9.Name = "DropDownButton9"
        '
        'lbl貸出用写真
        '
        Me.lbl貸出用写真.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl貸出用写真.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl貸出用写真.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl貸出用写真.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl貸出用写真.Location = New System.Drawing.Point(6, 170)
        Me.lbl貸出用写真.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl貸出用写真.Name = "lbl貸出用写真"
        Me.lbl貸出用写真.Size = New System.Drawing.Size(100, 24)
        Me.lbl貸出用写真.TabIndex = 21
        Me.lbl貸出用写真.Text = "貸出用写真"
        Me.lbl貸出用写真.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl貸出用写真.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '貸出用写真ネガフィルムYN
        '
        Me.貸出用写真ネガフィルムYN.AutoSize = True
        Me.貸出用写真ネガフィルムYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出用写真ネガフィルムYN.Location = New System.Drawing.Point(113, 173)
        Me.貸出用写真ネガフィルムYN.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.貸出用写真ネガフィルムYN.Name = "貸出用写真ネガフィルムYN"
        Me.貸出用写真ネガフィルムYN.Size = New System.Drawing.Size(95, 18)
        Me.貸出用写真ネガフィルムYN.TabIndex = 22
        Me.貸出用写真ネガフィルムYN.Text = "ネガフィルム"
        Me.貸出用写真ネガフィルムYN.UseVisualStyleBackColor = True
        '
        '貸出用写真スライドYN
        '
        Me.貸出用写真スライドYN.AutoSize = True
        Me.貸出用写真スライドYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出用写真スライドYN.Location = New System.Drawing.Point(243, 173)
        Me.貸出用写真スライドYN.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.貸出用写真スライドYN.Name = "貸出用写真スライドYN"
        Me.貸出用写真スライドYN.Size = New System.Drawing.Size(72, 18)
        Me.貸出用写真スライドYN.TabIndex = 23
        Me.貸出用写真スライドYN.Text = "スライド"
        Me.貸出用写真スライドYN.UseVisualStyleBackColor = True
        '
        '貸出用写真電子データYN
        '
        Me.貸出用写真電子データYN.AutoSize = True
        Me.貸出用写真電子データYN.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.貸出用写真電子データYN.Location = New System.Drawing.Point(350, 173)
        Me.貸出用写真電子データYN.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.貸出用写真電子データYN.Name = "貸出用写真電子データYN"
        Me.貸出用写真電子データYN.Size = New System.Drawing.Size(93, 18)
        Me.貸出用写真電子データYN.TabIndex = 24
        Me.貸出用写真電子データYN.Text = "電子データ"
        Me.貸出用写真電子データYN.UseVisualStyleBackColor = True
        '
        'flpRow2
        '
        Me.flpRow2.AutoSize = True
        Me.flpRow2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow2.Controls.Add(Me.lbl作者)
        Me.flpRow2.Controls.Add(Me.flpRow2A)
        Me.flpRow2.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow2.Location = New System.Drawing.Point(0, 213)
        Me.flpRow2.Name = "flpRow2"
        Me.flpRow2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow2.Size = New System.Drawing.Size(760, 36)
        Me.flpRow2.TabIndex = 2
        '
        'lbl作者
        '
        Me.lbl作者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作者.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作者.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作者.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作者.Location = New System.Drawing.Point(6, 2)
        Me.lbl作者.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作者.Name = "lbl作者"
        Me.lbl作者.Size = New System.Drawing.Size(100, 24)
        Me.lbl作者.TabIndex = 0
        Me.lbl作者.Text = "作者"
        Me.lbl作者.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作者.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'flpRow2A
        '
        Me.flpRow2A.Controls.Add(Me.作者名0)
        Me.flpRow2A.Controls.Add(Me.作者役割0)
        Me.flpRow2A.Controls.Add(Me.btn作者削除0)
        Me.flpRow2A.Location = New System.Drawing.Point(108, 0)
        Me.flpRow2A.Margin = New System.Windows.Forms.Padding(0)
        Me.flpRow2A.Name = "flpRow2A"
        Me.flpRow2A.Size = New System.Drawing.Size(500, 28)
        Me.flpRow2A.TabIndex = 0
        '
        '作者名0
        '
        Me.作者名0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名0.HighlightText = True
        Me.作者名0.Location = New System.Drawing.Point(2, 2)
        Me.作者名0.Margin = New System.Windows.Forms.Padding(2)
        Me.作者名0.MaxLength = 40
        Me.作者名0.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.作者名0.Name = "作者名0"
        Me.GcShortcut1.SetShortcuts(Me.作者名0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作者名0, Me.作者名0, Me.作者名0, Me.作者名0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作者名0.Size = New System.Drawing.Size(300, 24)
        Me.作者名0.TabIndex = 0
        Me.作者名0.Visible = False
        '
        '作者役割0
        '
        Me.作者役割0.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者役割0.DropDown.AllowResize = False
        Me.作者役割0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.作者役割0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者役割0.ListHeaderPane.Height = 22
        Me.作者役割0.ListHeaderPane.Visible = False
        Me.作者役割0.Location = New System.Drawing.Point(306, 2)
        Me.作者役割0.Margin = New System.Windows.Forms.Padding(2)
        Me.作者役割0.MaxDropDownItems = 15
        Me.作者役割0.MaxLength = 10
        Me.作者役割0.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.作者役割0.Name = "作者役割0"
        Me.GcShortcut1.SetShortcuts(Me.作者役割0, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作者役割0, Me.作者役割0, Me.作者役割0, Me.作者役割0, Me.作者役割0, Me.作者役割0}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.作者役割0.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.作者役割0.Size = New System.Drawing.Size(96, 24)
        Me.作者役割0.Spin.Wrap = False
        Me.作者役割0.TabIndex = 1
        Me.作者役割0.UseCompatibleDrawing = True
        Me.作者役割0.Visible = False
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'btn作者削除0
        '
        Me.btn作者削除0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn作者削除0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn作者削除0.Location = New System.Drawing.Point(416, 2)
        Me.btn作者削除0.Margin = New System.Windows.Forms.Padding(12, 2, 2, 2)
        Me.btn作者削除0.Name = "btn作者削除0"
        Me.btn作者削除0.Size = New System.Drawing.Size(60, 24)
        Me.btn作者削除0.TabIndex = 2
        Me.btn作者削除0.TabStop = False
        Me.btn作者削除0.Text = "削除"
        Me.btn作者削除0.UseVisualStyleBackColor = True
        Me.btn作者削除0.Visible = False
        '
        'flpRow1
        '
        Me.flpRow1.AutoSize = True
        Me.flpRow1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.flpRow1.Controls.Add(Me.lbl整理番号)
        Me.flpRow1.Controls.Add(Me.整理番号)
        Me.flpRow1.Controls.Add(Me.lbl作品分類)
        Me.flpRow1.Controls.Add(Me.作品分類1ID)
        Me.flpRow1.Controls.Add(Me.作品分類2ID)
        Me.flpRow1.Controls.Add(Me.lbl作品名)
        Me.flpRow1.Controls.Add(Me.作品名)
        Me.flpRow1.Controls.Add(Me.lbl作品名かな)
        Me.flpRow1.Controls.Add(Me.作品名かな)
        Me.flpRow1.Controls.Add(Me.lbl作品名英語)
        Me.flpRow1.Controls.Add(Me.作品名英語)
        Me.flpRow1.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpRow1.Location = New System.Drawing.Point(0, 65)
        Me.flpRow1.Name = "flpRow1"
        Me.flpRow1.Padding = New System.Windows.Forms.Padding(4, 0, 0, 8)
        Me.flpRow1.Size = New System.Drawing.Size(760, 148)
        Me.flpRow1.TabIndex = 1
        '
        'lbl整理番号
        '
        Me.lbl整理番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl整理番号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl整理番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl整理番号.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl整理番号.Location = New System.Drawing.Point(6, 2)
        Me.lbl整理番号.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl整理番号.Name = "lbl整理番号"
        Me.lbl整理番号.Size = New System.Drawing.Size(100, 24)
        Me.lbl整理番号.TabIndex = 0
        Me.lbl整理番号.Text = "整理番号"
        Me.lbl整理番号.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl整理番号.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '整理番号
        '
        Me.整理番号.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.整理番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.整理番号.HighlightText = True
        Me.整理番号.Location = New System.Drawing.Point(110, 2)
        Me.整理番号.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.整理番号.MaxLength = 20
        Me.整理番号.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.整理番号.Name = "整理番号"
        Me.GcShortcut1.SetShortcuts(Me.整理番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.整理番号, Me.整理番号, Me.整理番号, Me.整理番号}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.整理番号.Size = New System.Drawing.Size(200, 24)
        Me.整理番号.TabIndex = 1
        '
        'lbl作品分類
        '
        Me.lbl作品分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品分類.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品分類.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品分類.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作品分類.Location = New System.Drawing.Point(6, 30)
        Me.lbl作品分類.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品分類.Name = "lbl作品分類"
        Me.lbl作品分類.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品分類.TabIndex = 2
        Me.lbl作品分類.Text = "作品分類"
        Me.lbl作品分類.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品分類.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作品分類1ID
        '
        Me.作品分類1ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品分類1ID.DropDown.AllowResize = False
        Me.作品分類1ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.作品分類1ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品分類1ID.ListHeaderPane.Height = 22
        Me.作品分類1ID.ListHeaderPane.Visible = False
        Me.作品分類1ID.Location = New System.Drawing.Point(110, 30)
        Me.作品分類1ID.Margin = New System.Windows.Forms.Padding(2)
        Me.作品分類1ID.MaxDropDownItems = 15
        Me.作品分類1ID.Name = "作品分類1ID"
        Me.GcShortcut1.SetShortcuts(Me.作品分類1ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品分類1ID, Me.作品分類1ID, Me.作品分類1ID, Me.作品分類1ID, Me.作品分類1ID, Me.作品分類1ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.作品分類1ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.作品分類1ID.Size = New System.Drawing.Size(100, 24)
        Me.作品分類1ID.Spin.Wrap = False
        Me.作品分類1ID.TabIndex = 3
        Me.作品分類1ID.TextSubItemIndex = 1
        Me.作品分類1ID.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        '作品分類2ID
        '
        Me.作品分類2ID.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品分類2ID.DropDown.AllowResize = False
        Me.作品分類2ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.作品分類2ID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品分類2ID.ListHeaderPane.Height = 22
        Me.作品分類2ID.ListHeaderPane.Visible = False
        Me.作品分類2ID.Location = New System.Drawing.Point(214, 30)
        Me.作品分類2ID.Margin = New System.Windows.Forms.Padding(2, 2, 402, 2)
        Me.作品分類2ID.MaxDropDownItems = 15
        Me.作品分類2ID.Name = "作品分類2ID"
        Me.GcShortcut1.SetShortcuts(Me.作品分類2ID, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), Global.System.Windows.Forms.Keys.F2, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品分類2ID, Me.作品分類2ID, Me.作品分類2ID, Me.作品分類2ID, Me.作品分類2ID, Me.作品分類2ID}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.作品分類2ID.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.作品分類2ID.Size = New System.Drawing.Size(140, 24)
        Me.作品分類2ID.Spin.Wrap = False
        Me.作品分類2ID.TabIndex = 4
        Me.作品分類2ID.TextSubItemIndex = 1
        Me.作品分類2ID.UseCompatibleDrawing = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'lbl作品名
        '
        Me.lbl作品名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作品名.Location = New System.Drawing.Point(6, 58)
        Me.lbl作品名.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名.Name = "lbl作品名"
        Me.lbl作品名.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名.TabIndex = 5
        Me.lbl作品名.Text = "作品名"
        Me.lbl作品名.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作品名
        '
        Me.作品名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名.HighlightText = True
        Me.GcIme1.SetKanaMode(Me.作品名, GrapeCity.Win.Editors.KanaMode.Hiragana)
        Me.作品名.Location = New System.Drawing.Point(110, 58)
        Me.作品名.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.作品名.MaxLength = 60
        Me.作品名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.作品名.Name = "作品名"
        Me.GcIme1.SetReadingStringOutput(Me.作品名, New GrapeCity.Win.Editors.ReadingStringOutput(Me.作品名かな, GrapeCity.Win.Editors.ReadingStringOutputMode.Assign))
        Me.GcShortcut1.SetShortcuts(Me.作品名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品名, Me.作品名, Me.作品名, Me.作品名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名.Size = New System.Drawing.Size(400, 24)
        Me.作品名.TabIndex = 6
        '
        'lbl作品名かな
        '
        Me.lbl作品名かな.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名かな.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名かな.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名かな.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作品名かな.Location = New System.Drawing.Point(6, 86)
        Me.lbl作品名かな.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名かな.Name = "lbl作品名かな"
        Me.lbl作品名かな.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名かな.TabIndex = 7
        Me.lbl作品名かな.Text = "ふりがな"
        Me.lbl作品名かな.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名かな.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作品名かな
        '
        Me.作品名かな.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名かな.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名かな.HighlightText = True
        Me.作品名かな.Location = New System.Drawing.Point(110, 86)
        Me.作品名かな.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.作品名かな.MaxLength = 120
        Me.作品名かな.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.作品名かな.Name = "作品名かな"
        Me.GcShortcut1.SetShortcuts(Me.作品名かな, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品名かな, Me.作品名かな, Me.作品名かな, Me.作品名かな}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名かな.Size = New System.Drawing.Size(400, 24)
        Me.作品名かな.TabIndex = 8
        '
        'lbl作品名英語
        '
        Me.lbl作品名英語.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl作品名英語.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl作品名英語.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl作品名英語.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.[None], GrapeCity.Win.Common.GradientDirection.Horizontal, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl作品名英語.Location = New System.Drawing.Point(6, 114)
        Me.lbl作品名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl作品名英語.Name = "lbl作品名英語"
        Me.lbl作品名英語.Size = New System.Drawing.Size(100, 24)
        Me.lbl作品名英語.TabIndex = 9
        Me.lbl作品名英語.Text = "英語名"
        Me.lbl作品名英語.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.lbl作品名英語.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        '作品名英語
        '
        Me.作品名英語.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品名英語.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品名英語.HighlightText = True
        Me.作品名英語.Location = New System.Drawing.Point(110, 114)
        Me.作品名英語.Margin = New System.Windows.Forms.Padding(2)
        Me.作品名英語.MaxLength = 120
        Me.作品名英語.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Character
        Me.作品名英語.Name = "作品名英語"
        Me.GcShortcut1.SetShortcuts(Me.作品名英語, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {Global.System.Windows.Forms.Keys.Enter, CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.作品名英語, Me.作品名英語, Me.作品名英語, Me.作品名英語}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.作品名英語.Size = New System.Drawing.Size(400, 24)
        Me.作品名英語.TabIndex = 10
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
        Me.lblTitle.Text = "宝 物 情 報 編 集"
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
        '作品画像
        '
        Me.作品画像.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作品画像.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作品画像.Location = New System.Drawing.Point(765, 84)
        Me.作品画像.Margin = New System.Windows.Forms.Padding(2)
        Me.作品画像.Name = "作品画像"
        Me.作品画像.Size = New System.Drawing.Size(24, 24)
        Me.作品画像.TabIndex = 184
        Me.作品画像.Visible = False
        '
        '作者役割
        '
        Me.作者役割.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者役割.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者役割.Location = New System.Drawing.Point(765, 56)
        Me.作者役割.Margin = New System.Windows.Forms.Padding(2)
        Me.作者役割.Name = "作者役割"
        Me.作者役割.Size = New System.Drawing.Size(24, 24)
        Me.作者役割.TabIndex = 182
        Me.作者役割.Visible = False
        '
        '作者名
        '
        Me.作者名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.作者名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名.Location = New System.Drawing.Point(765, 28)
        Me.作者名.Margin = New System.Windows.Forms.Padding(2)
        Me.作者名.Name = "作者名"
        Me.作者名.Size = New System.Drawing.Size(24, 24)
        Me.作者名.TabIndex = 181
        Me.作者名.Visible = False
        '
        '更新日時
        '
        Me.更新日時.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.更新日時.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.更新日時.Location = New System.Drawing.Point(765, 0)
        Me.更新日時.Margin = New System.Windows.Forms.Padding(2)
        Me.更新日時.Name = "更新日時"
        Me.更新日時.Size = New System.Drawing.Size(24, 24)
        Me.更新日時.TabIndex = 180
        Me.更新日時.Visible = False
        '
        '作者名候補
        '
        Me.作者名候補.Columns.AddRange(New GrapeCity.Win.Editors.ListColumn() {Me.ListColumn1})
        Me.作者名候補.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者名候補.ListHeaderPane.Height = 22
        Me.作者名候補.ListHeaderPane.Visible = False
        Me.作者名候補.Location = New System.Drawing.Point(765, 113)
        Me.作者名候補.Name = "作者名候補"
        Me.作者名候補.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.作者名候補.Size = New System.Drawing.Size(64, 32)
        Me.作者名候補.TabIndex = 182
        Me.作者名候補.Visible = False
        '
        'ListColumn1
        '
        Me.ListColumn1.DataPropertyName = "作者名"
        Me.ListColumn1.Header.Text = "Column1"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        Me.HelpProvider1.Tag = ""
        '
        'f122_宝物編集
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 1044)
        Me.Controls.Add(Me.作者名候補)
        Me.Controls.Add(Me.作品画像)
        Me.Controls.Add(Me.更新日時)
        Me.Controls.Add(Me.作者役割)
        Me.Controls.Add(Me.pnlOuter)
        Me.Controls.Add(Me.作者名)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "122")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "f122_宝物編集"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "宝物情報編集"
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlOuter.PerformLayout()
        Me.pnlFooter.ResumeLayout(False)
        Me.flpRow5.ResumeLayout(False)
        Me.flpRow5.PerformLayout()
        CType(Me.製作国時代1ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.製作国時代2ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.製作西暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.製作和暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.製作月, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.flpRow4.ResumeLayout(False)
        Me.flpRow4A.ResumeLayout(False)
        Me.pnlファイル0.ResumeLayout(False)
        Me.pnlファイル0.PerformLayout()
        CType(Me.DPI0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Height0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wide0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSize0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ファイルパス0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.添付ファイルID0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.コメント0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ファイル名0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ファイル画像0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFileAdd.ResumeLayout(False)
        Me.flpRow3.ResumeLayout(False)
        Me.flpRow3.PerformLayout()
        CType(Me.文化財指定ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定行政都道府県ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定行政, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定西暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定和暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.文化財指定日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.所蔵者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.委託先名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpRow2.ResumeLayout(False)
        Me.flpRow2A.ResumeLayout(False)
        CType(Me.作者名0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者役割0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpRow1.ResumeLayout(False)
        CType(Me.整理番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品分類1ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品分類2ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名かな, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作品名英語, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.作品画像, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者役割, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.更新日時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.作者名候補, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
