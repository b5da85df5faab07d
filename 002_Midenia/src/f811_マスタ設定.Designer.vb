<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f811_マスタ設定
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
        Me.btnMaster1 = New GrapeCity.Win.Buttons.GcButton()
        Me.btnMaster2 = New GrapeCity.Win.Buttons.GcButton()
        Me.btnMaster3 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.SuspendLayout()
        '
        'btnMaster1
        '
        Me.btnMaster1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMaster1.Location = New System.Drawing.Point(20, 12)
        Me.btnMaster1.Name = "btnMaster1"
        Me.btnMaster1.Size = New System.Drawing.Size(260, 50)
        Me.btnMaster1.TabIndex = 1
        Me.btnMaster1.Text = "所蔵者"
        Me.btnMaster1.UseVisualStyleBackColor = True
        '
        'btnMaster2
        '
        Me.btnMaster2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMaster2.Location = New System.Drawing.Point(20, 68)
        Me.btnMaster2.Name = "btnMaster2"
        Me.btnMaster2.Size = New System.Drawing.Size(260, 50)
        Me.btnMaster2.TabIndex = 2
        Me.btnMaster2.Text = "委託先"
        Me.btnMaster2.UseVisualStyleBackColor = True
        '
        'btnMaster3
        '
        Me.btnMaster3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMaster3.Location = New System.Drawing.Point(20, 124)
        Me.btnMaster3.Name = "btnMaster3"
        Me.btnMaster3.Size = New System.Drawing.Size(260, 50)
        Me.btnMaster3.TabIndex = 3
        Me.btnMaster3.Text = "作者役割"
        Me.btnMaster3.UseVisualStyleBackColor = True
        '
        'btn閉じる
        '
        Me.btn閉じる.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(20, 197)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(260, 32)
        Me.btn閉じる.TabIndex = 9
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'f811_マスタ設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btn閉じる
        Me.ClientSize = New System.Drawing.Size(299, 244)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btnMaster3)
        Me.Controls.Add(Me.btnMaster2)
        Me.Controls.Add(Me.btnMaster1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f811_マスタ設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ設定"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btnMaster1 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnMaster2 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnMaster3 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton

End Class
