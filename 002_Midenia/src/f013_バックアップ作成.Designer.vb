<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f013_バックアップ作成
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
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.指定フォルダ = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.btnOK = New GrapeCity.Win.Buttons.GcButton()
        Me.btnCancel = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.指定フォルダ,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        '指定フォルダ
        '
        Me.指定フォルダ.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.指定フォルダ.Ellipsis = GrapeCity.Win.Editors.EllipsisMode.EllipsisPath
        Me.指定フォルダ.EllipsisString = "..."
        Me.指定フォルダ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.指定フォルダ.Location = New System.Drawing.Point(103, 50)
        Me.指定フォルダ.Name = "指定フォルダ"
        Me.指定フォルダ.ReadOnly = true
        Me.GcShortcut1.SetShortcuts(Me.指定フォルダ, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.指定フォルダ}, New String() {"ShortcutClear"}))
        Me.指定フォルダ.Size = New System.Drawing.Size(350, 24)
        Me.指定フォルダ.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.btnOK.Location = New System.Drawing.Point(182, 100)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(165, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "バックアップファイルを作成"
        Me.btnOK.UseVisualStyleBackColor = true
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.btnCancel.Location = New System.Drawing.Point(353, 100)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = true
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = true
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(25, 54)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(72, 17)
        Me.GcLabel2.TabIndex = 1
        Me.GcLabel2.Text = "指定フォルダ"
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = true
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(25, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(348, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "以下の内容で宝物管理データのバックアップファイルを作成します。"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.SetHelpKeyword(Me, "13")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        '
        'f013_バックアップ作成
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(484, 147)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.指定フォルダ)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "f013_バックアップ作成"
        Me.HelpProvider1.SetShowHelp(Me, true)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "バックアップファイルの作成"
        CType(Me.指定フォルダ,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btnOK As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnCancel As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents 指定フォルダ As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
