<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f091_PrintSetting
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
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.grpMargins = New System.Windows.Forms.GroupBox()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.numTop = New System.Windows.Forms.NumericUpDown()
        Me.numBottom = New System.Windows.Forms.NumericUpDown()
        Me.numLeft = New System.Windows.Forms.NumericUpDown()
        Me.numRight = New System.Windows.Forms.NumericUpDown()
        Me.grpOrientation = New System.Windows.Forms.GroupBox()
        Me.rdoPortrait = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.rdoLandscape = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.GcLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.cmbPaper = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.GcLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.cmbPrinter = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.btnOK = New GrapeCity.Win.Buttons.GcButton()
        Me.btnキャンセル = New GrapeCity.Win.Buttons.GcButton()
        Me.grpMargins.SuspendLayout()
        CType(Me.numTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOrientation.SuspendLayout()
        CType(Me.cmbPaper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(300, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "余白・用紙・プリンターを設定し、OKボタンをクリックしてください。"
        '
        'grpMargins
        '
        Me.grpMargins.Controls.Add(Me.GcLabel2)
        Me.grpMargins.Controls.Add(Me.numTop)
        Me.grpMargins.Controls.Add(Me.GcLabel3)
        Me.grpMargins.Controls.Add(Me.numBottom)
        Me.grpMargins.Controls.Add(Me.GcLabel4)
        Me.grpMargins.Controls.Add(Me.numLeft)
        Me.grpMargins.Controls.Add(Me.GcLabel5)
        Me.grpMargins.Controls.Add(Me.numRight)
        Me.grpMargins.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpMargins.Location = New System.Drawing.Point(25, 45)
        Me.grpMargins.Name = "grpMargins"
        Me.grpMargins.Size = New System.Drawing.Size(400, 90)
        Me.grpMargins.TabIndex = 1
        Me.grpMargins.TabStop = False
        Me.grpMargins.Text = "余白（インチ）"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Location = New System.Drawing.Point(20, 25)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(30, 17)
        Me.GcLabel2.TabIndex = 0
        Me.GcLabel2.Text = "上"
        '
        'numTop
        '
        Me.numTop.DecimalPlaces = 2
        Me.numTop.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.numTop.Location = New System.Drawing.Point(60, 22)
        Me.numTop.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numTop.Name = "numTop"
        Me.numTop.Size = New System.Drawing.Size(100, 24)
        Me.numTop.TabIndex = 1
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Location = New System.Drawing.Point(210, 25)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(30, 17)
        Me.GcLabel3.TabIndex = 2
        Me.GcLabel3.Text = "下"
        '
        'numBottom
        '
        Me.numBottom.DecimalPlaces = 2
        Me.numBottom.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.numBottom.Location = New System.Drawing.Point(250, 22)
        Me.numBottom.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numBottom.Name = "numBottom"
        Me.numBottom.Size = New System.Drawing.Size(100, 24)
        Me.numBottom.TabIndex = 3
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Location = New System.Drawing.Point(20, 57)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(30, 17)
        Me.GcLabel4.TabIndex = 4
        Me.GcLabel4.Text = "左"
        '
        'numLeft
        '
        Me.numLeft.DecimalPlaces = 2
        Me.numLeft.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.numLeft.Location = New System.Drawing.Point(60, 54)
        Me.numLeft.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numLeft.Name = "numLeft"
        Me.numLeft.Size = New System.Drawing.Size(100, 24)
        Me.numLeft.TabIndex = 5
        '
        'GcLabel5
        '
        Me.GcLabel5.AutoSize = True
        Me.GcLabel5.Location = New System.Drawing.Point(210, 57)
        Me.GcLabel5.Name = "GcLabel5"
        Me.GcLabel5.Size = New System.Drawing.Size(30, 17)
        Me.GcLabel5.TabIndex = 6
        Me.GcLabel5.Text = "右"
        '
        'numRight
        '
        Me.numRight.DecimalPlaces = 2
        Me.numRight.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.numRight.Location = New System.Drawing.Point(250, 54)
        Me.numRight.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numRight.Name = "numRight"
        Me.numRight.Size = New System.Drawing.Size(100, 24)
        Me.numRight.TabIndex = 7
        '
        'grpOrientation
        '
        Me.grpOrientation.Controls.Add(Me.rdoPortrait)
        Me.grpOrientation.Controls.Add(Me.rdoLandscape)
        Me.grpOrientation.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpOrientation.Location = New System.Drawing.Point(25, 145)
        Me.grpOrientation.Name = "grpOrientation"
        Me.grpOrientation.Size = New System.Drawing.Size(400, 55)
        Me.grpOrientation.TabIndex = 2
        Me.grpOrientation.TabStop = False
        Me.grpOrientation.Text = "印刷の向き"
        '
        'rdoPortrait
        '
        Me.rdoPortrait.AutoSize = True
        Me.rdoPortrait.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoPortrait.Location = New System.Drawing.Point(40, 23)
        Me.rdoPortrait.Name = "rdoPortrait"
        Me.rdoPortrait.Size = New System.Drawing.Size(56, 18)
        Me.rdoPortrait.TabIndex = 0
        Me.rdoPortrait.TabStop = True
        Me.rdoPortrait.Text = "縦"
        Me.rdoPortrait.UseVisualStyleBackColor = True
        '
        'rdoLandscape
        '
        Me.rdoLandscape.AutoSize = True
        Me.rdoLandscape.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoLandscape.Location = New System.Drawing.Point(140, 23)
        Me.rdoLandscape.Name = "rdoLandscape"
        Me.rdoLandscape.Size = New System.Drawing.Size(56, 18)
        Me.rdoLandscape.TabIndex = 1
        Me.rdoLandscape.TabStop = True
        Me.rdoLandscape.Text = "横"
        Me.rdoLandscape.UseVisualStyleBackColor = True
        '
        'GcLabel6
        '
        Me.GcLabel6.AutoSize = True
        Me.GcLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel6.Location = New System.Drawing.Point(20, 213)
        Me.GcLabel6.Name = "GcLabel6"
        Me.GcLabel6.Size = New System.Drawing.Size(70, 17)
        Me.GcLabel6.TabIndex = 3
        Me.GcLabel6.Text = "用紙サイズ"
        '
        'cmbPaper
        '
        Me.cmbPaper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPaper.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbPaper.ListHeaderPane.Visible = False
        Me.cmbPaper.Location = New System.Drawing.Point(110, 210)
        Me.cmbPaper.Name = "cmbPaper"
        Me.cmbPaper.Size = New System.Drawing.Size(180, 24)
        Me.cmbPaper.TabIndex = 4
        '
        'GcLabel7
        '
        Me.GcLabel7.AutoSize = True
        Me.GcLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel7.Location = New System.Drawing.Point(20, 248)
        Me.GcLabel7.Name = "GcLabel7"
        Me.GcLabel7.Size = New System.Drawing.Size(70, 17)
        Me.GcLabel7.TabIndex = 5
        Me.GcLabel7.Text = "プリンター"
        '
        'cmbPrinter
        '
        Me.cmbPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrinter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbPrinter.ListHeaderPane.Visible = False
        Me.cmbPrinter.Location = New System.Drawing.Point(110, 245)
        Me.cmbPrinter.Name = "cmbPrinter"
        Me.cmbPrinter.Size = New System.Drawing.Size(315, 24)
        Me.cmbPrinter.TabIndex = 6
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(25, 290)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 32)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK(&O)"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnキャンセル
        '
        Me.btnキャンセル.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnキャンセル.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnキャンセル.Location = New System.Drawing.Point(325, 290)
        Me.btnキャンセル.Name = "btnキャンセル"
        Me.btnキャンセル.Size = New System.Drawing.Size(100, 32)
        Me.btnキャンセル.TabIndex = 8
        Me.btnキャンセル.Text = "キャンセル(&C)"
        Me.btnキャンセル.UseVisualStyleBackColor = True
        '
        'f091_PrintSetting
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnキャンセル
        Me.ClientSize = New System.Drawing.Size(449, 336)
        Me.Controls.Add(Me.btnキャンセル)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cmbPrinter)
        Me.Controls.Add(Me.GcLabel7)
        Me.Controls.Add(Me.cmbPaper)
        Me.Controls.Add(Me.GcLabel6)
        Me.Controls.Add(Me.grpOrientation)
        Me.Controls.Add(Me.grpMargins)
        Me.Controls.Add(Me.GcLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f091_PrintSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "印刷設定"
        Me.grpMargins.ResumeLayout(False)
        Me.grpMargins.PerformLayout()
        CType(Me.numTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOrientation.ResumeLayout(False)
        Me.grpOrientation.PerformLayout()
        CType(Me.cmbPaper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents grpMargins As System.Windows.Forms.GroupBox
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents numTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents numBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents rdoPortrait As GrapeCity.Win.Buttons.GcRadioButton
    Friend WithEvents rdoLandscape As GrapeCity.Win.Buttons.GcRadioButton
    Friend WithEvents GcLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents cmbPaper As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents GcLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents cmbPrinter As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents btnOK As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnキャンセル As GrapeCity.Win.Buttons.GcButton
End Class
