Imports GrapeCity.Win.Buttons
Imports GrapeCity.Win.Editors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f011_パスワード設定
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
        Me.新しいパスワード2 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.新しいパスワード1 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.古いパスワード = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.btnOK = New GrapeCity.Win.Buttons.GcButton()
        Me.btnCancel = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.新しいパスワード2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.新しいパスワード1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.古いパスワード, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '新しいパスワード2
        '
        Me.新しいパスワード2.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.新しいパスワード2.EllipsisString = "..."
        Me.新しいパスワード2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.新しいパスワード2.Format = "H"
        Me.新しいパスワード2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.新しいパスワード2.Location = New System.Drawing.Point(150, 73)
        Me.新しいパスワード2.MaxLength = 20
        Me.新しいパスワード2.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.新しいパスワード2.Name = "新しいパスワード2"
        Me.新しいパスワード2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GcShortcut1.SetShortcuts(Me.新しいパスワード2, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {CType((System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Return), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)), System.Windows.Forms.Keys)}, New Object() {Me.新しいパスワード2, Me.GcShortcut1, Me.新しいパスワード2, Me.新しいパスワード2, Me.新しいパスワード2, Me.新しいパスワード2}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.新しいパスワード2.Size = New System.Drawing.Size(300, 24)
        Me.新しいパスワード2.TabIndex = 5
        '
        '新しいパスワード1
        '
        Me.新しいパスワード1.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.新しいパスワード1.EllipsisString = "..."
        Me.新しいパスワード1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.新しいパスワード1.Format = "H"
        Me.新しいパスワード1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.新しいパスワード1.Location = New System.Drawing.Point(150, 43)
        Me.新しいパスワード1.MaxLength = 20
        Me.新しいパスワード1.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.新しいパスワード1.Name = "新しいパスワード1"
        Me.新しいパスワード1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GcShortcut1.SetShortcuts(Me.新しいパスワード1, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {CType((System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Return), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)), System.Windows.Forms.Keys)}, New Object() {Me.新しいパスワード1, Me.GcShortcut1, Me.新しいパスワード1, Me.新しいパスワード1, Me.新しいパスワード1, Me.新しいパスワード1}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.新しいパスワード1.Size = New System.Drawing.Size(300, 24)
        Me.新しいパスワード1.TabIndex = 3
        '
        '古いパスワード
        '
        Me.古いパスワード.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.古いパスワード.EllipsisString = "..."
        Me.古いパスワード.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.古いパスワード.Format = "H"
        Me.古いパスワード.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.古いパスワード.Location = New System.Drawing.Point(150, 12)
        Me.古いパスワード.MaxLength = 20
        Me.古いパスワード.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.古いパスワード.Name = "古いパスワード"
        Me.古いパスワード.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GcShortcut1.SetShortcuts(Me.古いパスワード, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {CType((System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys), CType((System.Windows.Forms.Keys.Return), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X)), System.Windows.Forms.Keys), CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A)), System.Windows.Forms.Keys)}, New Object() {Me.古いパスワード, Me.GcShortcut1, Me.古いパスワード, Me.古いパスワード, Me.古いパスワード, Me.古いパスワード}, New String() {"ShortcutClear", "NextControl", "Paste", "Copy", "Cut", "SelectAll"}))
        Me.古いパスワード.Size = New System.Drawing.Size(300, 24)
        Me.古いパスワード.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(244, 109)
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
        Me.btnCancel.Location = New System.Drawing.Point(350, 109)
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
        Me.GcLabel2.Location = New System.Drawing.Point(21, 77)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(123, 17)
        Me.GcLabel2.TabIndex = 4
        Me.GcLabel2.Text = "パスワードの確認入力"
        '
        'GcLabel3
        '
        Me.GcLabel3.AutoSize = True
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(51, 47)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(93, 17)
        Me.GcLabel3.TabIndex = 2
        Me.GcLabel3.Text = "新しいパスワード"
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(61, 16)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(83, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "古いパスワード"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'f011_パスワード設定
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(474, 152)
        Me.Controls.Add(Me.新しいパスワード2)
        Me.Controls.Add(Me.新しいパスワード1)
        Me.Controls.Add(Me.古いパスワード)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.HelpProvider1.SetHelpKeyword(Me, "")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f011_パスワード設定"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "パスワード設定"
        CType(Me.新しいパスワード2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.新しいパスワード1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.古いパスワード, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btnOK As GcButton
    Friend WithEvents btnCancel As GcButton
    Friend WithEvents 新しいパスワード2 As GcTextBox
    Friend WithEvents 新しいパスワード1 As GcTextBox
    Friend WithEvents 古いパスワード As GcTextBox
    Friend WithEvents GcLabel2 As GcLabel
    Friend WithEvents GcLabel3 As GcLabel
    Friend WithEvents GcLabel1 As GcLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
