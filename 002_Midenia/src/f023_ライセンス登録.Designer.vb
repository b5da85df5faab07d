<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f023_ライセンス登録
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
        Me.CDキー = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ライセンスキー = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.法人名 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.認証状態 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.btn用紙印刷 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn情報送信 = New GrapeCity.Win.Buttons.GcButton()
        Me.キー登録 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.法人情報編集 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcRadioGroupBox1 = New GrapeCity.Win.Containers.GcRadioGroupBox()
        Me.GcLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel94 = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.CDキー, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ライセンスキー, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.法人名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.認証状態, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcRadioGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CDキー
        '
        Me.CDキー.BackColor = System.Drawing.SystemColors.Control
        Me.CDキー.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.CDキー.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.Auto
        Me.CDキー.EllipsisString = "..."
        Me.CDキー.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CDキー.Location = New System.Drawing.Point(148, 140)
        Me.CDキー.Name = "CDキー"
        Me.CDキー.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.CDキー, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.CDキー}, New String() {"ShortcutClear"}))
        Me.CDキー.Size = New System.Drawing.Size(255, 26)
        Me.CDキー.TabIndex = 6
        Me.CDキー.Text = "123-45678-90123"
        '
        'ライセンスキー
        '
        Me.ライセンスキー.BackColor = System.Drawing.SystemColors.Control
        Me.ライセンスキー.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ライセンスキー.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.Auto
        Me.ライセンスキー.EllipsisString = "..."
        Me.ライセンスキー.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ライセンスキー.Location = New System.Drawing.Point(148, 172)
        Me.ライセンスキー.Name = "ライセンスキー"
        Me.ライセンスキー.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.ライセンスキー, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.ライセンスキー}, New String() {"ShortcutClear"}))
        Me.ライセンスキー.Size = New System.Drawing.Size(255, 26)
        Me.ライセンスキー.TabIndex = 8
        Me.ライセンスキー.Text = "（未登録）"
        '
        '法人名
        '
        Me.法人名.BackColor = System.Drawing.SystemColors.Control
        Me.法人名.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.法人名.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.Auto
        Me.法人名.EllipsisString = "..."
        Me.法人名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.法人名.Location = New System.Drawing.Point(148, 108)
        Me.法人名.Name = "法人名"
        Me.法人名.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.法人名, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.法人名}, New String() {"ShortcutClear"}))
        Me.法人名.Size = New System.Drawing.Size(255, 26)
        Me.法人名.TabIndex = 4
        Me.法人名.Text = "○○寺"
        '
        '認証状態
        '
        Me.認証状態.BackColor = System.Drawing.SystemColors.Control
        Me.認証状態.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.認証状態.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.Auto
        Me.認証状態.EllipsisString = "..."
        Me.認証状態.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.認証状態.Location = New System.Drawing.Point(148, 203)
        Me.認証状態.Name = "認証状態"
        Me.認証状態.ReadOnly = True
        Me.GcShortcut1.SetShortcuts(Me.認証状態, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.認証状態}, New String() {"ShortcutClear"}))
        Me.認証状態.Size = New System.Drawing.Size(255, 26)
        Me.認証状態.TabIndex = 22
        Me.認証状態.Text = "（認証済）"
        '
        'GcLabel92
        '
        Me.GcLabel92.AutoSize = True
        Me.GcLabel92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel92.Location = New System.Drawing.Point(60, 144)
        Me.GcLabel92.Name = "GcLabel92"
        Me.GcLabel92.Size = New System.Drawing.Size(46, 17)
        Me.GcLabel92.TabIndex = 5
        Me.GcLabel92.Text = "CDキー"
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(605, 19)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "「禅の至宝」をご利用いただくにあたり、ユーザー登録およびラインセンスキー登録をお願いいたします。"
        '
        'btn閉じる
        '
        Me.btn閉じる.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(522, 470)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(120, 30)
        Me.btn閉じる.TabIndex = 20
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'btn用紙印刷
        '
        Me.btn用紙印刷.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn用紙印刷.Location = New System.Drawing.Point(455, 131)
        Me.btn用紙印刷.Name = "btn用紙印刷"
        Me.btn用紙印刷.Size = New System.Drawing.Size(165, 34)
        Me.btn用紙印刷.TabIndex = 10
        Me.btn用紙印刷.Text = "ユーザー登録用紙印刷"
        Me.btn用紙印刷.UseVisualStyleBackColor = True
        '
        'btn情報送信
        '
        Me.btn情報送信.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn情報送信.Location = New System.Drawing.Point(455, 91)
        Me.btn情報送信.Name = "btn情報送信"
        Me.btn情報送信.Size = New System.Drawing.Size(165, 34)
        Me.btn情報送信.TabIndex = 9
        Me.btn情報送信.Text = "ユーザー登録情報送信"
        Me.btn情報送信.UseVisualStyleBackColor = True
        '
        'キー登録
        '
        Me.キー登録.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.キー登録.Location = New System.Drawing.Point(455, 171)
        Me.キー登録.Name = "キー登録"
        Me.キー登録.Size = New System.Drawing.Size(165, 34)
        Me.キー登録.TabIndex = 11
        Me.キー登録.Text = "ライセンスキー登録"
        Me.キー登録.UseVisualStyleBackColor = True
        '
        'GcLabel93
        '
        Me.GcLabel93.AutoSize = True
        Me.GcLabel93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel93.Location = New System.Drawing.Point(60, 176)
        Me.GcLabel93.Name = "GcLabel93"
        Me.GcLabel93.Size = New System.Drawing.Size(79, 17)
        Me.GcLabel93.TabIndex = 7
        Me.GcLabel93.Text = "ライセンスキー"
        '
        'GcLabel91
        '
        Me.GcLabel91.AutoSize = True
        Me.GcLabel91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel91.Location = New System.Drawing.Point(60, 112)
        Me.GcLabel91.Name = "GcLabel91"
        Me.GcLabel91.Size = New System.Drawing.Size(47, 17)
        Me.GcLabel91.TabIndex = 3
        Me.GcLabel91.Text = "法人名"
        '
        '法人情報編集
        '
        Me.法人情報編集.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.法人情報編集.Location = New System.Drawing.Point(455, 211)
        Me.法人情報編集.Name = "法人情報編集"
        Me.法人情報編集.Size = New System.Drawing.Size(165, 34)
        Me.法人情報編集.TabIndex = 12
        Me.法人情報編集.Text = "法人情報編集"
        Me.法人情報編集.UseVisualStyleBackColor = True
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel2.Location = New System.Drawing.Point(20, 275)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(351, 19)
        Me.GcLabel2.TabIndex = 13
        Me.GcLabel2.Text = "【ご利用のパソコンがインターネットに接続されている場合】"
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel3.Location = New System.Drawing.Point(35, 300)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(422, 19)
        Me.GcLabel3.TabIndex = 14
        Me.GcLabel3.Text = "「ユーザー登録情報送信」をクリックして登録情報を送信してください。"
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel4.Location = New System.Drawing.Point(35, 320)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(350, 19)
        Me.GcLabel4.TabIndex = 15
        Me.GcLabel4.Text = "後ほど弊所よりＥメールでライセンスキーをお送りたします。"
        '
        'GcLabel5
        '
        Me.GcLabel5.AutoSize = True
        Me.GcLabel5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel5.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel5.Location = New System.Drawing.Point(20, 355)
        Me.GcLabel5.Name = "GcLabel5"
        Me.GcLabel5.Size = New System.Drawing.Size(365, 19)
        Me.GcLabel5.TabIndex = 16
        Me.GcLabel5.Text = "【ご利用のパソコンがインターネットに接続されていない場合】"
        '
        'GcLabel6
        '
        Me.GcLabel6.AutoSize = True
        Me.GcLabel6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel6.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel6.Location = New System.Drawing.Point(35, 380)
        Me.GcLabel6.Name = "GcLabel6"
        Me.GcLabel6.Size = New System.Drawing.Size(597, 19)
        Me.GcLabel6.TabIndex = 17
        Me.GcLabel6.Text = "「ユーザー登録用紙印刷」をクリックして登録用紙を印刷した後、ＦＡＸまたは郵送でお送りください。"
        '
        'GcLabel7
        '
        Me.GcLabel7.AutoSize = True
        Me.GcLabel7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel7.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel7.Location = New System.Drawing.Point(35, 400)
        Me.GcLabel7.Name = "GcLabel7"
        Me.GcLabel7.Size = New System.Drawing.Size(402, 19)
        Me.GcLabel7.TabIndex = 18
        Me.GcLabel7.Text = "後ほど弊所よりＦＡＸまたは郵送でライセンスキーをお送りたします。"
        '
        'GcLabel8
        '
        Me.GcLabel8.AutoSize = True
        Me.GcLabel8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel8.ForeColor = System.Drawing.Color.Blue
        Me.GcLabel8.Location = New System.Drawing.Point(20, 435)
        Me.GcLabel8.Name = "GcLabel8"
        Me.GcLabel8.Size = New System.Drawing.Size(560, 19)
        Me.GcLabel8.TabIndex = 19
        Me.GcLabel8.Text = "ライセンスキーをお受け取りになりましたら「ラインセンスキー登録」をクリックしてご登録くださ" & _
    "い。"
        '
        'GcRadioGroupBox1
        '
        Me.GcRadioGroupBox1.Location = New System.Drawing.Point(40, 86)
        Me.GcRadioGroupBox1.Name = "GcRadioGroupBox1"
        Me.GcRadioGroupBox1.Size = New System.Drawing.Size(395, 159)
        Me.GcRadioGroupBox1.TabIndex = 2
        '
        'GcLabel9
        '
        Me.GcLabel9.AutoSize = True
        Me.GcLabel9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel9.ForeColor = System.Drawing.Color.Red
        Me.GcLabel9.Location = New System.Drawing.Point(35, 45)
        Me.GcLabel9.Name = "GcLabel9"
        Me.GcLabel9.Size = New System.Drawing.Size(564, 19)
        Me.GcLabel9.TabIndex = 1
        Me.GcLabel9.Text = "※「禅の至宝」をご使用されるパソコンを変更された場合も、再度お手続きが必要となります。"
        '
        'GcLabel94
        '
        Me.GcLabel94.AutoSize = True
        Me.GcLabel94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel94.Location = New System.Drawing.Point(60, 207)
        Me.GcLabel94.Name = "GcLabel94"
        Me.GcLabel94.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel94.TabIndex = 21
        Me.GcLabel94.Text = "認証状態"
        '
        'f023_ライセンス登録
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(654, 512)
        Me.Controls.Add(Me.GcLabel94)
        Me.Controls.Add(Me.GcLabel93)
        Me.Controls.Add(Me.GcLabel92)
        Me.Controls.Add(Me.GcLabel91)
        Me.Controls.Add(Me.GcLabel9)
        Me.Controls.Add(Me.GcLabel8)
        Me.Controls.Add(Me.GcLabel7)
        Me.Controls.Add(Me.GcLabel6)
        Me.Controls.Add(Me.GcLabel5)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.認証状態)
        Me.Controls.Add(Me.ライセンスキー)
        Me.Controls.Add(Me.CDキー)
        Me.Controls.Add(Me.法人名)
        Me.Controls.Add(Me.GcRadioGroupBox1)
        Me.Controls.Add(Me.法人情報編集)
        Me.Controls.Add(Me.キー登録)
        Me.Controls.Add(Me.btn用紙印刷)
        Me.Controls.Add(Me.btn情報送信)
        Me.Controls.Add(Me.btn閉じる)
        Me.HelpProvider1.SetHelpKeyword(Me, "20")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f023_ライセンス登録"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ライセンス登録"
        CType(Me.CDキー, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ライセンスキー, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.法人名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.認証状態, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcRadioGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents CDキー As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel92 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn用紙印刷 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn情報送信 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents キー登録 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents ライセンスキー As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel93 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 法人名 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel91 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 法人情報編集 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcRadioGroupBox1 As GrapeCity.Win.Containers.GcRadioGroupBox
    Friend WithEvents GcLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel94 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents 認証状態 As GrapeCity.Win.Editors.GcTextBox
End Class
