<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailForm
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RaceLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.LvLabel = New System.Windows.Forms.Label
        Me.HPLabel = New System.Windows.Forms.Label
        Me.MPLabel = New System.Windows.Forms.Label
        Me.ResPhysicLabel = New System.Windows.Forms.Label
        Me.ResGunLabel = New System.Windows.Forms.Label
        Me.ResFireLabel = New System.Windows.Forms.Label
        Me.ResIceLabel = New System.Windows.Forms.Label
        Me.ResElectricLabel = New System.Windows.Forms.Label
        Me.ResImpactLabel = New System.Windows.Forms.Label
        Me.ResHolyLabel = New System.Windows.Forms.Label
        Me.ResGrudgeLabel = New System.Windows.Forms.Label
        Me.STRLabel = New System.Windows.Forms.Label
        Me.DEXLabel = New System.Windows.Forms.Label
        Me.INTLabel = New System.Windows.Forms.Label
        Me.AGILabel = New System.Windows.Forms.Label
        Me.LUCLabel = New System.Windows.Forms.Label
        Me.STRProgressBar = New System.Windows.Forms.ProgressBar
        Me.DEXProgressBar = New System.Windows.Forms.ProgressBar
        Me.INTProgressBar = New System.Windows.Forms.ProgressBar
        Me.AGIProgressBar = New System.Windows.Forms.ProgressBar
        Me.LUCProgressBar = New System.Windows.Forms.ProgressBar
        Me.SkillA1Label = New System.Windows.Forms.Label
        Me.SkillA2Label = New System.Windows.Forms.Label
        Me.SkillA3Label = New System.Windows.Forms.Label
        Me.SkillA4Label = New System.Windows.Forms.Label
        Me.SkillB1Label = New System.Windows.Forms.Label
        Me.SkillB2Label = New System.Windows.Forms.Label
        Me.SkillB3Label = New System.Windows.Forms.Label
        Me.SkillB4Label = New System.Windows.Forms.Label
        Me.LvB1Label = New System.Windows.Forms.Label
        Me.LvB2Label = New System.Windows.Forms.Label
        Me.LvB3Label = New System.Windows.Forms.Label
        Me.LvB4Label = New System.Windows.Forms.Label
        Me.ResPoisonLabel = New System.Windows.Forms.Label
        Me.ResPanicLabel = New System.Windows.Forms.Label
        Me.ResSleepLabel = New System.Windows.Forms.Label
        Me.ResBindLabel = New System.Windows.Forms.Label
        Me.ResColdLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'RaceLabel
        '
        Me.RaceLabel.BackColor = System.Drawing.Color.Transparent
        Me.RaceLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RaceLabel.ForeColor = System.Drawing.Color.White
        Me.RaceLabel.Location = New System.Drawing.Point(9, 17)
        Me.RaceLabel.Name = "RaceLabel"
        Me.RaceLabel.Size = New System.Drawing.Size(48, 12)
        Me.RaceLabel.TabIndex = 0
        Me.RaceLabel.Text = "大天使"
        Me.RaceLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NameLabel.ForeColor = System.Drawing.Color.White
        Me.NameLabel.Location = New System.Drawing.Point(71, 17)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(84, 12)
        Me.NameLabel.TabIndex = 1
        Me.NameLabel.Text = "トラソルテオトル"
        '
        'LvLabel
        '
        Me.LvLabel.BackColor = System.Drawing.Color.Transparent
        Me.LvLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LvLabel.ForeColor = System.Drawing.Color.Black
        Me.LvLabel.Location = New System.Drawing.Point(31, 40)
        Me.LvLabel.Name = "LvLabel"
        Me.LvLabel.Size = New System.Drawing.Size(18, 12)
        Me.LvLabel.TabIndex = 2
        Me.LvLabel.Text = "99"
        Me.LvLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HPLabel
        '
        Me.HPLabel.BackColor = System.Drawing.Color.Transparent
        Me.HPLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HPLabel.ForeColor = System.Drawing.Color.White
        Me.HPLabel.Location = New System.Drawing.Point(80, 46)
        Me.HPLabel.Name = "HPLabel"
        Me.HPLabel.Size = New System.Drawing.Size(30, 12)
        Me.HPLabel.TabIndex = 3
        Me.HPLabel.Text = "9999"
        Me.HPLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MPLabel
        '
        Me.MPLabel.BackColor = System.Drawing.Color.Transparent
        Me.MPLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MPLabel.ForeColor = System.Drawing.Color.White
        Me.MPLabel.Location = New System.Drawing.Point(142, 46)
        Me.MPLabel.Name = "MPLabel"
        Me.MPLabel.Size = New System.Drawing.Size(30, 12)
        Me.MPLabel.TabIndex = 4
        Me.MPLabel.Text = "9999"
        Me.MPLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ResPhysicLabel
        '
        Me.ResPhysicLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResPhysicLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResPhysicLabel.ForeColor = System.Drawing.Color.Black
        Me.ResPhysicLabel.Location = New System.Drawing.Point(10, 77)
        Me.ResPhysicLabel.Name = "ResPhysicLabel"
        Me.ResPhysicLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResPhysicLabel.TabIndex = 5
        Me.ResPhysicLabel.Text = "－"
        Me.ResPhysicLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResGunLabel
        '
        Me.ResGunLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResGunLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResGunLabel.ForeColor = System.Drawing.Color.Black
        Me.ResGunLabel.Location = New System.Drawing.Point(29, 77)
        Me.ResGunLabel.Name = "ResGunLabel"
        Me.ResGunLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResGunLabel.TabIndex = 6
        Me.ResGunLabel.Text = "－"
        Me.ResGunLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResFireLabel
        '
        Me.ResFireLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResFireLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResFireLabel.ForeColor = System.Drawing.Color.Black
        Me.ResFireLabel.Location = New System.Drawing.Point(48, 77)
        Me.ResFireLabel.Name = "ResFireLabel"
        Me.ResFireLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResFireLabel.TabIndex = 7
        Me.ResFireLabel.Text = "－"
        Me.ResFireLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResIceLabel
        '
        Me.ResIceLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResIceLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResIceLabel.ForeColor = System.Drawing.Color.Black
        Me.ResIceLabel.Location = New System.Drawing.Point(67, 77)
        Me.ResIceLabel.Name = "ResIceLabel"
        Me.ResIceLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResIceLabel.TabIndex = 8
        Me.ResIceLabel.Text = "－"
        Me.ResIceLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResElectricLabel
        '
        Me.ResElectricLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResElectricLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResElectricLabel.ForeColor = System.Drawing.Color.Black
        Me.ResElectricLabel.Location = New System.Drawing.Point(86, 77)
        Me.ResElectricLabel.Name = "ResElectricLabel"
        Me.ResElectricLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResElectricLabel.TabIndex = 9
        Me.ResElectricLabel.Text = "－"
        Me.ResElectricLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResImpactLabel
        '
        Me.ResImpactLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResImpactLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResImpactLabel.ForeColor = System.Drawing.Color.Black
        Me.ResImpactLabel.Location = New System.Drawing.Point(105, 77)
        Me.ResImpactLabel.Name = "ResImpactLabel"
        Me.ResImpactLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResImpactLabel.TabIndex = 10
        Me.ResImpactLabel.Text = "－"
        Me.ResImpactLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResHolyLabel
        '
        Me.ResHolyLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResHolyLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResHolyLabel.ForeColor = System.Drawing.Color.Black
        Me.ResHolyLabel.Location = New System.Drawing.Point(124, 77)
        Me.ResHolyLabel.Name = "ResHolyLabel"
        Me.ResHolyLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResHolyLabel.TabIndex = 11
        Me.ResHolyLabel.Text = "－"
        Me.ResHolyLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResGrudgeLabel
        '
        Me.ResGrudgeLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResGrudgeLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResGrudgeLabel.ForeColor = System.Drawing.Color.Black
        Me.ResGrudgeLabel.Location = New System.Drawing.Point(143, 77)
        Me.ResGrudgeLabel.Name = "ResGrudgeLabel"
        Me.ResGrudgeLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResGrudgeLabel.TabIndex = 12
        Me.ResGrudgeLabel.Text = "－"
        Me.ResGrudgeLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'STRLabel
        '
        Me.STRLabel.BackColor = System.Drawing.Color.Transparent
        Me.STRLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.STRLabel.ForeColor = System.Drawing.Color.Black
        Me.STRLabel.Location = New System.Drawing.Point(31, 96)
        Me.STRLabel.Name = "STRLabel"
        Me.STRLabel.Size = New System.Drawing.Size(26, 12)
        Me.STRLabel.TabIndex = 13
        Me.STRLabel.Text = "999"
        Me.STRLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DEXLabel
        '
        Me.DEXLabel.BackColor = System.Drawing.Color.Transparent
        Me.DEXLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DEXLabel.ForeColor = System.Drawing.Color.Black
        Me.DEXLabel.Location = New System.Drawing.Point(31, 112)
        Me.DEXLabel.Name = "DEXLabel"
        Me.DEXLabel.Size = New System.Drawing.Size(26, 12)
        Me.DEXLabel.TabIndex = 14
        Me.DEXLabel.Text = "999"
        Me.DEXLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'INTLabel
        '
        Me.INTLabel.BackColor = System.Drawing.Color.Transparent
        Me.INTLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.INTLabel.ForeColor = System.Drawing.Color.Black
        Me.INTLabel.Location = New System.Drawing.Point(31, 128)
        Me.INTLabel.Name = "INTLabel"
        Me.INTLabel.Size = New System.Drawing.Size(26, 12)
        Me.INTLabel.TabIndex = 15
        Me.INTLabel.Text = "999"
        Me.INTLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AGILabel
        '
        Me.AGILabel.BackColor = System.Drawing.Color.Transparent
        Me.AGILabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AGILabel.ForeColor = System.Drawing.Color.Black
        Me.AGILabel.Location = New System.Drawing.Point(31, 144)
        Me.AGILabel.Name = "AGILabel"
        Me.AGILabel.Size = New System.Drawing.Size(26, 12)
        Me.AGILabel.TabIndex = 16
        Me.AGILabel.Text = "999"
        Me.AGILabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LUCLabel
        '
        Me.LUCLabel.BackColor = System.Drawing.Color.Transparent
        Me.LUCLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LUCLabel.ForeColor = System.Drawing.Color.Black
        Me.LUCLabel.Location = New System.Drawing.Point(31, 160)
        Me.LUCLabel.Name = "LUCLabel"
        Me.LUCLabel.Size = New System.Drawing.Size(26, 12)
        Me.LUCLabel.TabIndex = 17
        Me.LUCLabel.Text = "999"
        Me.LUCLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'STRProgressBar
        '
        Me.STRProgressBar.Location = New System.Drawing.Point(68, 97)
        Me.STRProgressBar.Maximum = 200
        Me.STRProgressBar.Name = "STRProgressBar"
        Me.STRProgressBar.Size = New System.Drawing.Size(176, 8)
        Me.STRProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.STRProgressBar.TabIndex = 18
        Me.STRProgressBar.Value = 100
        '
        'DEXProgressBar
        '
        Me.DEXProgressBar.Location = New System.Drawing.Point(68, 113)
        Me.DEXProgressBar.Maximum = 200
        Me.DEXProgressBar.Name = "DEXProgressBar"
        Me.DEXProgressBar.Size = New System.Drawing.Size(176, 8)
        Me.DEXProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DEXProgressBar.TabIndex = 19
        Me.DEXProgressBar.Value = 100
        '
        'INTProgressBar
        '
        Me.INTProgressBar.Location = New System.Drawing.Point(68, 129)
        Me.INTProgressBar.Maximum = 200
        Me.INTProgressBar.Name = "INTProgressBar"
        Me.INTProgressBar.Size = New System.Drawing.Size(176, 8)
        Me.INTProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.INTProgressBar.TabIndex = 20
        Me.INTProgressBar.Value = 100
        '
        'AGIProgressBar
        '
        Me.AGIProgressBar.Location = New System.Drawing.Point(68, 145)
        Me.AGIProgressBar.Maximum = 200
        Me.AGIProgressBar.Name = "AGIProgressBar"
        Me.AGIProgressBar.Size = New System.Drawing.Size(176, 8)
        Me.AGIProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AGIProgressBar.TabIndex = 21
        Me.AGIProgressBar.Value = 100
        '
        'LUCProgressBar
        '
        Me.LUCProgressBar.Location = New System.Drawing.Point(68, 161)
        Me.LUCProgressBar.Maximum = 200
        Me.LUCProgressBar.Name = "LUCProgressBar"
        Me.LUCProgressBar.Size = New System.Drawing.Size(176, 8)
        Me.LUCProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.LUCProgressBar.TabIndex = 22
        Me.LUCProgressBar.Value = 100
        '
        'SkillA1Label
        '
        Me.SkillA1Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillA1Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SkillA1Label.ForeColor = System.Drawing.Color.Black
        Me.SkillA1Label.Location = New System.Drawing.Point(10, 197)
        Me.SkillA1Label.Name = "SkillA1Label"
        Me.SkillA1Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillA1Label.TabIndex = 23
        Me.SkillA1Label.Text = "火炎氷結電撃衝撃"
        Me.SkillA1Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillA2Label
        '
        Me.SkillA2Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillA2Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SkillA2Label.ForeColor = System.Drawing.Color.Black
        Me.SkillA2Label.Location = New System.Drawing.Point(10, 215)
        Me.SkillA2Label.Name = "SkillA2Label"
        Me.SkillA2Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillA2Label.TabIndex = 24
        Me.SkillA2Label.Text = "火炎氷結電撃衝撃"
        Me.SkillA2Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillA3Label
        '
        Me.SkillA3Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillA3Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SkillA3Label.ForeColor = System.Drawing.Color.Black
        Me.SkillA3Label.Location = New System.Drawing.Point(10, 233)
        Me.SkillA3Label.Name = "SkillA3Label"
        Me.SkillA3Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillA3Label.TabIndex = 25
        Me.SkillA3Label.Text = "火炎氷結電撃衝撃"
        Me.SkillA3Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillA4Label
        '
        Me.SkillA4Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillA4Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SkillA4Label.ForeColor = System.Drawing.Color.Black
        Me.SkillA4Label.Location = New System.Drawing.Point(10, 251)
        Me.SkillA4Label.Name = "SkillA4Label"
        Me.SkillA4Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillA4Label.TabIndex = 26
        Me.SkillA4Label.Text = "火炎氷結電撃衝撃"
        Me.SkillA4Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillB1Label
        '
        Me.SkillB1Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillB1Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SkillB1Label.ForeColor = System.Drawing.Color.Black
        Me.SkillB1Label.Location = New System.Drawing.Point(120, 197)
        Me.SkillB1Label.Name = "SkillB1Label"
        Me.SkillB1Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillB1Label.TabIndex = 27
        Me.SkillB1Label.Text = "火炎氷結電撃衝撃"
        Me.SkillB1Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillB2Label
        '
        Me.SkillB2Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillB2Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SkillB2Label.ForeColor = System.Drawing.Color.Black
        Me.SkillB2Label.Location = New System.Drawing.Point(120, 215)
        Me.SkillB2Label.Name = "SkillB2Label"
        Me.SkillB2Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillB2Label.TabIndex = 28
        Me.SkillB2Label.Text = "火炎氷結電撃衝撃"
        Me.SkillB2Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillB3Label
        '
        Me.SkillB3Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillB3Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SkillB3Label.ForeColor = System.Drawing.Color.Black
        Me.SkillB3Label.Location = New System.Drawing.Point(120, 233)
        Me.SkillB3Label.Name = "SkillB3Label"
        Me.SkillB3Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillB3Label.TabIndex = 29
        Me.SkillB3Label.Text = "火炎氷結電撃衝撃"
        Me.SkillB3Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkillB4Label
        '
        Me.SkillB4Label.BackColor = System.Drawing.Color.Transparent
        Me.SkillB4Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.SkillB4Label.ForeColor = System.Drawing.Color.Black
        Me.SkillB4Label.Location = New System.Drawing.Point(120, 251)
        Me.SkillB4Label.Name = "SkillB4Label"
        Me.SkillB4Label.Size = New System.Drawing.Size(101, 12)
        Me.SkillB4Label.TabIndex = 30
        Me.SkillB4Label.Text = "火炎氷結電撃衝撃"
        Me.SkillB4Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LvB1Label
        '
        Me.LvB1Label.BackColor = System.Drawing.Color.Transparent
        Me.LvB1Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LvB1Label.ForeColor = System.Drawing.Color.White
        Me.LvB1Label.Location = New System.Drawing.Point(237, 197)
        Me.LvB1Label.Name = "LvB1Label"
        Me.LvB1Label.Size = New System.Drawing.Size(18, 12)
        Me.LvB1Label.TabIndex = 31
        Me.LvB1Label.Text = "99"
        Me.LvB1Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LvB2Label
        '
        Me.LvB2Label.BackColor = System.Drawing.Color.Transparent
        Me.LvB2Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LvB2Label.ForeColor = System.Drawing.Color.White
        Me.LvB2Label.Location = New System.Drawing.Point(237, 215)
        Me.LvB2Label.Name = "LvB2Label"
        Me.LvB2Label.Size = New System.Drawing.Size(18, 12)
        Me.LvB2Label.TabIndex = 32
        Me.LvB2Label.Text = "99"
        Me.LvB2Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LvB3Label
        '
        Me.LvB3Label.BackColor = System.Drawing.Color.Transparent
        Me.LvB3Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LvB3Label.ForeColor = System.Drawing.Color.White
        Me.LvB3Label.Location = New System.Drawing.Point(237, 233)
        Me.LvB3Label.Name = "LvB3Label"
        Me.LvB3Label.Size = New System.Drawing.Size(18, 12)
        Me.LvB3Label.TabIndex = 33
        Me.LvB3Label.Text = "99"
        Me.LvB3Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LvB4Label
        '
        Me.LvB4Label.BackColor = System.Drawing.Color.Transparent
        Me.LvB4Label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LvB4Label.ForeColor = System.Drawing.Color.White
        Me.LvB4Label.Location = New System.Drawing.Point(237, 251)
        Me.LvB4Label.Name = "LvB4Label"
        Me.LvB4Label.Size = New System.Drawing.Size(18, 12)
        Me.LvB4Label.TabIndex = 34
        Me.LvB4Label.Text = "99"
        Me.LvB4Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ResPoisonLabel
        '
        Me.ResPoisonLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResPoisonLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResPoisonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResPoisonLabel.Location = New System.Drawing.Point(162, 77)
        Me.ResPoisonLabel.Name = "ResPoisonLabel"
        Me.ResPoisonLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResPoisonLabel.TabIndex = 35
        Me.ResPoisonLabel.Text = "－"
        Me.ResPoisonLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResPanicLabel
        '
        Me.ResPanicLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResPanicLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResPanicLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResPanicLabel.Location = New System.Drawing.Point(181, 77)
        Me.ResPanicLabel.Name = "ResPanicLabel"
        Me.ResPanicLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResPanicLabel.TabIndex = 36
        Me.ResPanicLabel.Text = "－"
        Me.ResPanicLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResSleepLabel
        '
        Me.ResSleepLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResSleepLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResSleepLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResSleepLabel.Location = New System.Drawing.Point(200, 77)
        Me.ResSleepLabel.Name = "ResSleepLabel"
        Me.ResSleepLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResSleepLabel.TabIndex = 37
        Me.ResSleepLabel.Text = "－"
        Me.ResSleepLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResBindLabel
        '
        Me.ResBindLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResBindLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResBindLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResBindLabel.Location = New System.Drawing.Point(219, 77)
        Me.ResBindLabel.Name = "ResBindLabel"
        Me.ResBindLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResBindLabel.TabIndex = 38
        Me.ResBindLabel.Text = "－"
        Me.ResBindLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResColdLabel
        '
        Me.ResColdLabel.BackColor = System.Drawing.Color.Transparent
        Me.ResColdLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResColdLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResColdLabel.Location = New System.Drawing.Point(238, 77)
        Me.ResColdLabel.Name = "ResColdLabel"
        Me.ResColdLabel.Size = New System.Drawing.Size(18, 12)
        Me.ResColdLabel.TabIndex = 39
        Me.ResColdLabel.Text = "－"
        Me.ResColdLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DetailForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.detail
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(262, 275)
        Me.ControlBox = False
        Me.Controls.Add(Me.ResColdLabel)
        Me.Controls.Add(Me.ResBindLabel)
        Me.Controls.Add(Me.ResSleepLabel)
        Me.Controls.Add(Me.ResPanicLabel)
        Me.Controls.Add(Me.ResPoisonLabel)
        Me.Controls.Add(Me.LvB4Label)
        Me.Controls.Add(Me.LvB3Label)
        Me.Controls.Add(Me.LvB2Label)
        Me.Controls.Add(Me.LvB1Label)
        Me.Controls.Add(Me.SkillB4Label)
        Me.Controls.Add(Me.SkillB3Label)
        Me.Controls.Add(Me.SkillB2Label)
        Me.Controls.Add(Me.SkillB1Label)
        Me.Controls.Add(Me.SkillA4Label)
        Me.Controls.Add(Me.SkillA3Label)
        Me.Controls.Add(Me.SkillA2Label)
        Me.Controls.Add(Me.SkillA1Label)
        Me.Controls.Add(Me.LUCProgressBar)
        Me.Controls.Add(Me.AGIProgressBar)
        Me.Controls.Add(Me.INTProgressBar)
        Me.Controls.Add(Me.DEXProgressBar)
        Me.Controls.Add(Me.STRProgressBar)
        Me.Controls.Add(Me.LUCLabel)
        Me.Controls.Add(Me.AGILabel)
        Me.Controls.Add(Me.INTLabel)
        Me.Controls.Add(Me.DEXLabel)
        Me.Controls.Add(Me.STRLabel)
        Me.Controls.Add(Me.ResGrudgeLabel)
        Me.Controls.Add(Me.ResHolyLabel)
        Me.Controls.Add(Me.ResImpactLabel)
        Me.Controls.Add(Me.ResElectricLabel)
        Me.Controls.Add(Me.ResIceLabel)
        Me.Controls.Add(Me.ResFireLabel)
        Me.Controls.Add(Me.ResGunLabel)
        Me.Controls.Add(Me.ResPhysicLabel)
        Me.Controls.Add(Me.MPLabel)
        Me.Controls.Add(Me.HPLabel)
        Me.Controls.Add(Me.LvLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.RaceLabel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = My.MySettings.Default.DetailFormLocation
        Me.Name = "DetailForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "悪魔詳細"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RaceLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents LvLabel As System.Windows.Forms.Label
    Friend WithEvents HPLabel As System.Windows.Forms.Label
    Friend WithEvents MPLabel As System.Windows.Forms.Label
    Friend WithEvents ResPhysicLabel As System.Windows.Forms.Label
    Friend WithEvents ResGunLabel As System.Windows.Forms.Label
    Friend WithEvents ResFireLabel As System.Windows.Forms.Label
    Friend WithEvents ResIceLabel As System.Windows.Forms.Label
    Friend WithEvents ResElectricLabel As System.Windows.Forms.Label
    Friend WithEvents ResImpactLabel As System.Windows.Forms.Label
    Friend WithEvents ResHolyLabel As System.Windows.Forms.Label
    Friend WithEvents ResGrudgeLabel As System.Windows.Forms.Label
    Friend WithEvents STRLabel As System.Windows.Forms.Label
    Friend WithEvents DEXLabel As System.Windows.Forms.Label
    Friend WithEvents INTLabel As System.Windows.Forms.Label
    Friend WithEvents AGILabel As System.Windows.Forms.Label
    Friend WithEvents LUCLabel As System.Windows.Forms.Label
    Friend WithEvents STRProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents DEXProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents INTProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents AGIProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents LUCProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SkillA1Label As System.Windows.Forms.Label
    Friend WithEvents SkillA2Label As System.Windows.Forms.Label
    Friend WithEvents SkillA3Label As System.Windows.Forms.Label
    Friend WithEvents SkillA4Label As System.Windows.Forms.Label
    Friend WithEvents SkillB1Label As System.Windows.Forms.Label
    Friend WithEvents SkillB2Label As System.Windows.Forms.Label
    Friend WithEvents SkillB3Label As System.Windows.Forms.Label
    Friend WithEvents SkillB4Label As System.Windows.Forms.Label
    Friend WithEvents LvB1Label As System.Windows.Forms.Label
    Friend WithEvents LvB2Label As System.Windows.Forms.Label
    Friend WithEvents LvB3Label As System.Windows.Forms.Label
    Friend WithEvents LvB4Label As System.Windows.Forms.Label
    Friend WithEvents ResPoisonLabel As System.Windows.Forms.Label
    Friend WithEvents ResPanicLabel As System.Windows.Forms.Label
    Friend WithEvents ResSleepLabel As System.Windows.Forms.Label
    Friend WithEvents ResBindLabel As System.Windows.Forms.Label
    Friend WithEvents ResColdLabel As System.Windows.Forms.Label

End Class
