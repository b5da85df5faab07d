<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f901_元号西暦変換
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
        Me.西暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.和暦年 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn西暦元号 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn元号西暦 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.西暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.和暦年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(25, 24)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(59, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "西暦"
        '
        '西暦年
        '
        Me.西暦年.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.西暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.西暦年.Format = "9"
        Me.西暦年.HighlightText = True
        Me.西暦年.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.西暦年.Location = New System.Drawing.Point(90, 20)
        Me.西暦年.MaxLength = 4
        Me.西暦年.Name = "西暦年"
        Me.GcShortcut1.SetShortcuts(Me.西暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.西暦年, Me.西暦年}, New String() {"Paste", "SelectAll"}))
        Me.西暦年.Size = New System.Drawing.Size(90, 24)
        Me.西暦年.TabIndex = 1
        '
        'btn西暦元号
        '
        Me.btn西暦元号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn西暦元号.Location = New System.Drawing.Point(200, 16)
        Me.btn西暦元号.Name = "btn西暦元号"
        Me.btn西暦元号.Size = New System.Drawing.Size(150, 32)
        Me.btn西暦元号.TabIndex = 2
        Me.btn西暦元号.Text = "西暦 → 元号 変換"
        Me.btn西暦元号.UseVisualStyleBackColor = True
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(25, 66)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(59, 17)
        Me.GcLabel2.TabIndex = 3
        Me.GcLabel2.Text = "元号等"
        '
        '和暦年
        '
        Me.和暦年.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.和暦年.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.和暦年.HighlightText = True
        Me.和暦年.Location = New System.Drawing.Point(90, 62)
        Me.和暦年.MaxLength = 8
        Me.和暦年.Name = "和暦年"
        Me.GcShortcut1.SetShortcuts(Me.和暦年, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.和暦年, Me.和暦年}, New String() {"Paste", "SelectAll"}))
        Me.和暦年.Size = New System.Drawing.Size(90, 24)
        Me.和暦年.TabIndex = 4
        '
        'btn元号西暦
        '
        Me.btn元号西暦.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn元号西暦.Location = New System.Drawing.Point(200, 58)
        Me.btn元号西暦.Name = "btn元号西暦"
        Me.btn元号西暦.Size = New System.Drawing.Size(150, 32)
        Me.btn元号西暦.TabIndex = 5
        Me.btn元号西暦.Text = "元号 → 西暦 変換"
        Me.btn元号西暦.UseVisualStyleBackColor = True
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(25, 106)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(300, 17)
        Me.GcLabel3.TabIndex = 6
        Me.GcLabel3.Text = "（明治・大正・昭和・平成・令和。例：　昭和35、平成元）"
        '
        'btn閉じる
        '
        Me.btn閉じる.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(250, 136)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じる.TabIndex = 7
        Me.btn閉じる.Text = "閉じる"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'f901_元号西暦変換
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btn閉じる
        Me.ClientSize = New System.Drawing.Size(380, 184)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.西暦年)
        Me.Controls.Add(Me.btn西暦元号)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.和暦年)
        Me.Controls.Add(Me.btn元号西暦)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.btn閉じる)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "901")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f901_元号西暦変換"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "元号西暦変換"
        CType(Me.西暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.和暦年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents 西暦年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents 和暦年 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn西暦元号 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn元号西暦 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
