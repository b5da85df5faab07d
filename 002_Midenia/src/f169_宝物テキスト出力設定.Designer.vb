<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f169_宝物テキスト出力設定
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
        Dim ListItem1 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem1 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem4 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem4 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem5 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem5 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem6 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem6 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem7 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem7 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem8 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem8 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem9 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem9 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem10 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem10 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem11 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem11 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem12 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem12 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem13 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem13 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem14 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem14 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem15 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem15 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem16 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem16 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem17 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem17 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem18 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem18 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem19 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem19 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem20 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem20 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem21 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem21 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem22 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem22 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem23 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem23 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem24 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem24 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem25 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem25 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem26 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem26 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem27 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem27 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.grpPrintTarget = New System.Windows.Forms.GroupBox()
        Me.rdoTargetSearch = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.rdoTargetAll = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.lstPrintItem = New GrapeCity.Win.Editors.GcListBox()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.grpPrintTarget.SuspendLayout()
        CType(Me.lstPrintItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(188, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "宝物のテキスト出力を行ないます。"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(20, 32)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(346, 17)
        Me.GcLabel2.TabIndex = 1
        Me.GcLabel2.Text = "出力対象と出力項目を設定し、保存ボタンをクリックしてください。"
        '
        'grpPrintTarget
        '
        Me.grpPrintTarget.Controls.Add(Me.rdoTargetSearch)
        Me.grpPrintTarget.Controls.Add(Me.rdoTargetAll)
        Me.grpPrintTarget.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpPrintTarget.Location = New System.Drawing.Point(25, 78)
        Me.grpPrintTarget.Name = "grpPrintTarget"
        Me.grpPrintTarget.Size = New System.Drawing.Size(400, 60)
        Me.grpPrintTarget.TabIndex = 3
        Me.grpPrintTarget.TabStop = False
        '
        'rdoTargetSearch
        '
        Me.rdoTargetSearch.AutoSize = True
        Me.rdoTargetSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoTargetSearch.Location = New System.Drawing.Point(140, 23)
        Me.rdoTargetSearch.Name = "rdoTargetSearch"
        Me.rdoTargetSearch.Size = New System.Drawing.Size(128, 18)
        Me.rdoTargetSearch.TabIndex = 1
        Me.rdoTargetSearch.TabStop = True
        Me.rdoTargetSearch.Text = "検索結果（0件）"
        Me.rdoTargetSearch.UseVisualStyleBackColor = True
        '
        'rdoTargetAll
        '
        Me.rdoTargetAll.AutoSize = True
        Me.rdoTargetAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoTargetAll.Location = New System.Drawing.Point(40, 23)
        Me.rdoTargetAll.Name = "rdoTargetAll"
        Me.rdoTargetAll.Size = New System.Drawing.Size(56, 18)
        Me.rdoTargetAll.TabIndex = 0
        Me.rdoTargetAll.TabStop = True
        Me.rdoTargetAll.Text = "全て"
        Me.rdoTargetAll.UseVisualStyleBackColor = True
        '
        'lstPrintItem
        '
        Me.lstPrintItem.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SubItem1.Value = "整理番号"
        ListItem1.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem1})
        ListItem1.Tag = "整理番号"
        SubItem2.Value = "作品分類"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem2})
        ListItem2.Tag = "T803_作品分類マスタ_1.作品分類1, T803_作品分類マスタ_2.作品分類2"
        SubItem3.Value = "作品名"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3})
        ListItem3.Tag = "作品名"
        SubItem4.Value = "ふりがな"
        ListItem4.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem4})
        ListItem4.Tag = "作品名かな AS ふりがな"
        SubItem5.Value = "英語名"
        ListItem5.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem5})
        ListItem5.Tag = "作品名英語 AS 英語名"
        SubItem6.Value = "作者"
        ListItem6.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem6})
        ListItem6.Tag = "'' AS 作者"
        SubItem7.Value = "文化財指定"
        ListItem7.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem7})
        ListItem7.Tag = "文化財指定名 AS 文化財指定"
        SubItem8.Value = "指定行政"
        ListItem8.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem8})
        ListItem8.Tag = "文化財指定行政 AS 指定行政"
        SubItem9.Value = "指定番号"
        ListItem9.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem9})
        ListItem9.Tag = "文化財指定番号 AS 指定番号"
        SubItem10.Value = "指定年月日"
        ListItem10.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem10})
        ListItem10.Tag = "'' AS 指定年月日"
        SubItem11.Value = "所蔵者"
        ListItem11.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem11})
        ListItem11.Tag = "所蔵者名 AS 所蔵者"
        SubItem12.Value = "委託先"
        ListItem12.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem12})
        ListItem12.Tag = "委託先名 AS 委託先"
        SubItem13.Value = "貸出用写真"
        ListItem13.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem13})
        ListItem13.Tag = "iif(貸出用写真ネガフィルムYN,'○') AS ネガフィルム, iif(貸出用写真スライドYN,'○') AS ス" & _
    "ライド, iif(貸出用写真電子データYN,'○') AS 電子データ"
        SubItem14.Value = "ファイル"
        ListItem14.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem14})
        ListItem14.Tag = "'' AS ファイル"
        SubItem15.Value = "国・時代"
        ListItem15.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem15})
        ListItem15.Tag = "T805_国時代マスタ_1.国名, T805_国時代マスタ_2.時代名"
        SubItem16.Value = "製作年月"
        ListItem16.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem16})
        ListItem16.Tag = "'' AS 製作年月"
        SubItem17.Value = "製作年代"
        ListItem17.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem17})
        ListItem17.Tag = "製作年代"
        SubItem18.Value = "材質・技法"
        ListItem18.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem18})
        ListItem18.Tag = "材質技法"
        SubItem19.Value = "サイズ"
        ListItem19.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem19})
        ListItem19.Tag = "サイズ"
        SubItem20.Value = "員数"
        ListItem20.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem20})
        ListItem20.Tag = "員数"
        SubItem21.Value = "付属物"
        ListItem21.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem21})
        ListItem21.Tag = "付属物"
        SubItem22.Value = "讃・銘・遺文"
        ListItem22.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem22})
        ListItem22.Tag = "讃銘遺文"
        SubItem23.Value = "解説（和文）"
        ListItem23.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem23})
        ListItem23.Tag = "解説和文"
        SubItem24.Value = "解説（英文）"
        ListItem24.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem24})
        ListItem24.Tag = "解説英文"
        SubItem25.Value = "展示文（和文）"
        ListItem25.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem25})
        ListItem25.Tag = "展示キャプション和文 AS 展示文和文"
        SubItem26.Value = "展示文（英文）"
        ListItem26.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem26})
        ListItem26.Tag = "展示キャプション英文 AS 展示文英文"
        SubItem27.Value = "備考"
        ListItem27.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem27})
        ListItem27.Tag = "宝物備考 AS 備考"
        Me.lstPrintItem.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem1, ListItem2, ListItem3, ListItem4, ListItem5, ListItem6, ListItem7, ListItem8, ListItem9, ListItem10, ListItem11, ListItem12, ListItem13, ListItem14, ListItem15, ListItem16, ListItem17, ListItem18, ListItem19, ListItem20, ListItem21, ListItem22, ListItem23, ListItem24, ListItem25, ListItem26, ListItem27})
        Me.lstPrintItem.ListHeaderPane.Height = 22
        Me.lstPrintItem.ListHeaderPane.Visible = False
        Me.lstPrintItem.Location = New System.Drawing.Point(25, 180)
        Me.lstPrintItem.Name = "lstPrintItem"
        Me.lstPrintItem.ShowCheckBox = True
        Me.lstPrintItem.Size = New System.Drawing.Size(400, 310)
        Me.lstPrintItem.StatusBar.Text = "整理番号"
        Me.lstPrintItem.TabIndex = 5
        '
        'btn閉じる
        '
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(325, 503)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じる.TabIndex = 7
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'btn保存
        '
        Me.btn保存.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存.Location = New System.Drawing.Point(25, 503)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(100, 32)
        Me.btn保存.TabIndex = 6
        Me.btn保存.Text = "保存(&S)"
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(20, 155)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel3.TabIndex = 4
        Me.GcLabel3.Text = "出力項目"
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(20, 60)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel4.TabIndex = 2
        Me.GcLabel4.Text = "出力対象"
        '
        'f169_宝物テキスト出力設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(449, 547)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.lstPrintItem)
        Me.Controls.Add(Me.grpPrintTarget)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f169_宝物テキスト出力設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "宝物テキスト出力設定"
        Me.grpPrintTarget.ResumeLayout(False)
        Me.grpPrintTarget.PerformLayout()
        CType(Me.lstPrintItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents grpPrintTarget As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTargetSearch As GrapeCity.Win.Buttons.GcRadioButton
    Friend WithEvents rdoTargetAll As GrapeCity.Win.Buttons.GcRadioButton
    Friend WithEvents lstPrintItem As GrapeCity.Win.Editors.GcListBox
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
End Class
