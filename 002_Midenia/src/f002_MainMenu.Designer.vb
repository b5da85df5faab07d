<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f002_MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f002_MainMenu))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnホーム = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn宝物一覧 = New GrapeCity.Win.Buttons.GcButton()
        Me.btn作者一覧 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btn貸出一覧 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btnマスタ管理 = New GrapeCity.Win.Buttons.GcButton()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.btnお知らせ = New GrapeCity.Win.Buttons.GcButton()
        Me.btn閲覧者モード = New GrapeCity.Win.Buttons.GcButton()
        Me.btn管理者モード = New GrapeCity.Win.Buttons.GcButton()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnホーム)
        Me.FlowLayoutPanel1.Controls.Add(Me.GcLabel1)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn宝物一覧)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn作者一覧)
        Me.FlowLayoutPanel1.Controls.Add(Me.GcLabel2)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn貸出一覧)
        Me.FlowLayoutPanel1.Controls.Add(Me.GcLabel3)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnマスタ管理)
        Me.FlowLayoutPanel1.Controls.Add(Me.GcLabel4)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnお知らせ)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn閲覧者モード)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn管理者モード)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(7, 9, 7, 9)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(180, 600)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnホーム
        '
        Me.btnホーム.BackgroundImage = My.Resources.Resources.btn_01
        Me.btnホーム.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnホーム.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnホーム.Location = New System.Drawing.Point(10, 11)
        Me.btnホーム.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnホーム.Name = "btnホーム"
        Me.btnホーム.Size = New System.Drawing.Size(160, 40)
        Me.btnホーム.TabIndex = 1
        Me.btnホーム.Text = "ホーム"
        Me.btnホーム.UseVisualStyleBackColor = True
        '
        'GcLabel1
        '
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel1.Location = New System.Drawing.Point(10, 59)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(160, 1)
        Me.GcLabel1.TabIndex = 1
        '
        'btn宝物一覧
        '
        Me.btn宝物一覧.BackgroundImage = CType(resources.GetObject("btn宝物一覧.BackgroundImage"), System.Drawing.Image)
        Me.btn宝物一覧.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn宝物一覧.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn宝物一覧.Location = New System.Drawing.Point(10, 68)
        Me.btn宝物一覧.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn宝物一覧.Name = "btn宝物一覧"
        Me.btn宝物一覧.Size = New System.Drawing.Size(160, 40)
        Me.btn宝物一覧.TabIndex = 11
        Me.btn宝物一覧.Text = "宝物一覧"
        Me.btn宝物一覧.UseVisualStyleBackColor = True
        '
        'btn作者一覧
        '
        Me.btn作者一覧.BackgroundImage = CType(resources.GetObject("btn作者一覧.BackgroundImage"), System.Drawing.Image)
        Me.btn作者一覧.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn作者一覧.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn作者一覧.Location = New System.Drawing.Point(10, 112)
        Me.btn作者一覧.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn作者一覧.Name = "btn作者一覧"
        Me.btn作者一覧.Size = New System.Drawing.Size(160, 40)
        Me.btn作者一覧.TabIndex = 12
        Me.btn作者一覧.Text = "作者一覧"
        Me.btn作者一覧.UseVisualStyleBackColor = True
        '
        'GcLabel2
        '
        Me.GcLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel2.Location = New System.Drawing.Point(10, 160)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(160, 1)
        Me.GcLabel2.TabIndex = 4
        '
        'btn貸出一覧
        '
        Me.btn貸出一覧.BackgroundImage = CType(resources.GetObject("btn貸出一覧.BackgroundImage"), System.Drawing.Image)
        Me.btn貸出一覧.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn貸出一覧.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn貸出一覧.Location = New System.Drawing.Point(10, 169)
        Me.btn貸出一覧.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn貸出一覧.Name = "btn貸出一覧"
        Me.btn貸出一覧.Size = New System.Drawing.Size(160, 40)
        Me.btn貸出一覧.TabIndex = 13
        Me.btn貸出一覧.Text = "貸出一覧"
        Me.btn貸出一覧.UseVisualStyleBackColor = True
        '
        'GcLabel3
        '
        Me.GcLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel3.Location = New System.Drawing.Point(10, 217)
        Me.GcLabel3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(160, 1)
        Me.GcLabel3.TabIndex = 9
        '
        'btnマスタ管理
        '
        Me.btnマスタ管理.BackgroundImage = CType(resources.GetObject("btnマスタ管理.BackgroundImage"), System.Drawing.Image)
        Me.btnマスタ管理.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnマスタ管理.Enabled = False
        Me.btnマスタ管理.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnマスタ管理.Location = New System.Drawing.Point(10, 226)
        Me.btnマスタ管理.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnマスタ管理.Name = "btnマスタ管理"
        Me.btnマスタ管理.Size = New System.Drawing.Size(160, 40)
        Me.btnマスタ管理.TabIndex = 21
        Me.btnマスタ管理.Text = "マスタ管理"
        Me.btnマスタ管理.UseVisualStyleBackColor = True
        '
        'GcLabel4
        '
        Me.GcLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel4.Location = New System.Drawing.Point(10, 274)
        Me.GcLabel4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(160, 1)
        Me.GcLabel4.TabIndex = 34
        '
        'btnお知らせ
        '
        Me.btnお知らせ.BackgroundImage = My.Resources.Resources.btn_04
        Me.btnお知らせ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnお知らせ.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnお知らせ.Location = New System.Drawing.Point(10, 283)
        Me.btnお知らせ.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnお知らせ.Name = "btnお知らせ"
        Me.btnお知らせ.Size = New System.Drawing.Size(160, 40)
        Me.btnお知らせ.TabIndex = 31
        Me.btnお知らせ.Text = "お知らせ"
        Me.btnお知らせ.UseVisualStyleBackColor = True
        Me.btnお知らせ.Visible = False
        '
        'btn閲覧者モード
        '
        Me.btn閲覧者モード.BackgroundImage = My.Resources.Resources.btn_04
        Me.btn閲覧者モード.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn閲覧者モード.Enabled = False
        Me.btn閲覧者モード.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閲覧者モード.Location = New System.Drawing.Point(10, 327)
        Me.btn閲覧者モード.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn閲覧者モード.Name = "btn閲覧者モード"
        Me.btn閲覧者モード.Size = New System.Drawing.Size(160, 40)
        Me.btn閲覧者モード.TabIndex = 32
        Me.btn閲覧者モード.Text = "閲覧者モードへ切替"
        Me.btn閲覧者モード.UseVisualStyleBackColor = True
        '
        'btn管理者モード
        '
        Me.btn管理者モード.BackgroundImage = My.Resources.Resources.btn_04
        Me.btn管理者モード.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn管理者モード.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn管理者モード.Location = New System.Drawing.Point(10, 371)
        Me.btn管理者モード.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn管理者モード.Name = "btn管理者モード"
        Me.btn管理者モード.Size = New System.Drawing.Size(160, 40)
        Me.btn管理者モード.TabIndex = 33
        Me.btn管理者モード.Text = "管理者モードへ切替"
        Me.btn管理者モード.UseVisualStyleBackColor = True
        '
        'f002_MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(180, 600)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f002_MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btnホーム As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btnマスタ管理 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btn作者一覧 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn宝物一覧 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents btnお知らせ As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn管理者モード As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents btn閲覧者モード As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btn貸出一覧 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
End Class
