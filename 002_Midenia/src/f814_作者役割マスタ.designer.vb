<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f814_作者役割マスタ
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存 = New GrapeCity.Win.Buttons.GcButton()
        Me.DataGridView1 = New RowValidatingDataGridView()
        Me.作者役割ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.作者役割名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.表示順 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn閉じる
        '
        Me.btn閉じる.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(312, 423)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(100, 32)
        Me.btn閉じる.TabIndex = 2
        Me.btn閉じる.Text = "閉じる(&C)"
        Me.btn閉じる.UseVisualStyleBackColor = True
        '
        'btn保存
        '
        Me.btn保存.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn保存.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn保存.Location = New System.Drawing.Point(206, 423)
        Me.btn保存.Name = "btn保存"
        Me.btn保存.Size = New System.Drawing.Size(100, 32)
        Me.btn保存.TabIndex = 1
        Me.btn保存.Text = "保存(&S)"
        Me.btn保存.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.作者役割ID, Me.作者役割名, Me.表示順})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 31
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(400, 400)
        Me.DataGridView1.TabIndex = 0
        '
        '作者役割ID
        '
        Me.作者役割ID.DataPropertyName = "作者役割ID"
        Me.作者役割ID.HeaderText = "作者役割ID"
        Me.作者役割ID.Name = "作者役割ID"
        Me.作者役割ID.Visible = False
        '
        '作者役割名
        '
        Me.作者役割名.DataPropertyName = "作者役割名"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.作者役割名.DefaultCellStyle = DataGridViewCellStyle4
        Me.作者役割名.HeaderText = "作者役割名"
        Me.作者役割名.MaxInputLength = 20
        Me.作者役割名.Name = "作者役割名"
        Me.作者役割名.Width = 210
        '
        '表示順
        '
        Me.表示順.DataPropertyName = "表示順"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.表示順.DefaultCellStyle = DataGridViewCellStyle5
        Me.表示順.HeaderText = "表示順"
        Me.表示順.MaxInputLength = 5
        Me.表示順.Name = "表示順"
        Me.表示順.Width = 70
        '
        'f814_作者役割マスタ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(424, 467)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn保存)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f814_作者役割マスタ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "作者役割マスタ"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 作者役割ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 作者役割名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 表示順 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
