<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f162_宝物目録印刷設定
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
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.Op5 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.grpPrintTarget = New System.Windows.Forms.GroupBox()
        Me.rdoTargetSearch = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.rdoTargetAll = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.lstPrintItem = New GrapeCity.Win.Editors.GcListBox()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.btn印刷 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btnLiUp = New GrapeCity.Win.Buttons.GcButton()
        Me.btnLiDown = New GrapeCity.Win.Buttons.GcButton()
        Me.Op7 = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.Op6 = New GrapeCity.Win.Buttons.GcCheckBox()
        Me.GcLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Op4 = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        CType(Me.Op5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPrintTarget.SuspendLayout()
        CType(Me.lstPrintItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Op4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Op5
        '
        Me.Op5.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.Op5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Op5.HighlightText = True
        Me.Op5.Location = New System.Drawing.Point(25, 407)
        Me.Op5.Margin = New System.Windows.Forms.Padding(2, 2, 202, 2)
        Me.Op5.MaxLength = 60
        Me.Op5.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.Op5.Name = "Op5"
        Me.GcShortcut1.SetShortcuts(Me.Op5, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.V, Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.C, Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.X, Global.System.Windows.Forms.Keys.Control Or Global.System.Windows.Forms.Keys.A}, New Object() {Me.GcShortcut1, Me.Op5, Me.Op5, Me.Op5, Me.Op5}, New String() {"NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.Op5.Size = New System.Drawing.Size(334, 24)
        Me.Op5.TabIndex = 11
        Me.Op5.Text = "宝物目録"
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(174, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "宝物目録の印刷を行ないます。"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(20, 32)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(346, 17)
        Me.GcLabel2.TabIndex = 1
        Me.GcLabel2.Text = "印刷対象と各種項目を設定し、印刷ボタンをクリックしてください。"
        '
        'grpPrintTarget
        '
        Me.grpPrintTarget.Controls.Add(Me.rdoTargetSearch)
        Me.grpPrintTarget.Controls.Add(Me.rdoTargetAll)
        Me.grpPrintTarget.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpPrintTarget.Location = New System.Drawing.Point(25, 73)
        Me.grpPrintTarget.Name = "grpPrintTarget"
        Me.grpPrintTarget.Size = New System.Drawing.Size(400, 50)
        Me.grpPrintTarget.TabIndex = 3
        Me.grpPrintTarget.TabStop = False
        '
        'rdoTargetSearch
        '
        Me.rdoTargetSearch.AutoSize = True
        Me.rdoTargetSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoTargetSearch.Location = New System.Drawing.Point(140, 18)
        Me.rdoTargetSearch.Name = "rdoTargetSearch"
        Me.rdoTargetSearch.Size = New System.Drawing.Size(128, 18)
        Me.rdoTargetSearch.TabIndex = 1
        Me.rdoTargetSearch.Text = "検索結果（0件）"
        Me.rdoTargetSearch.UseVisualStyleBackColor = True
        '
        'rdoTargetAll
        '
        Me.rdoTargetAll.AutoSize = True
        Me.rdoTargetAll.Checked = True
        Me.rdoTargetAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoTargetAll.Location = New System.Drawing.Point(40, 18)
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
        Me.lstPrintItem.ListHeaderPane.Height = 22
        Me.lstPrintItem.ListHeaderPane.Visible = False
        Me.lstPrintItem.Location = New System.Drawing.Point(25, 154)
        Me.lstPrintItem.Name = "lstPrintItem"
        Me.lstPrintItem.ShowCheckBox = True
        Me.lstPrintItem.Size = New System.Drawing.Size(334, 167)
        Me.lstPrintItem.TabIndex = 5
        '
        'btn閉じる
        '
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(325, 503)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じる.TabIndex = 15
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'btn印刷
        '
        Me.btn印刷.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn印刷.Location = New System.Drawing.Point(25, 503)
        Me.btn印刷.Name = "btn印刷"
        Me.btn印刷.Size = New System.Drawing.Size(100, 32)
        Me.btn印刷.TabIndex = 14
        Me.btn印刷.Text = "印刷(&P)"
        Me.btn印刷.UseVisualStyleBackColor = True
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(20, 134)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel3.TabIndex = 4
        Me.GcLabel3.Text = "印刷項目"
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(20, 60)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel4.TabIndex = 2
        Me.GcLabel4.Text = "印刷対象"
        '
        'btnLiUp
        '
        Me.btnLiUp.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLiUp.Location = New System.Drawing.Point(365, 155)
        Me.btnLiUp.Name = "btnLiUp"
        Me.btnLiUp.Size = New System.Drawing.Size(60, 26)
        Me.btnLiUp.TabIndex = 6
        Me.btnLiUp.Text = "上へ"
        Me.btnLiUp.UseVisualStyleBackColor = True
        '
        'btnLiDown
        '
        Me.btnLiDown.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLiDown.Location = New System.Drawing.Point(365, 187)
        Me.btnLiDown.Name = "btnLiDown"
        Me.btnLiDown.Size = New System.Drawing.Size(60, 26)
        Me.btnLiDown.TabIndex = 7
        Me.btnLiDown.Text = "下へ"
        Me.btnLiDown.UseVisualStyleBackColor = True
        '
        'Op7
        '
        Me.Op7.AutoSize = True
        Me.Op7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Op7.Location = New System.Drawing.Point(25, 470)
        Me.Op7.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.Op7.Name = "Op7"
        Me.Op7.Size = New System.Drawing.Size(202, 16)
        Me.Op7.TabIndex = 13
        Me.Op7.Text = "入力されていない項目も印刷する"
        Me.Op7.UseVisualStyleBackColor = True
        '
        'Op6
        '
        Me.Op6.AutoSize = True
        Me.Op6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Op6.Location = New System.Drawing.Point(25, 444)
        Me.Op6.Margin = New System.Windows.Forms.Padding(5, 5, 30, 5)
        Me.Op6.Name = "Op6"
        Me.Op6.Size = New System.Drawing.Size(151, 16)
        Me.Op6.TabIndex = 12
        Me.Op6.Text = "作品分類毎に印刷する"
        Me.Op6.UseVisualStyleBackColor = True
        '
        'GcLabel9
        '
        Me.GcLabel9.AutoSize = True
        Me.GcLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel9.Location = New System.Drawing.Point(20, 388)
        Me.GcLabel9.Name = "GcLabel9"
        Me.GcLabel9.Size = New System.Drawing.Size(34, 17)
        Me.GcLabel9.TabIndex = 10
        Me.GcLabel9.Text = "表題"
        '
        'GcLabel10
        '
        Me.GcLabel10.AutoSize = True
        Me.GcLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel10.Location = New System.Drawing.Point(20, 334)
        Me.GcLabel10.Name = "GcLabel10"
        Me.GcLabel10.Size = New System.Drawing.Size(65, 17)
        Me.GcLabel10.TabIndex = 8
        Me.GcLabel10.Text = "用紙サイズ"
        '
        'Op4
        '
        Me.Op4.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.Op4.DropDown.AllowResize = False
        Me.Op4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Op4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SubItem2.Value = "A4縦長縦書"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem2})
        SubItem3.Value = "A3横長縦書（袋とじ）"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3})
        Me.Op4.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem2, ListItem3})
        Me.Op4.ListHeaderPane.Height = 22
        Me.Op4.ListHeaderPane.Visible = False
        Me.Op4.Location = New System.Drawing.Point(25, 353)
        Me.Op4.Margin = New System.Windows.Forms.Padding(2)
        Me.Op4.MaxDropDownItems = 15
        Me.Op4.Name = "Op4"
        Me.Op4.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.Op4.Size = New System.Drawing.Size(180, 24)
        Me.Op4.Spin.Wrap = False
        Me.Op4.StatusBar.Text = "A4縦長縦書"
        Me.Op4.TabIndex = 9
        Me.Op4.Text = "A4縦長縦書"
        Me.Op4.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'f162_宝物目録印刷設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(449, 547)
        Me.Controls.Add(Me.GcLabel9)
        Me.Controls.Add(Me.GcLabel10)
        Me.Controls.Add(Me.Op4)
        Me.Controls.Add(Me.Op5)
        Me.Controls.Add(Me.Op6)
        Me.Controls.Add(Me.Op7)
        Me.Controls.Add(Me.btnLiDown)
        Me.Controls.Add(Me.btnLiUp)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn印刷)
        Me.Controls.Add(Me.lstPrintItem)
        Me.Controls.Add(Me.grpPrintTarget)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f162_宝物目録印刷設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "宝物目録印刷設定"
        CType(Me.Op5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPrintTarget.ResumeLayout(False)
        Me.grpPrintTarget.PerformLayout()
        CType(Me.lstPrintItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Op4, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btn印刷 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btnLiUp As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnLiDown As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents Op7 As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents Op6 As GrapeCity.Win.Buttons.GcCheckBox
    Friend WithEvents GcLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Op4 As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Op5 As GrapeCity.Win.Editors.GcTextBox
End Class
