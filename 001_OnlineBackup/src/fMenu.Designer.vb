<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMenu))
        Me.lblVer = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.btnAutoBackup = New System.Windows.Forms.Button()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbxExpiration = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbxLicenseKey = New System.Windows.Forms.TextBox()
        Me.lnkRequest = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblBackupInfo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbxAutoBackup = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVer
        '
        Me.lblVer.BackColor = System.Drawing.Color.White
        Me.lblVer.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVer.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblVer.Location = New System.Drawing.Point(380, 39)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(60, 15)
        Me.lblVer.TabIndex = 2
        Me.lblVer.Text = "Ver 0.00"
        Me.lblVer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(314, 430)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 32)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "閉じる(&C)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(10, 420)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(424, 2)
        Me.Label9.TabIndex = 15
        '
        'btnRestore
        '
        Me.btnRestore.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRestore.Location = New System.Drawing.Point(65, 243)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(320, 60)
        Me.btnRestore.TabIndex = 6
        Me.btnRestore.Text = "バックアップから復元"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'btnAutoBackup
        '
        Me.btnAutoBackup.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAutoBackup.Location = New System.Drawing.Point(65, 81)
        Me.btnAutoBackup.Name = "btnAutoBackup"
        Me.btnAutoBackup.Size = New System.Drawing.Size(320, 60)
        Me.btnAutoBackup.TabIndex = 4
        Me.btnAutoBackup.Text = "自動バックアップの設定"
        Me.btnAutoBackup.UseVisualStyleBackColor = True
        '
        'btnBackup
        '
        Me.btnBackup.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBackup.Location = New System.Drawing.Point(65, 162)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(320, 60)
        Me.btnBackup.TabIndex = 5
        Me.btnBackup.Text = "バックアップを作成"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(444, 55)
        Me.Label1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Location = New System.Drawing.Point(12, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(420, 22)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "禅の至宝オンラインバックアップメニュー"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 379)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "日"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 379)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "有効期限の残り"
        '
        'tbxExpiration
        '
        Me.tbxExpiration.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxExpiration.Location = New System.Drawing.Point(130, 376)
        Me.tbxExpiration.Name = "tbxExpiration"
        Me.tbxExpiration.ReadOnly = True
        Me.tbxExpiration.Size = New System.Drawing.Size(40, 20)
        Me.tbxExpiration.TabIndex = 12
        Me.tbxExpiration.TabStop = False
        Me.tbxExpiration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(46, 353)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "ライセンスキー"
        '
        'tbxLicenseKey
        '
        Me.tbxLicenseKey.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxLicenseKey.Location = New System.Drawing.Point(130, 350)
        Me.tbxLicenseKey.Name = "tbxLicenseKey"
        Me.tbxLicenseKey.ReadOnly = True
        Me.tbxLicenseKey.Size = New System.Drawing.Size(135, 20)
        Me.tbxLicenseKey.TabIndex = 10
        Me.tbxLicenseKey.TabStop = False
        Me.tbxLicenseKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lnkRequest
        '
        Me.lnkRequest.AutoSize = True
        Me.lnkRequest.Location = New System.Drawing.Point(250, 380)
        Me.lnkRequest.Name = "lnkRequest"
        Me.lnkRequest.Size = New System.Drawing.Size(157, 12)
        Me.lnkRequest.TabIndex = 14
        Me.lnkRequest.TabStop = True
        Me.lnkRequest.Tag = "https://www.backup-service.example/renewal.php"
        Me.lnkRequest.Text = "有効期限の延長手続きについて"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(0, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(445, 2)
        Me.Label4.TabIndex = 3
        '
        'lblBackupInfo
        '
        Me.lblBackupInfo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBackupInfo.ForeColor = System.Drawing.Color.Red
        Me.lblBackupInfo.Location = New System.Drawing.Point(7, 432)
        Me.lblBackupInfo.Name = "lblBackupInfo"
        Me.lblBackupInfo.Size = New System.Drawing.Size(301, 31)
        Me.lblBackupInfo.TabIndex = 16
        Me.lblBackupInfo.Text = "自動バックアップが無効になっています。変更するには「自動バックアップの設定」をクリックしてくださ" & _
    "い。"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "自動バックアップ"
        '
        'tbxAutoBackup
        '
        Me.tbxAutoBackup.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxAutoBackup.Location = New System.Drawing.Point(130, 324)
        Me.tbxAutoBackup.Name = "tbxAutoBackup"
        Me.tbxAutoBackup.ReadOnly = True
        Me.tbxAutoBackup.Size = New System.Drawing.Size(40, 20)
        Me.tbxAutoBackup.TabIndex = 8
        Me.tbxAutoBackup.TabStop = False
        Me.tbxAutoBackup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'fMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 472)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbxAutoBackup)
        Me.Controls.Add(Me.lblBackupInfo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.lnkRequest)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbxExpiration)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbxLicenseKey)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.btnAutoBackup)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "fMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "禅の至宝オンラインバックアップ"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblVer As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents btnAutoBackup As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbxExpiration As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbxLicenseKey As System.Windows.Forms.TextBox
    Friend WithEvents lnkRequest As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblBackupInfo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbxAutoBackup As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnBackup As System.Windows.Forms.Button
End Class
