<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f269_作者テキスト出力設定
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
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.grpPrintTarget = New System.Windows.Forms.GroupBox()
        Me.rdoTargetSearch = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.rdoTargetAll = New GrapeCity.Win.Buttons.GcRadioButton()
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.grpPrintTarget.SuspendLayout()
        Me.SuspendLayout()
        '
        'GcLabel1
        '
        Me.GcLabel1.AutoSize = True
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(20, 15)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(188, 17)
        Me.GcLabel1.TabIndex = 0
        Me.GcLabel1.Text = "作者のテキスト出力を行ないます。"
        '
        'GcLabel2
        '
        Me.GcLabel2.AutoSize = True
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(20, 32)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(284, 17)
        Me.GcLabel2.TabIndex = 1
        Me.GcLabel2.Text = "出力対象を設定し、保存ボタンをクリックしてください。"
        '
        'grpPrintTarget
        '
        Me.grpPrintTarget.Controls.Add(Me.rdoTargetSearch)
        Me.grpPrintTarget.Controls.Add(Me.rdoTargetAll)
        Me.grpPrintTarget.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpPrintTarget.Location = New System.Drawing.Point(25, 78)
        Me.grpPrintTarget.Name = "grpPrintTarget"
        Me.grpPrintTarget.Size = New System.Drawing.Size(400, 60)
        Me.grpPrintTarget.TabIndex = 3
        Me.grpPrintTarget.TabStop = False
        '
        'rdoTargetSearch
        '
        Me.rdoTargetSearch.AutoSize = True
        Me.rdoTargetSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoTargetSearch.Location = New System.Drawing.Point(140, 23)
        Me.rdoTargetSearch.Name = "rdoTargetSearch"
        Me.rdoTargetSearch.Size = New System.Drawing.Size(128, 18)
        Me.rdoTargetSearch.TabIndex = 1
        Me.rdoTargetSearch.TabStop = True
        Me.rdoTargetSearch.Text = "検索結果（0件）"
        Me.rdoTargetSearch.UseVisualStyleBackColor = True
        '
        'rdoTargetAll
        '
        Me.rdoTargetAll.AutoSize = True
        Me.rdoTargetAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoTargetAll.Location = New System.Drawing.Point(40, 23)
        Me.rdoTargetAll.Name = "rdoTargetAll"
        Me.rdoTargetAll.Size = New System.Drawing.Size(56, 18)
        Me.rdoTargetAll.TabIndex = 0
        Me.rdoTargetAll.TabStop = True
        Me.rdoTargetAll.Text = "全て"
        Me.rdoTargetAll.UseVisualStyleBackColor = True
        '
        'btn閉じる
        '
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(325, 155)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じる.TabIndex = 7
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'btn保存
        '
        Me.btn保存.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存.Location = New System.Drawing.Point(25, 155)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(100, 32)
        Me.btn保存.TabIndex = 6
        Me.btn保存.Text = "保存(&S)"
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'GcLabel4
        '
        Me.GcLabel4.AutoSize = True
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(20, 60)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(60, 17)
        Me.GcLabel4.TabIndex = 2
        Me.GcLabel4.Text = "出力対象"
        '
        'f269_作者テキスト出力設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(449, 199)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn保存)
        Me.Controls.Add(Me.grpPrintTarget)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f269_作者テキスト出力設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "作者テキスト出力設定"
        Me.grpPrintTarget.ResumeLayout(False)
        Me.grpPrintTarget.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents grpPrintTarget As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTargetSearch As GrapeCity.Win.Buttons.GcRadioButton
    Friend WithEvents rdoTargetAll As GrapeCity.Win.Buttons.GcRadioButton
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
End Class
