<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f316_貸出印刷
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
        Me.btnReport1 = New GrapeCity.Win.Buttons.GcButton()
        Me.btnExport = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.SuspendLayout()
        '
        'btnReport1
        '
        Me.btnReport1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReport1.Location = New System.Drawing.Point(20, 60)
        Me.btnReport1.Name = "btnReport1"
        Me.btnReport1.Size = New System.Drawing.Size(260, 50)
        Me.btnReport1.TabIndex = 1
        Me.btnReport1.Text = "貸出台帳"
        Me.btnReport1.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExport.Location = New System.Drawing.Point(20, 116)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(260, 50)
        Me.btnExport.TabIndex = 8
        Me.btnExport.Text = "テキスト出力"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(148, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "貸出の印刷を行ないます。"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(20, 32)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(233, 17)
        Me.GcLabel2.TabIndex = 0
        Me.GcLabel2.Text = "印刷したい帳票ボタンをクリックしてください。"
        '
        'btn閉じる
        '
        Me.btn閉じる.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(20, 189)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(260, 32)
        Me.btn閉じる.TabIndex = 9
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'f316_貸出印刷
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btn閉じる
        Me.ClientSize = New System.Drawing.Size(299, 236)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnReport1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f316_貸出印刷"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "貸出印刷"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btnReport1 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnExport As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
End Class
