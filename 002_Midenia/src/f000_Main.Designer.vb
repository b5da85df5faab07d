<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f000_Main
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuファイル = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuバックアップ作成 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuバックアップ復元 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu終了 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuツール = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuパスワード設定 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuヘルプ = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuヘルプ表示 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuライセンス登録 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuバージョン情報 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lbl編集モード = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuファイル, Me.mnuツール, Me.mnuヘルプ})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuファイル
        '
        Me.mnuファイル.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuバックアップ作成, Me.mnuバックアップ復元, Me.mnuSep1, Me.mnu終了})
        Me.mnuファイル.Name = "mnuファイル"
        Me.mnuファイル.Text = "ファイル(&F)"
        '
        'mnuバックアップ作成
        '
        Me.mnuバックアップ作成.Name = "mnuバックアップ作成"
        Me.mnuバックアップ作成.Text = "バックアップファイルの作成(&B)..."
        '
        'mnuバックアップ復元
        '
        Me.mnuバックアップ復元.Name = "mnuバックアップ復元"
        Me.mnuバックアップ復元.Text = "バックアップファイルの復元(&R)..."
        '
        'mnu終了
        '
        Me.mnu終了.Name = "mnu終了"
        Me.mnu終了.Text = "終了(&X)"
        '
        'mnuツール
        '
        Me.mnuツール.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuパスワード設定})
        Me.mnuツール.Name = "mnuツール"
        Me.mnuツール.Text = "ツール(&T)"
        '
        'mnuパスワード設定
        '
        Me.mnuパスワード設定.Name = "mnuパスワード設定"
        Me.mnuパスワード設定.Text = "管理者パスワードの設定(&P)..."
        '
        'mnuヘルプ
        '
        Me.mnuヘルプ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuヘルプ表示, Me.mnuライセンス登録, Me.mnuSep2, Me.mnuバージョン情報})
        Me.mnuヘルプ.Name = "mnuヘルプ"
        Me.mnuヘルプ.Text = "ヘルプ(&H)"
        '
        'mnuヘルプ表示
        '
        Me.mnuヘルプ表示.Name = "mnuヘルプ表示"
        Me.mnuヘルプ表示.Text = "ヘルプ(&H)"
        '
        'mnuライセンス登録
        '
        Me.mnuライセンス登録.Name = "mnuライセンス登録"
        Me.mnuライセンス登録.Text = "ライセンス登録(&L)..."
        '
        'mnuバージョン情報
        '
        Me.mnuバージョン情報.Name = "mnuバージョン情報"
        Me.mnuバージョン情報.Text = "バージョン情報(&A)..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbl編集モード})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 716)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'lbl編集モード
        '
        Me.lbl編集モード.Name = "lbl編集モード"
        Me.lbl編集モード.Text = "閲覧者モード"
        '
        'f000_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 738)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "f000_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "f000_Main"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuファイル As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuバックアップ作成 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuバックアップ復元 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu終了 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuツール As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuパスワード設定 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuヘルプ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuヘルプ表示 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuライセンス登録 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuバージョン情報 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lbl編集モード As System.Windows.Forms.ToolStripStatusLabel
End Class
