Imports GrapeCity.Win.Buttons
Imports GrapeCity.Win.Editors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f024_登録情報送信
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
        Me.送信内容 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn送信 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.送信内容, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(420, 19)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "次のユーザー登録情報をインターネットで送信します。"
        '
        '送信内容
        '
        Me.送信内容.BackColor = System.Drawing.SystemColors.Control
        Me.送信内容.EllipsisString = "..."
        Me.送信内容.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.送信内容.Location = New System.Drawing.Point(24, 45)
        Me.送信内容.Multiline = True
        Me.送信内容.Name = "送信内容"
        Me.送信内容.ReadOnly = True
        Me.送信内容.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.送信内容.Size = New System.Drawing.Size(560, 270)
        Me.送信内容.TabIndex = 1
        Me.送信内容.TabStop = False
        '
        'btn送信
        '
        Me.btn送信.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn送信.Location = New System.Drawing.Point(378, 330)
        Me.btn送信.Name = "btn送信"
        Me.btn送信.Size = New System.Drawing.Size(100, 32)
        Me.btn送信.TabIndex = 2
        Me.btn送信.Text = "送信(&S)"
        Me.btn送信.UseVisualStyleBackColor = True
        '
        'btn閉じる
        '
        Me.btn閉じる.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(484, 330)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じる.TabIndex = 3
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'f024_登録情報送信
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btn閉じる
        Me.ClientSize = New System.Drawing.Size(608, 374)
        Me.Controls.Add(Me.送信内容)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.btn送信)
        Me.Controls.Add(Me.btn閉じる)
        Me.HelpProvider1.SetHelpKeyword(Me, "20")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f024_登録情報送信"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ユーザー登録情報送信"
        CType(Me.送信内容, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 送信内容 As GcTextBox
    Friend WithEvents GcLabel1 As GcLabel
    Friend WithEvents btn送信 As GcButton
    Friend WithEvents btn閉じる As GcButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
