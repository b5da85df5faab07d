<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _Label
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
        Me.GcTextBox16 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox17 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcTextBox14 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox15 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcTextBox9 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox10 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox11 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox12 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox13 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox8 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox7 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox6 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox5 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox4 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox3 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox2 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcTextBox1 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcTextBox18 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.lbl整理番号 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel20 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        CType(Me.GcTextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcTextBox16
        '
        Me.GcTextBox16.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox16.EllipsisString = ""
        Me.GcTextBox16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox16.Location = New System.Drawing.Point(114, 431)
        Me.GcTextBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox16.Name = "GcTextBox16"
        Me.GcTextBox16.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox16.TabIndex = 70
        '
        'GcTextBox17
        '
        Me.GcTextBox17.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox17.EllipsisString = ""
        Me.GcTextBox17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox17.Location = New System.Drawing.Point(114, 403)
        Me.GcTextBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox17.Name = "GcTextBox17"
        Me.GcTextBox17.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox17.TabIndex = 69
        '
        'GcLabel17
        '
        Me.GcLabel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel17.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.GcLabel17.Location = New System.Drawing.Point(10, 431)
        Me.GcLabel17.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel17.Name = "GcLabel17"
        Me.GcLabel17.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel17.TabIndex = 68
        Me.GcLabel17.Text = "所蔵宗派"
        Me.GcLabel17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel18
        '
        Me.GcLabel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel18.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.GcLabel18.Location = New System.Drawing.Point(10, 403)
        Me.GcLabel18.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel18.Name = "GcLabel18"
        Me.GcLabel18.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel18.TabIndex = 67
        Me.GcLabel18.Text = "所蔵宗派"
        Me.GcLabel18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcTextBox14
        '
        Me.GcTextBox14.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox14.EllipsisString = ""
        Me.GcTextBox14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox14.Location = New System.Drawing.Point(114, 375)
        Me.GcTextBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox14.Name = "GcTextBox14"
        Me.GcTextBox14.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox14.TabIndex = 66
        '
        'GcTextBox15
        '
        Me.GcTextBox15.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox15.EllipsisString = ""
        Me.GcTextBox15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox15.Location = New System.Drawing.Point(114, 347)
        Me.GcTextBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox15.Name = "GcTextBox15"
        Me.GcTextBox15.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox15.TabIndex = 65
        '
        'GcLabel10
        '
        Me.GcLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GcLabel10.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.CornflowerBlue, System.Drawing.Color.LightSteelBlue)
        Me.GcLabel10.Location = New System.Drawing.Point(10, 375)
        Me.GcLabel10.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel10.Name = "GcLabel10"
        Me.GcLabel10.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel10.TabIndex = 64
        Me.GcLabel10.Text = "所蔵宗派"
        Me.GcLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel16
        '
        Me.GcLabel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GcLabel16.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.CornflowerBlue, System.Drawing.Color.LightSteelBlue)
        Me.GcLabel16.Location = New System.Drawing.Point(10, 347)
        Me.GcLabel16.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel16.Name = "GcLabel16"
        Me.GcLabel16.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel16.TabIndex = 63
        Me.GcLabel16.Text = "所蔵宗派"
        Me.GcLabel16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcTextBox9
        '
        Me.GcTextBox9.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox9.EllipsisString = ""
        Me.GcTextBox9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox9.Location = New System.Drawing.Point(114, 319)
        Me.GcTextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox9.Name = "GcTextBox9"
        Me.GcTextBox9.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox9.TabIndex = 62
        '
        'GcTextBox10
        '
        Me.GcTextBox10.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox10.EllipsisString = ""
        Me.GcTextBox10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox10.Location = New System.Drawing.Point(114, 291)
        Me.GcTextBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox10.Name = "GcTextBox10"
        Me.GcTextBox10.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox10.TabIndex = 61
        '
        'GcTextBox11
        '
        Me.GcTextBox11.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox11.EllipsisString = ""
        Me.GcTextBox11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox11.Location = New System.Drawing.Point(114, 263)
        Me.GcTextBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox11.Name = "GcTextBox11"
        Me.GcTextBox11.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox11.TabIndex = 60
        '
        'GcTextBox12
        '
        Me.GcTextBox12.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox12.EllipsisString = ""
        Me.GcTextBox12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox12.Location = New System.Drawing.Point(114, 235)
        Me.GcTextBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox12.Name = "GcTextBox12"
        Me.GcTextBox12.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox12.TabIndex = 59
        '
        'GcTextBox13
        '
        Me.GcTextBox13.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox13.EllipsisString = ""
        Me.GcTextBox13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox13.Location = New System.Drawing.Point(114, 207)
        Me.GcTextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox13.Name = "GcTextBox13"
        Me.GcTextBox13.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox13.TabIndex = 58
        '
        'GcTextBox8
        '
        Me.GcTextBox8.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox8.EllipsisString = ""
        Me.GcTextBox8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox8.Location = New System.Drawing.Point(114, 179)
        Me.GcTextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox8.Name = "GcTextBox8"
        Me.GcTextBox8.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox8.TabIndex = 57
        '
        'GcTextBox7
        '
        Me.GcTextBox7.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox7.EllipsisString = ""
        Me.GcTextBox7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox7.Location = New System.Drawing.Point(114, 151)
        Me.GcTextBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox7.Name = "GcTextBox7"
        Me.GcTextBox7.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox7.TabIndex = 56
        '
        'GcTextBox6
        '
        Me.GcTextBox6.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox6.EllipsisString = ""
        Me.GcTextBox6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox6.Location = New System.Drawing.Point(114, 123)
        Me.GcTextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox6.Name = "GcTextBox6"
        Me.GcTextBox6.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox6.TabIndex = 55
        '
        'GcTextBox5
        '
        Me.GcTextBox5.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox5.EllipsisString = ""
        Me.GcTextBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox5.Location = New System.Drawing.Point(114, 95)
        Me.GcTextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox5.Name = "GcTextBox5"
        Me.GcTextBox5.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox5.TabIndex = 54
        '
        'GcTextBox4
        '
        Me.GcTextBox4.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox4.EllipsisString = ""
        Me.GcTextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox4.Location = New System.Drawing.Point(114, 67)
        Me.GcTextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox4.Name = "GcTextBox4"
        Me.GcTextBox4.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox4.TabIndex = 53
        '
        'GcTextBox3
        '
        Me.GcTextBox3.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox3.EllipsisString = ""
        Me.GcTextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox3.Location = New System.Drawing.Point(114, 39)
        Me.GcTextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox3.Name = "GcTextBox3"
        Me.GcTextBox3.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox3.TabIndex = 52
        '
        'GcTextBox2
        '
        Me.GcTextBox2.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox2.EllipsisString = ""
        Me.GcTextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox2.Location = New System.Drawing.Point(114, 11)
        Me.GcTextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox2.Name = "GcTextBox2"
        Me.GcTextBox2.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox2.TabIndex = 51
        '
        'GcLabel15
        '
        Me.GcLabel15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel15.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.GcLabel15.Location = New System.Drawing.Point(10, 319)
        Me.GcLabel15.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel15.Name = "GcLabel15"
        Me.GcLabel15.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel15.TabIndex = 50
        Me.GcLabel15.Text = "所蔵宗派"
        Me.GcLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel14
        '
        Me.GcLabel14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel14.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.GcLabel14.Location = New System.Drawing.Point(10, 291)
        Me.GcLabel14.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel14.Name = "GcLabel14"
        Me.GcLabel14.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel14.TabIndex = 49
        Me.GcLabel14.Text = "所蔵宗派"
        Me.GcLabel14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel13
        '
        Me.GcLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel13.ForeColor = System.Drawing.Color.White
        Me.GcLabel13.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.SteelBlue, System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer)))
        Me.GcLabel13.Location = New System.Drawing.Point(10, 263)
        Me.GcLabel13.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel13.Name = "GcLabel13"
        Me.GcLabel13.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel13.TabIndex = 48
        Me.GcLabel13.Text = "所蔵宗派"
        Me.GcLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel12
        '
        Me.GcLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel12.ForeColor = System.Drawing.Color.White
        Me.GcLabel12.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.SteelBlue, System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(232, Byte), Integer)))
        Me.GcLabel12.Location = New System.Drawing.Point(10, 235)
        Me.GcLabel12.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel12.Name = "GcLabel12"
        Me.GcLabel12.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel12.TabIndex = 47
        Me.GcLabel12.Text = "所蔵宗派"
        Me.GcLabel12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel11
        '
        Me.GcLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel11.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.GcLabel11.Location = New System.Drawing.Point(10, 207)
        Me.GcLabel11.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel11.Name = "GcLabel11"
        Me.GcLabel11.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel11.TabIndex = 46
        Me.GcLabel11.Text = "所蔵宗派"
        Me.GcLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel9
        '
        Me.GcLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel9.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.LightSteelBlue, System.Drawing.Color.AliceBlue)
        Me.GcLabel9.Location = New System.Drawing.Point(10, 179)
        Me.GcLabel9.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel9.Name = "GcLabel9"
        Me.GcLabel9.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel9.TabIndex = 44
        Me.GcLabel9.Text = "所蔵宗派"
        Me.GcLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel8
        '
        Me.GcLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel8.ForeColor = System.Drawing.Color.White
        Me.GcLabel8.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.Vertical, GrapeCity.Win.Common.GradientDirection.Forward, System.Drawing.Color.DimGray, System.Drawing.Color.Silver)
        Me.GcLabel8.Location = New System.Drawing.Point(10, 151)
        Me.GcLabel8.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel8.Name = "GcLabel8"
        Me.GcLabel8.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel8.TabIndex = 45
        Me.GcLabel8.Text = "所蔵宗派"
        Me.GcLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel7
        '
        Me.GcLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel7.ForeColor = System.Drawing.Color.White
        Me.GcLabel7.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.Vertical, GrapeCity.Win.Common.GradientDirection.Forward, System.Drawing.Color.DimGray, System.Drawing.Color.Silver)
        Me.GcLabel7.Location = New System.Drawing.Point(10, 123)
        Me.GcLabel7.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel7.Name = "GcLabel7"
        Me.GcLabel7.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel7.TabIndex = 43
        Me.GcLabel7.Text = "所蔵宗派"
        Me.GcLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel6
        '
        Me.GcLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel6.ForeColor = System.Drawing.Color.White
        Me.GcLabel6.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.Vertical, GrapeCity.Win.Common.GradientDirection.Forward, System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer)))
        Me.GcLabel6.Location = New System.Drawing.Point(10, 95)
        Me.GcLabel6.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel6.Name = "GcLabel6"
        Me.GcLabel6.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel6.TabIndex = 42
        Me.GcLabel6.Text = "所蔵宗派"
        Me.GcLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel5
        '
        Me.GcLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel5.ForeColor = System.Drawing.Color.White
        Me.GcLabel5.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.Vertical, GrapeCity.Win.Common.GradientDirection.Forward, System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer)))
        Me.GcLabel5.Location = New System.Drawing.Point(10, 67)
        Me.GcLabel5.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel5.Name = "GcLabel5"
        Me.GcLabel5.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel5.TabIndex = 41
        Me.GcLabel5.Text = "所蔵宗派"
        Me.GcLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel4
        '
        Me.GcLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel4.ForeColor = System.Drawing.Color.White
        Me.GcLabel4.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer)))
        Me.GcLabel4.Location = New System.Drawing.Point(10, 39)
        Me.GcLabel4.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel4.TabIndex = 40
        Me.GcLabel4.Text = "所蔵宗派"
        Me.GcLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel3
        '
        Me.GcLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel3.ForeColor = System.Drawing.Color.White
        Me.GcLabel3.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer)))
        Me.GcLabel3.Location = New System.Drawing.Point(10, 11)
        Me.GcLabel3.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel3.TabIndex = 39
        Me.GcLabel3.Text = "所蔵宗派"
        Me.GcLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcTextBox1
        '
        Me.GcTextBox1.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox1.EllipsisString = ""
        Me.GcTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox1.Location = New System.Drawing.Point(114, 487)
        Me.GcTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox1.Name = "GcTextBox1"
        Me.GcTextBox1.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox1.TabIndex = 74
        '
        'GcTextBox18
        '
        Me.GcTextBox18.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBox18.EllipsisString = ""
        Me.GcTextBox18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBox18.Location = New System.Drawing.Point(114, 459)
        Me.GcTextBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.GcTextBox18.Name = "GcTextBox18"
        Me.GcTextBox18.Size = New System.Drawing.Size(426, 24)
        Me.GcTextBox18.TabIndex = 73
        '
        'GcLabel1
        '
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel1.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Forward, System.Drawing.Color.Honeydew, System.Drawing.Color.MediumAquamarine)
        Me.GcLabel1.Location = New System.Drawing.Point(10, 487)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel1.TabIndex = 72
        Me.GcLabel1.Text = "所蔵宗派"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel2
        '
        Me.GcLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel2.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.PaleVioletRed, System.Drawing.Color.LavenderBlush)
        Me.GcLabel2.Location = New System.Drawing.Point(10, 459)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel2.TabIndex = 71
        Me.GcLabel2.Text = "所蔵宗派"
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'lbl整理番号
        '
        Me.lbl整理番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl整理番号.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl整理番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl整理番号.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.DarkSeaGreen, System.Drawing.Color.Honeydew)
        Me.lbl整理番号.Location = New System.Drawing.Point(544, 11)
        Me.lbl整理番号.Margin = New System.Windows.Forms.Padding(2)
        Me.lbl整理番号.Name = "lbl整理番号"
        Me.lbl整理番号.Size = New System.Drawing.Size(100, 24)
        Me.lbl整理番号.TabIndex = 77
        Me.lbl整理番号.Text = "整理番号"
        Me.lbl整理番号.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.lbl整理番号.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel19
        '
        Me.GcLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel19.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.Tan, System.Drawing.Color.AntiqueWhite)
        Me.GcLabel19.Location = New System.Drawing.Point(544, 40)
        Me.GcLabel19.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel19.Name = "GcLabel19"
        Me.GcLabel19.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel19.TabIndex = 76
        Me.GcLabel19.Text = "整理番号"
        Me.GcLabel19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabel20
        '
        Me.GcLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcLabel20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GcLabel20.GradientEffect = New GrapeCity.Win.Common.GradientEffect(GrapeCity.Win.Common.GradientStyle.None, GrapeCity.Win.Common.GradientDirection.Downward, System.Drawing.Color.RosyBrown, System.Drawing.Color.MistyRose)
        Me.GcLabel20.Location = New System.Drawing.Point(544, 67)
        Me.GcLabel20.Margin = New System.Windows.Forms.Padding(2)
        Me.GcLabel20.Name = "GcLabel20"
        Me.GcLabel20.Size = New System.Drawing.Size(100, 24)
        Me.GcLabel20.TabIndex = 75
        Me.GcLabel20.Text = "整理番号"
        Me.GcLabel20.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel20.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        '_Label
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 563)
        Me.Controls.Add(Me.lbl整理番号)
        Me.Controls.Add(Me.GcLabel19)
        Me.Controls.Add(Me.GcLabel20)
        Me.Controls.Add(Me.GcTextBox1)
        Me.Controls.Add(Me.GcTextBox18)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcTextBox16)
        Me.Controls.Add(Me.GcTextBox17)
        Me.Controls.Add(Me.GcLabel17)
        Me.Controls.Add(Me.GcLabel18)
        Me.Controls.Add(Me.GcTextBox14)
        Me.Controls.Add(Me.GcTextBox15)
        Me.Controls.Add(Me.GcLabel10)
        Me.Controls.Add(Me.GcLabel16)
        Me.Controls.Add(Me.GcTextBox9)
        Me.Controls.Add(Me.GcTextBox10)
        Me.Controls.Add(Me.GcTextBox11)
        Me.Controls.Add(Me.GcTextBox12)
        Me.Controls.Add(Me.GcTextBox13)
        Me.Controls.Add(Me.GcTextBox8)
        Me.Controls.Add(Me.GcTextBox7)
        Me.Controls.Add(Me.GcTextBox6)
        Me.Controls.Add(Me.GcTextBox5)
        Me.Controls.Add(Me.GcTextBox4)
        Me.Controls.Add(Me.GcTextBox3)
        Me.Controls.Add(Me.GcTextBox2)
        Me.Controls.Add(Me.GcLabel15)
        Me.Controls.Add(Me.GcLabel14)
        Me.Controls.Add(Me.GcLabel13)
        Me.Controls.Add(Me.GcLabel12)
        Me.Controls.Add(Me.GcLabel11)
        Me.Controls.Add(Me.GcLabel9)
        Me.Controls.Add(Me.GcLabel8)
        Me.Controls.Add(Me.GcLabel7)
        Me.Controls.Add(Me.GcLabel6)
        Me.Controls.Add(Me.GcLabel5)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Name = "_Label"
        Me.Text = "f000_Label"
        CType(Me.GcTextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GcTextBox16 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox17 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel17 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel18 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcTextBox14 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox15 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel16 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcTextBox9 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox10 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox11 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox12 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox13 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox8 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox7 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox6 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox5 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox4 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox3 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox2 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcTextBox1 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextBox18 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents lbl整理番号 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel19 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel20 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
End Class
