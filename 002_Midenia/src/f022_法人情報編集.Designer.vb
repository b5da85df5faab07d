<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f022_法人情報編集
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListItem1 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem1 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim MaskPatternField1 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField1 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField2 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.法人名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.代表者氏名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.住所１ = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.住所２ = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.TEL = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.FAX = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.MAIL = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.役職名 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.郵便番号 = New GrapeCity.Win.Editors.GcMask(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.GcLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        CType(Me.法人名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.代表者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.住所１, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.住所２, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.役職名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '法人名
        '
        Me.法人名.EllipsisString = "..."
        Me.法人名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.法人名.HighlightText = True
        Me.法人名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.法人名.Location = New System.Drawing.Point(105, 90)
        Me.法人名.MaxLength = 40
        Me.法人名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.法人名.Name = "法人名"
        Me.法人名.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.法人名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.法人名, Me.GcShortcut1, Me.法人名, Me.法人名, Me.法人名, Me.法人名}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.法人名.Size = New System.Drawing.Size(250, 26)
        Me.法人名.TabIndex = 4
        '
        '代表者氏名
        '
        Me.代表者氏名.EllipsisString = "..."
        Me.代表者氏名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代表者氏名.HighlightText = True
        Me.代表者氏名.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.代表者氏名.Location = New System.Drawing.Point(105, 154)
        Me.代表者氏名.MaxLength = 20
        Me.代表者氏名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.代表者氏名.Name = "代表者氏名"
        Me.代表者氏名.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.代表者氏名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.代表者氏名, Me.GcShortcut1, Me.代表者氏名, Me.代表者氏名, Me.代表者氏名, Me.代表者氏名}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.代表者氏名.Size = New System.Drawing.Size(150, 26)
        Me.代表者氏名.TabIndex = 10
        '
        '住所１
        '
        Me.住所１.EllipsisString = "..."
        Me.住所１.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.住所１.HighlightText = True
        Me.住所１.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.住所１.Location = New System.Drawing.Point(105, 218)
        Me.住所１.MaxLength = 80
        Me.住所１.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.住所１.Multiline = True
        Me.住所１.Name = "住所１"
        Me.住所１.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.住所１, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.住所１, Me.GcShortcut1, Me.住所１, Me.住所１, Me.住所１, Me.住所１}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.住所１.Size = New System.Drawing.Size(250, 41)
        Me.住所１.TabIndex = 16
        '
        '住所２
        '
        Me.住所２.EllipsisString = "..."
        Me.住所２.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.住所２.HighlightText = True
        Me.住所２.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.住所２.Location = New System.Drawing.Point(105, 265)
        Me.住所２.MaxLength = 80
        Me.住所２.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.住所２.Multiline = True
        Me.住所２.Name = "住所２"
        Me.住所２.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.住所２, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.住所２, Me.GcShortcut1, Me.住所２, Me.住所２, Me.住所２, Me.住所２}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.住所２.Size = New System.Drawing.Size(250, 41)
        Me.住所２.TabIndex = 19
        '
        'TEL
        '
        Me.TEL.EllipsisString = "..."
        Me.TEL.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TEL.HighlightText = True
        Me.TEL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TEL.Location = New System.Drawing.Point(105, 312)
        Me.TEL.MaxLength = 20
        Me.TEL.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.TEL.Name = "TEL"
        Me.TEL.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.TEL, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.TEL, Me.GcShortcut1, Me.TEL, Me.TEL, Me.TEL, Me.TEL}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.TEL.Size = New System.Drawing.Size(150, 26)
        Me.TEL.TabIndex = 21
        '
        'FAX
        '
        Me.FAX.EllipsisString = "..."
        Me.FAX.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FAX.HighlightText = True
        Me.FAX.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FAX.Location = New System.Drawing.Point(105, 344)
        Me.FAX.MaxLength = 20
        Me.FAX.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.FAX.Name = "FAX"
        Me.FAX.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.FAX, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.FAX, Me.GcShortcut1, Me.FAX, Me.FAX, Me.FAX, Me.FAX}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.FAX.Size = New System.Drawing.Size(150, 26)
        Me.FAX.TabIndex = 24
        '
        'MAIL
        '
        Me.MAIL.EllipsisString = "..."
        Me.MAIL.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MAIL.HighlightText = True
        Me.MAIL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.MAIL.Location = New System.Drawing.Point(105, 376)
        Me.MAIL.MaxLength = 40
        Me.MAIL.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.MAIL.Name = "MAIL"
        Me.MAIL.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.MAIL, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.MAIL, Me.GcShortcut1, Me.MAIL, Me.MAIL, Me.MAIL, Me.MAIL}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.MAIL.Size = New System.Drawing.Size(250, 26)
        Me.MAIL.TabIndex = 26
        '
        '役職名
        '
        Me.役職名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.役職名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.役職名.HighlightText = True
        Me.役職名.ImeMode = System.Windows.Forms.ImeMode.[On]
        SubItem1.Value = "代表役員"
        ListItem1.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem1})
        SubItem2.Value = "代表役員代務者"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem2})
        SubItem3.Value = "仮代表役員"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3})
        Me.役職名.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem1, ListItem2, ListItem3})
        Me.役職名.ListHeaderPane.Height = 22
        Me.役職名.ListHeaderPane.Visible = False
        Me.役職名.Location = New System.Drawing.Point(105, 122)
        Me.役職名.MaxLength = 20
        Me.役職名.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.役職名.Name = "役職名"
        Me.役職名.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.役職名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), System.Windows.Forms.Keys.F2, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.GcShortcut1, Me.役職名, Me.役職名, Me.役職名, Me.役職名, Me.役職名, Me.役職名}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll", "ShortcutClear", "ApplyRecommendedValue"}))
        Me.役職名.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.役職名.Size = New System.Drawing.Size(150, 26)
        Me.役職名.TabIndex = 7
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        '郵便番号
        '
        MaskPatternField1.MaxLength = 3
        MaskPatternField1.MinLength = 3
        MaskPatternField1.Pattern = "\D"
        MaskLiteralField1.Text = "-"
        MaskPatternField2.MaxLength = 4
        MaskPatternField2.MinLength = 4
        MaskPatternField2.Pattern = "\D"
        Me.郵便番号.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField1, MaskLiteralField1, MaskPatternField2})
        Me.郵便番号.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.郵便番号.FormatProvider = Nothing
        Me.郵便番号.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.郵便番号.Location = New System.Drawing.Point(105, 186)
        Me.郵便番号.Name = "郵便番号"
        Me.郵便番号.Padding = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.郵便番号, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys), System.Windows.Forms.Keys.Enter}, New Object() {Me.郵便番号, Me.郵便番号, Me.郵便番号, Me.郵便番号, Me.郵便番号, Me.GcShortcut1}, New String() {"ShortcutClear", "Paste", "Copy", "Cut", "SelectAll", "NextControl"}))
        Me.郵便番号.Size = New System.Drawing.Size(100, 26)
        Me.郵便番号.TabIndex = 13
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(354, 19)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "「禅の至宝」をご利用される法人情報を入力してください。"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "H:\lib\VisualStudio2017\Projects\Midenia\Midenia\bin\Debug\Midenia.chm"
        '
        'GcLabel11
        '
        Me.GcLabel11.AutoSize = True
        Me.GcLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel11.Location = New System.Drawing.Point(25, 94)
        Me.GcLabel11.Name = "GcLabel11"
        Me.GcLabel11.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel11.TabIndex = 3
        Me.GcLabel11.Text = "法人名"
        '
        'GcLabel12
        '
        Me.GcLabel12.AutoSize = True
        Me.GcLabel12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel12.Location = New System.Drawing.Point(25, 126)
        Me.GcLabel12.Name = "GcLabel12"
        Me.GcLabel12.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel12.TabIndex = 6
        Me.GcLabel12.Text = "役職名"
        '
        'GcLabel13
        '
        Me.GcLabel13.AutoSize = True
        Me.GcLabel13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel13.Location = New System.Drawing.Point(25, 158)
        Me.GcLabel13.Name = "GcLabel13"
        Me.GcLabel13.Size = New System.Drawing.Size(74, 17)
        Me.GcLabel13.TabIndex = 9
        Me.GcLabel13.Text = "代表者氏名"
        '
        'GcLabel14
        '
        Me.GcLabel14.AutoSize = True
        Me.GcLabel14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel14.Location = New System.Drawing.Point(25, 190)
        Me.GcLabel14.Name = "GcLabel14"
        Me.GcLabel14.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel14.TabIndex = 12
        Me.GcLabel14.Text = "郵便番号"
        '
        'GcLabel15
        '
        Me.GcLabel15.AutoSize = True
        Me.GcLabel15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel15.Location = New System.Drawing.Point(25, 222)
        Me.GcLabel15.Name = "GcLabel15"
        Me.GcLabel15.Size = New System.Drawing.Size(43, 17)
        Me.GcLabel15.TabIndex = 15
        Me.GcLabel15.Text = "住所１"
        '
        'GcLabel16
        '
        Me.GcLabel16.AutoSize = True
        Me.GcLabel16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel16.Location = New System.Drawing.Point(25, 269)
        Me.GcLabel16.Name = "GcLabel16"
        Me.GcLabel16.Size = New System.Drawing.Size(43, 17)
        Me.GcLabel16.TabIndex = 18
        Me.GcLabel16.Text = "住所２"
        '
        'GcLabel17
        '
        Me.GcLabel17.AutoSize = True
        Me.GcLabel17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel17.Location = New System.Drawing.Point(25, 316)
        Me.GcLabel17.Name = "GcLabel17"
        Me.GcLabel17.Size = New System.Drawing.Size(30, 17)
        Me.GcLabel17.TabIndex = 20
        Me.GcLabel17.Text = "TEL"
        '
        'GcLabel18
        '
        Me.GcLabel18.AutoSize = True
        Me.GcLabel18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel18.Location = New System.Drawing.Point(25, 348)
        Me.GcLabel18.Name = "GcLabel18"
        Me.GcLabel18.Size = New System.Drawing.Size(31, 17)
        Me.GcLabel18.TabIndex = 23
        Me.GcLabel18.Text = "FAX"
        '
        'GcLabel19
        '
        Me.GcLabel19.AutoSize = True
        Me.GcLabel19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel19.Location = New System.Drawing.Point(25, 380)
        Me.GcLabel19.Name = "GcLabel19"
        Me.GcLabel19.Size = New System.Drawing.Size(50, 17)
        Me.GcLabel19.TabIndex = 25
        Me.GcLabel19.Text = "E-MAIL"
        '
        'GcLabel21
        '
        Me.GcLabel21.AutoSize = True
        Me.GcLabel21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel21.ForeColor = System.Drawing.Color.Red
        Me.GcLabel21.Location = New System.Drawing.Point(361, 92)
        Me.GcLabel21.Name = "GcLabel21"
        Me.GcLabel21.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel21.TabIndex = 5
        Me.GcLabel21.Text = "*"
        '
        'GcLabel22
        '
        Me.GcLabel22.AutoSize = True
        Me.GcLabel22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel22.ForeColor = System.Drawing.Color.Red
        Me.GcLabel22.Location = New System.Drawing.Point(261, 124)
        Me.GcLabel22.Name = "GcLabel22"
        Me.GcLabel22.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel22.TabIndex = 8
        Me.GcLabel22.Text = "*"
        '
        'GcLabel23
        '
        Me.GcLabel23.AutoSize = True
        Me.GcLabel23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel23.ForeColor = System.Drawing.Color.Red
        Me.GcLabel23.Location = New System.Drawing.Point(261, 156)
        Me.GcLabel23.Name = "GcLabel23"
        Me.GcLabel23.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel23.TabIndex = 11
        Me.GcLabel23.Text = "*"
        '
        'GcLabel26
        '
        Me.GcLabel26.AutoSize = True
        Me.GcLabel26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel26.ForeColor = System.Drawing.Color.Red
        Me.GcLabel26.Location = New System.Drawing.Point(261, 314)
        Me.GcLabel26.Name = "GcLabel26"
        Me.GcLabel26.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel26.TabIndex = 22
        Me.GcLabel26.Text = "*"
        '
        'GcLabel25
        '
        Me.GcLabel25.AutoSize = True
        Me.GcLabel25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel25.ForeColor = System.Drawing.Color.Red
        Me.GcLabel25.Location = New System.Drawing.Point(361, 220)
        Me.GcLabel25.Name = "GcLabel25"
        Me.GcLabel25.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel25.TabIndex = 17
        Me.GcLabel25.Text = "*"
        '
        'GcLabel24
        '
        Me.GcLabel24.AutoSize = True
        Me.GcLabel24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel24.ForeColor = System.Drawing.Color.Red
        Me.GcLabel24.Location = New System.Drawing.Point(211, 188)
        Me.GcLabel24.Name = "GcLabel24"
        Me.GcLabel24.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel24.TabIndex = 14
        Me.GcLabel24.Text = "*"
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(35, 45)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(149, 19)
        Me.GcLabel3.TabIndex = 2
        Me.GcLabel3.Text = "は必修入力項目です。"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.ForeColor = System.Drawing.Color.Red
        Me.GcLabel2.Location = New System.Drawing.Point(20, 45)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(15, 19)
        Me.GcLabel2.TabIndex = 1
        Me.GcLabel2.Text = "*"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(10, 425)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(375, 2)
        Me.Label3.TabIndex = 27
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(285, 440)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 32)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOk.Location = New System.Drawing.Point(179, 440)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(100, 32)
        Me.btnOk.TabIndex = 28
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'f022_法人情報編集
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(394, 482)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GcLabel26)
        Me.Controls.Add(Me.GcLabel25)
        Me.Controls.Add(Me.GcLabel24)
        Me.Controls.Add(Me.GcLabel23)
        Me.Controls.Add(Me.GcLabel22)
        Me.Controls.Add(Me.GcLabel21)
        Me.Controls.Add(Me.MAIL)
        Me.Controls.Add(Me.FAX)
        Me.Controls.Add(Me.TEL)
        Me.Controls.Add(Me.住所２)
        Me.Controls.Add(Me.住所１)
        Me.Controls.Add(Me.郵便番号)
        Me.Controls.Add(Me.代表者氏名)
        Me.Controls.Add(Me.役職名)
        Me.Controls.Add(Me.法人名)
        Me.Controls.Add(Me.GcLabel19)
        Me.Controls.Add(Me.GcLabel18)
        Me.Controls.Add(Me.GcLabel17)
        Me.Controls.Add(Me.GcLabel16)
        Me.Controls.Add(Me.GcLabel15)
        Me.Controls.Add(Me.GcLabel14)
        Me.Controls.Add(Me.GcLabel13)
        Me.Controls.Add(Me.GcLabel12)
        Me.Controls.Add(Me.GcLabel11)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.HelpProvider1.SetHelpKeyword(Me, "20")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f022_法人情報編集"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "法人情報編集"
        CType(Me.法人名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.代表者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.住所１, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.住所２, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.役職名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents GcLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 法人名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 代表者氏名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 住所１ As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel16 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 住所２ As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel17 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TEL As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel18 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents FAX As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel19 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents MAIL As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel21 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel22 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel23 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel26 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel25 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel24 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnOk As Button
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents 役職名 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents 郵便番号 As GrapeCity.Win.Editors.GcMask
End Class
