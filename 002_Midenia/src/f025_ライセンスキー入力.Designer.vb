Imports GrapeCity.Win.Buttons
Imports GrapeCity.Win.Editors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f025_ライセンスキー入力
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
        Me.btnOK = New GrapeCity.Win.Buttons.GcButton()
        Me.btnCancel = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.CDキー, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ライセンスキー, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(420, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "CDキーとライセンスキーを入力してください。"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(40, 52)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(46, 17)
        Me.GcLabel2.TabIndex = 1
        Me.GcLabel2.Text = "CDキー"
        '
        'CDキー
        '
        Me.CDキー.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.CDキー.EllipsisString = "..."
        Me.CDキー.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CDキー.Format = "H"
        Me.CDキー.HighlightText = True
        Me.CDキー.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.CDキー.Location = New System.Drawing.Point(130, 48)
        Me.CDキー.MaxLength = 15
        Me.CDキー.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.CDキー.Name = "CDキー"
        Me.GcShortcut1.SetShortcuts(Me.CDキー, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.CDキー, Me.GcShortcut1, Me.CDキー, Me.CDキー, Me.CDキー, Me.CDキー}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.CDキー.Size = New System.Drawing.Size(255, 26)
        Me.CDキー.TabIndex = 2
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(40, 88)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(79, 17)
        Me.GcLabel3.TabIndex = 3
        Me.GcLabel3.Text = "ライセンスキー"
        '
        'ライセンスキー
        '
        Me.ライセンスキー.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ライセンスキー.EllipsisString = "..."
        Me.ライセンスキー.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ライセンスキー.Format = "H"
        Me.ライセンスキー.HighlightText = True
        Me.ライセンスキー.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ライセンスキー.Location = New System.Drawing.Point(130, 84)
        Me.ライセンスキー.MaxLength = 100
        Me.ライセンスキー.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.ライセンスキー.Name = "ライセンスキー"
        Me.GcShortcut1.SetShortcuts(Me.ライセンスキー, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)}, New Object() {Me.ライセンスキー, Me.GcShortcut1, Me.ライセンスキー, Me.ライセンスキー, Me.ライセンスキー, Me.ライセンスキー}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.ライセンスキー.Size = New System.Drawing.Size(320, 26)
        Me.ライセンスキー.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(244, 130)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 32)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(350, 130)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 32)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'f025_ライセンスキー入力
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(474, 174)
        Me.Controls.Add(Me.ライセンスキー)
        Me.Controls.Add(Me.CDキー)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.HelpProvider1.SetHelpKeyword(Me, "20")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f025_ライセンスキー入力"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ライセンスキー入力"
        CType(Me.CDキー, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ライセンスキー, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents CDキー As GcTextBox
    Friend WithEvents ライセンスキー As GcTextBox
    Friend WithEvents btnOK As GcButton
    Friend WithEvents btnCancel As GcButton
    Friend WithEvents GcLabel1 As GcLabel
    Friend WithEvents GcLabel2 As GcLabel
    Friend WithEvents GcLabel3 As GcLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
