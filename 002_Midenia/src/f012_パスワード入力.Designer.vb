<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f012_パスワード入力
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
        Me.パスワード = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.btnOK = New GrapeCity.Win.Buttons.GcButton()
        Me.btnCancel = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.パスワード, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'パスワード
        '
        Me.パスワード.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.パスワード.EllipsisString = "..."
        Me.パスワード.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.パスワード.Format = "H"
        Me.パスワード.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.パスワード.Location = New System.Drawing.Point(90, 50)
        Me.パスワード.MaxLength = 20
        Me.パスワード.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.パスワード.Name = "パスワード"
        Me.パスワード.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GcShortcut1.SetShortcuts(Me.パスワード, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), (System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)}, New Object() {Me.パスワード, Me.パスワード}, New String() {"Paste", "SelectAll"}))
        Me.パスワード.Size = New System.Drawing.Size(300, 24)
        Me.パスワード.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(184, 100)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 32)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(290, 100)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 32)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(25, 54)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(59, 17)
        Me.GcLabel2.TabIndex = 0
        Me.GcLabel2.Text = "パスワード"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(25, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(162, 17)
        Me.GcLabel1.TabIndex = 8
        Me.GcLabel1.Text = "パスワードを入力してください。"
        '
        'f012_パスワード入力
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 147)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.パスワード)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.HelpProvider1.SetHelpKeyword(Me, "")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f012_パスワード入力"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "パスワード入力"
        CType(Me.パスワード, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btnOK As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnCancel As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents パスワード As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
