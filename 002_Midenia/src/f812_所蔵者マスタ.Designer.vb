<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f812_所蔵者マスタ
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.btn閉じる = New GrapeCity.Win.Buttons.GcButton()
        Me.btn保存 = New GrapeCity.Win.Buttons.GcButton()
        Me.DataGridView1 = New RowValidatingDataGridView()
        Me.所蔵者ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所蔵者名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.既定YN = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.所蔵者ID, Me.所蔵者名, Me.既定YN, Me.表示順})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 31
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(400, 400)
        Me.DataGridView1.TabIndex = 0
        '
        '所蔵者ID
        '
        Me.所蔵者ID.DataPropertyName = "所蔵者ID"
        Me.所蔵者ID.HeaderText = "所蔵者ID"
        Me.所蔵者ID.Name = "所蔵者ID"
        Me.所蔵者ID.Visible = False
        '
        '所蔵者名
        '
        Me.所蔵者名.DataPropertyName = "所蔵者名"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所蔵者名.DefaultCellStyle = DataGridViewCellStyle1
        Me.所蔵者名.HeaderText = "所蔵者名"
        Me.所蔵者名.MaxInputLength = 20
        Me.所蔵者名.Name = "所蔵者名"
        Me.所蔵者名.Width = 210
        '
        '既定YN
        '
        Me.既定YN.DataPropertyName = "既定YN"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.NullValue = False
        Me.既定YN.DefaultCellStyle = DataGridViewCellStyle2
        Me.既定YN.HeaderText = "既定"
        Me.既定YN.Name = "既定YN"
        Me.既定YN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.既定YN.Width = 70
        '
        '表示順
        '
        Me.表示順.DataPropertyName = "表示順"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.表示順.DefaultCellStyle = DataGridViewCellStyle3
        Me.表示順.HeaderText = "表示順"
        Me.表示順.MaxInputLength = 5
        Me.表示順.Name = "表示順"
        Me.表示順.Width = 70
        '
        'f812_所蔵者マスタ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(424, 467)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn保存)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "f812_所蔵者マスタ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "所蔵者マスタ"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents btn閉じる As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn保存 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 所蔵者ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 所蔵者名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 既定YN As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents 表示順 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
