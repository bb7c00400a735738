<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchForm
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
        Me.RaceComboBox = New System.Windows.Forms.ComboBox
        Me.SearchButton = New System.Windows.Forms.Button
        Me.MinLvNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.MaxLvNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ResAttributeGroupBox = New System.Windows.Forms.GroupBox
        Me.ResGrudgeLabel = New System.Windows.Forms.Label
        Me.ResGrudgeCheckBox = New System.Windows.Forms.CheckBox
        Me.ResGrudgeComboBox = New System.Windows.Forms.ComboBox
        Me.ResHolyLabel = New System.Windows.Forms.Label
        Me.ResHolyCheckBox = New System.Windows.Forms.CheckBox
        Me.ResHolyComboBox = New System.Windows.Forms.ComboBox
        Me.ResImpactLabel = New System.Windows.Forms.Label
        Me.ResImpactCheckBox = New System.Windows.Forms.CheckBox
        Me.ResImpactComboBox = New System.Windows.Forms.ComboBox
        Me.ResElectricLabel = New System.Windows.Forms.Label
        Me.ResElectricCheckBox = New System.Windows.Forms.CheckBox
        Me.ResElectricComboBox = New System.Windows.Forms.ComboBox
        Me.ResIceLabel = New System.Windows.Forms.Label
        Me.ResIceCheckBox = New System.Windows.Forms.CheckBox
        Me.ResIceComboBox = New System.Windows.Forms.ComboBox
        Me.ResFireLabel = New System.Windows.Forms.Label
        Me.ResFireCheckBox = New System.Windows.Forms.CheckBox
        Me.ResFireComboBox = New System.Windows.Forms.ComboBox
        Me.ResGunLabel = New System.Windows.Forms.Label
        Me.ResGunCheckBox = New System.Windows.Forms.CheckBox
        Me.ResGunComboBox = New System.Windows.Forms.ComboBox
        Me.ResPhysicLabel = New System.Windows.Forms.Label
        Me.ResPhysicCheckBox = New System.Windows.Forms.CheckBox
        Me.ResPhysicComboBox = New System.Windows.Forms.ComboBox
        Me.ClearButton = New System.Windows.Forms.Button
        Me.ResStatusGroupBox = New System.Windows.Forms.GroupBox
        Me.ResColdLabel = New System.Windows.Forms.Label
        Me.ResColdCheckBox = New System.Windows.Forms.CheckBox
        Me.ResColdComboBox = New System.Windows.Forms.ComboBox
        Me.ResBindLabel = New System.Windows.Forms.Label
        Me.ResBindCheckBox = New System.Windows.Forms.CheckBox
        Me.ResBindComboBox = New System.Windows.Forms.ComboBox
        Me.ResSleepLabel = New System.Windows.Forms.Label
        Me.ResSleepCheckBox = New System.Windows.Forms.CheckBox
        Me.ResSleepComboBox = New System.Windows.Forms.ComboBox
        Me.ResPanicLabel = New System.Windows.Forms.Label
        Me.ResPanicCheckBox = New System.Windows.Forms.CheckBox
        Me.ResPanicComboBox = New System.Windows.Forms.ComboBox
        Me.ResPoisonLabel = New System.Windows.Forms.Label
        Me.ResPoisonCheckBox = New System.Windows.Forms.CheckBox
        Me.ResPoisonComboBox = New System.Windows.Forms.ComboBox
        Me.RaceLabel = New System.Windows.Forms.Label
        Me.LvLabel = New System.Windows.Forms.Label
        Me.LvToLabel = New System.Windows.Forms.Label
        Me.Skill2DefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.Skill2NameComboBox = New System.Windows.Forms.ComboBox
        Me.Skill2TypeComboBox = New System.Windows.Forms.ComboBox
        Me.SkillOrRadioButton = New System.Windows.Forms.RadioButton
        Me.SkillAndRadioButton = New System.Windows.Forms.RadioButton
        Me.Skill1DefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.Skill1NameComboBox = New System.Windows.Forms.ComboBox
        Me.Skill1TypeComboBox = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ParameterGroupBox = New System.Windows.Forms.GroupBox
        Me.LucCheckBox = New System.Windows.Forms.CheckBox
        Me.AgiCheckBox = New System.Windows.Forms.CheckBox
        Me.IntCheckBox = New System.Windows.Forms.CheckBox
        Me.DexCheckBox = New System.Windows.Forms.CheckBox
        Me.StrCheckBox = New System.Windows.Forms.CheckBox
        Me.HpMpGroupBox = New System.Windows.Forms.GroupBox
        Me.TypeMpCheckBox = New System.Windows.Forms.CheckBox
        Me.TypeBalanceCheckBox = New System.Windows.Forms.CheckBox
        Me.TypeHpCheckBox = New System.Windows.Forms.CheckBox
        Me.AttackGroupBox = New System.Windows.Forms.GroupBox
        Me.AttackRangeLabel = New System.Windows.Forms.Label
        Me.AttackCountLabel = New System.Windows.Forms.Label
        Me.AttackAttributeLabel = New System.Windows.Forms.Label
        Me.AttackRangeComboBox = New System.Windows.Forms.ComboBox
        Me.AttackCountComboBox = New System.Windows.Forms.ComboBox
        Me.AttackAttributeComboBox = New System.Windows.Forms.ComboBox
        Me.RaceGroupBox = New System.Windows.Forms.GroupBox
        Me.UnitGroupBox = New System.Windows.Forms.GroupBox
        Me.ErrorUnitCheckBox = New System.Windows.Forms.CheckBox
        Me.SpecialUnitCheckBox = New System.Windows.Forms.CheckBox
        Me.NormalUnitCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Skill4DefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.Skill4NameComboBox = New System.Windows.Forms.ComboBox
        Me.Skill4TypeComboBox = New System.Windows.Forms.ComboBox
        Me.Skill3TypeComboBox = New System.Windows.Forms.ComboBox
        Me.Skill3NameComboBox = New System.Windows.Forms.ComboBox
        Me.Skill3DefaultCheckBox = New System.Windows.Forms.CheckBox
        Me.SkillGroupBox = New System.Windows.Forms.GroupBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.AllUncheckButton = New System.Windows.Forms.Button
        Me.AllCheckButton = New System.Windows.Forms.Button
        Me.LockedCheckedListBox = New System.Windows.Forms.CheckedListBox
        CType(Me.MinLvNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxLvNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResAttributeGroupBox.SuspendLayout()
        Me.ResStatusGroupBox.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ParameterGroupBox.SuspendLayout()
        Me.HpMpGroupBox.SuspendLayout()
        Me.AttackGroupBox.SuspendLayout()
        Me.RaceGroupBox.SuspendLayout()
        Me.UnitGroupBox.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SkillGroupBox.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'RaceComboBox
        '
        Me.RaceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RaceComboBox.FormattingEnabled = True
        Me.RaceComboBox.Location = New System.Drawing.Point(47, 18)
        Me.RaceComboBox.Name = "RaceComboBox"
        Me.RaceComboBox.Size = New System.Drawing.Size(64, 20)
        Me.RaceComboBox.TabIndex = 0
        '
        'SearchButton
        '
        Me.SearchButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchButton.Location = New System.Drawing.Point(223, 276)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(75, 23)
        Me.SearchButton.TabIndex = 1
        Me.SearchButton.Text = "検 索"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'MinLvNumericUpDown
        '
        Me.MinLvNumericUpDown.Location = New System.Drawing.Point(159, 18)
        Me.MinLvNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.MinLvNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MinLvNumericUpDown.Name = "MinLvNumericUpDown"
        Me.MinLvNumericUpDown.Size = New System.Drawing.Size(36, 19)
        Me.MinLvNumericUpDown.TabIndex = 2
        Me.MinLvNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MinLvNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MaxLvNumericUpDown
        '
        Me.MaxLvNumericUpDown.Location = New System.Drawing.Point(216, 18)
        Me.MaxLvNumericUpDown.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.MaxLvNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MaxLvNumericUpDown.Name = "MaxLvNumericUpDown"
        Me.MaxLvNumericUpDown.Size = New System.Drawing.Size(36, 19)
        Me.MaxLvNumericUpDown.TabIndex = 3
        Me.MaxLvNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaxLvNumericUpDown.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'ResAttributeGroupBox
        '
        Me.ResAttributeGroupBox.Controls.Add(Me.ResGrudgeLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResGrudgeCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResGrudgeComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResHolyLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResHolyCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResHolyComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResImpactLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResImpactCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResImpactComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResElectricLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResElectricCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResElectricComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResIceLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResIceCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResIceComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResFireLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResFireCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResFireComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResGunLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResGunCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResGunComboBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResPhysicLabel)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResPhysicCheckBox)
        Me.ResAttributeGroupBox.Controls.Add(Me.ResPhysicComboBox)
        Me.ResAttributeGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.ResAttributeGroupBox.Name = "ResAttributeGroupBox"
        Me.ResAttributeGroupBox.Size = New System.Drawing.Size(133, 226)
        Me.ResAttributeGroupBox.TabIndex = 5
        Me.ResAttributeGroupBox.TabStop = False
        Me.ResAttributeGroupBox.Text = "属性"
        '
        'ResGrudgeLabel
        '
        Me.ResGrudgeLabel.AutoSize = True
        Me.ResGrudgeLabel.Location = New System.Drawing.Point(6, 205)
        Me.ResGrudgeLabel.Name = "ResGrudgeLabel"
        Me.ResGrudgeLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResGrudgeLabel.TabIndex = 23
        Me.ResGrudgeLabel.Text = "呪殺："
        '
        'ResGrudgeCheckBox
        '
        Me.ResGrudgeCheckBox.AutoSize = True
        Me.ResGrudgeCheckBox.Enabled = False
        Me.ResGrudgeCheckBox.Location = New System.Drawing.Point(83, 203)
        Me.ResGrudgeCheckBox.Name = "ResGrudgeCheckBox"
        Me.ResGrudgeCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResGrudgeCheckBox.TabIndex = 22
        Me.ResGrudgeCheckBox.Text = "以上"
        Me.ResGrudgeCheckBox.UseVisualStyleBackColor = True
        '
        'ResGrudgeComboBox
        '
        Me.ResGrudgeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResGrudgeComboBox.FormattingEnabled = True
        Me.ResGrudgeComboBox.Location = New System.Drawing.Point(41, 200)
        Me.ResGrudgeComboBox.Name = "ResGrudgeComboBox"
        Me.ResGrudgeComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResGrudgeComboBox.TabIndex = 21
        '
        'ResHolyLabel
        '
        Me.ResHolyLabel.AutoSize = True
        Me.ResHolyLabel.Location = New System.Drawing.Point(6, 179)
        Me.ResHolyLabel.Name = "ResHolyLabel"
        Me.ResHolyLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResHolyLabel.TabIndex = 20
        Me.ResHolyLabel.Text = "破魔："
        '
        'ResHolyCheckBox
        '
        Me.ResHolyCheckBox.AutoSize = True
        Me.ResHolyCheckBox.Enabled = False
        Me.ResHolyCheckBox.Location = New System.Drawing.Point(83, 177)
        Me.ResHolyCheckBox.Name = "ResHolyCheckBox"
        Me.ResHolyCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResHolyCheckBox.TabIndex = 19
        Me.ResHolyCheckBox.Text = "以上"
        Me.ResHolyCheckBox.UseVisualStyleBackColor = True
        '
        'ResHolyComboBox
        '
        Me.ResHolyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResHolyComboBox.FormattingEnabled = True
        Me.ResHolyComboBox.Location = New System.Drawing.Point(41, 174)
        Me.ResHolyComboBox.Name = "ResHolyComboBox"
        Me.ResHolyComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResHolyComboBox.TabIndex = 18
        '
        'ResImpactLabel
        '
        Me.ResImpactLabel.AutoSize = True
        Me.ResImpactLabel.Location = New System.Drawing.Point(6, 153)
        Me.ResImpactLabel.Name = "ResImpactLabel"
        Me.ResImpactLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResImpactLabel.TabIndex = 17
        Me.ResImpactLabel.Text = "衝撃："
        '
        'ResImpactCheckBox
        '
        Me.ResImpactCheckBox.AutoSize = True
        Me.ResImpactCheckBox.Enabled = False
        Me.ResImpactCheckBox.Location = New System.Drawing.Point(83, 151)
        Me.ResImpactCheckBox.Name = "ResImpactCheckBox"
        Me.ResImpactCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResImpactCheckBox.TabIndex = 16
        Me.ResImpactCheckBox.Text = "以上"
        Me.ResImpactCheckBox.UseVisualStyleBackColor = True
        '
        'ResImpactComboBox
        '
        Me.ResImpactComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResImpactComboBox.FormattingEnabled = True
        Me.ResImpactComboBox.Location = New System.Drawing.Point(41, 148)
        Me.ResImpactComboBox.Name = "ResImpactComboBox"
        Me.ResImpactComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResImpactComboBox.TabIndex = 15
        '
        'ResElectricLabel
        '
        Me.ResElectricLabel.AutoSize = True
        Me.ResElectricLabel.Location = New System.Drawing.Point(6, 127)
        Me.ResElectricLabel.Name = "ResElectricLabel"
        Me.ResElectricLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResElectricLabel.TabIndex = 14
        Me.ResElectricLabel.Text = "電撃："
        '
        'ResElectricCheckBox
        '
        Me.ResElectricCheckBox.AutoSize = True
        Me.ResElectricCheckBox.Enabled = False
        Me.ResElectricCheckBox.Location = New System.Drawing.Point(83, 125)
        Me.ResElectricCheckBox.Name = "ResElectricCheckBox"
        Me.ResElectricCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResElectricCheckBox.TabIndex = 13
        Me.ResElectricCheckBox.Text = "以上"
        Me.ResElectricCheckBox.UseVisualStyleBackColor = True
        '
        'ResElectricComboBox
        '
        Me.ResElectricComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResElectricComboBox.FormattingEnabled = True
        Me.ResElectricComboBox.Location = New System.Drawing.Point(41, 122)
        Me.ResElectricComboBox.Name = "ResElectricComboBox"
        Me.ResElectricComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResElectricComboBox.TabIndex = 12
        '
        'ResIceLabel
        '
        Me.ResIceLabel.AutoSize = True
        Me.ResIceLabel.Location = New System.Drawing.Point(6, 101)
        Me.ResIceLabel.Name = "ResIceLabel"
        Me.ResIceLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResIceLabel.TabIndex = 11
        Me.ResIceLabel.Text = "氷結："
        '
        'ResIceCheckBox
        '
        Me.ResIceCheckBox.AutoSize = True
        Me.ResIceCheckBox.Enabled = False
        Me.ResIceCheckBox.Location = New System.Drawing.Point(83, 99)
        Me.ResIceCheckBox.Name = "ResIceCheckBox"
        Me.ResIceCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResIceCheckBox.TabIndex = 10
        Me.ResIceCheckBox.Text = "以上"
        Me.ResIceCheckBox.UseVisualStyleBackColor = True
        '
        'ResIceComboBox
        '
        Me.ResIceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResIceComboBox.FormattingEnabled = True
        Me.ResIceComboBox.Location = New System.Drawing.Point(41, 96)
        Me.ResIceComboBox.Name = "ResIceComboBox"
        Me.ResIceComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResIceComboBox.TabIndex = 9
        '
        'ResFireLabel
        '
        Me.ResFireLabel.AutoSize = True
        Me.ResFireLabel.Location = New System.Drawing.Point(6, 75)
        Me.ResFireLabel.Name = "ResFireLabel"
        Me.ResFireLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResFireLabel.TabIndex = 8
        Me.ResFireLabel.Text = "火炎："
        '
        'ResFireCheckBox
        '
        Me.ResFireCheckBox.AutoSize = True
        Me.ResFireCheckBox.Enabled = False
        Me.ResFireCheckBox.Location = New System.Drawing.Point(83, 73)
        Me.ResFireCheckBox.Name = "ResFireCheckBox"
        Me.ResFireCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResFireCheckBox.TabIndex = 7
        Me.ResFireCheckBox.Text = "以上"
        Me.ResFireCheckBox.UseVisualStyleBackColor = True
        '
        'ResFireComboBox
        '
        Me.ResFireComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResFireComboBox.FormattingEnabled = True
        Me.ResFireComboBox.Location = New System.Drawing.Point(41, 70)
        Me.ResFireComboBox.Name = "ResFireComboBox"
        Me.ResFireComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResFireComboBox.TabIndex = 6
        '
        'ResGunLabel
        '
        Me.ResGunLabel.AutoSize = True
        Me.ResGunLabel.Location = New System.Drawing.Point(18, 49)
        Me.ResGunLabel.Name = "ResGunLabel"
        Me.ResGunLabel.Size = New System.Drawing.Size(23, 12)
        Me.ResGunLabel.TabIndex = 5
        Me.ResGunLabel.Text = "銃："
        '
        'ResGunCheckBox
        '
        Me.ResGunCheckBox.AutoSize = True
        Me.ResGunCheckBox.Enabled = False
        Me.ResGunCheckBox.Location = New System.Drawing.Point(83, 47)
        Me.ResGunCheckBox.Name = "ResGunCheckBox"
        Me.ResGunCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResGunCheckBox.TabIndex = 4
        Me.ResGunCheckBox.Text = "以上"
        Me.ResGunCheckBox.UseVisualStyleBackColor = True
        '
        'ResGunComboBox
        '
        Me.ResGunComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResGunComboBox.FormattingEnabled = True
        Me.ResGunComboBox.Location = New System.Drawing.Point(41, 44)
        Me.ResGunComboBox.Name = "ResGunComboBox"
        Me.ResGunComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResGunComboBox.TabIndex = 3
        '
        'ResPhysicLabel
        '
        Me.ResPhysicLabel.AutoSize = True
        Me.ResPhysicLabel.Location = New System.Drawing.Point(6, 23)
        Me.ResPhysicLabel.Name = "ResPhysicLabel"
        Me.ResPhysicLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResPhysicLabel.TabIndex = 2
        Me.ResPhysicLabel.Text = "物理："
        '
        'ResPhysicCheckBox
        '
        Me.ResPhysicCheckBox.AutoSize = True
        Me.ResPhysicCheckBox.Enabled = False
        Me.ResPhysicCheckBox.Location = New System.Drawing.Point(83, 21)
        Me.ResPhysicCheckBox.Name = "ResPhysicCheckBox"
        Me.ResPhysicCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResPhysicCheckBox.TabIndex = 1
        Me.ResPhysicCheckBox.Text = "以上"
        Me.ResPhysicCheckBox.UseVisualStyleBackColor = True
        '
        'ResPhysicComboBox
        '
        Me.ResPhysicComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResPhysicComboBox.FormattingEnabled = True
        Me.ResPhysicComboBox.Location = New System.Drawing.Point(41, 18)
        Me.ResPhysicComboBox.Name = "ResPhysicComboBox"
        Me.ResPhysicComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResPhysicComboBox.TabIndex = 0
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClearButton.Location = New System.Drawing.Point(6, 276)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton.TabIndex = 6
        Me.ClearButton.Text = "クリア"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'ResStatusGroupBox
        '
        Me.ResStatusGroupBox.Controls.Add(Me.ResColdLabel)
        Me.ResStatusGroupBox.Controls.Add(Me.ResColdCheckBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResColdComboBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResBindLabel)
        Me.ResStatusGroupBox.Controls.Add(Me.ResBindCheckBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResBindComboBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResSleepLabel)
        Me.ResStatusGroupBox.Controls.Add(Me.ResSleepCheckBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResSleepComboBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResPanicLabel)
        Me.ResStatusGroupBox.Controls.Add(Me.ResPanicCheckBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResPanicComboBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResPoisonLabel)
        Me.ResStatusGroupBox.Controls.Add(Me.ResPoisonCheckBox)
        Me.ResStatusGroupBox.Controls.Add(Me.ResPoisonComboBox)
        Me.ResStatusGroupBox.Location = New System.Drawing.Point(145, 6)
        Me.ResStatusGroupBox.Name = "ResStatusGroupBox"
        Me.ResStatusGroupBox.Size = New System.Drawing.Size(133, 148)
        Me.ResStatusGroupBox.TabIndex = 24
        Me.ResStatusGroupBox.TabStop = False
        Me.ResStatusGroupBox.Text = "状態異常"
        '
        'ResColdLabel
        '
        Me.ResColdLabel.AutoSize = True
        Me.ResColdLabel.Location = New System.Drawing.Point(6, 127)
        Me.ResColdLabel.Name = "ResColdLabel"
        Me.ResColdLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResColdLabel.TabIndex = 14
        Me.ResColdLabel.Text = "風邪："
        '
        'ResColdCheckBox
        '
        Me.ResColdCheckBox.AutoSize = True
        Me.ResColdCheckBox.Enabled = False
        Me.ResColdCheckBox.Location = New System.Drawing.Point(83, 125)
        Me.ResColdCheckBox.Name = "ResColdCheckBox"
        Me.ResColdCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResColdCheckBox.TabIndex = 13
        Me.ResColdCheckBox.Text = "以上"
        Me.ResColdCheckBox.UseVisualStyleBackColor = True
        '
        'ResColdComboBox
        '
        Me.ResColdComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResColdComboBox.FormattingEnabled = True
        Me.ResColdComboBox.Location = New System.Drawing.Point(41, 122)
        Me.ResColdComboBox.Name = "ResColdComboBox"
        Me.ResColdComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResColdComboBox.TabIndex = 12
        '
        'ResBindLabel
        '
        Me.ResBindLabel.AutoSize = True
        Me.ResBindLabel.Location = New System.Drawing.Point(6, 101)
        Me.ResBindLabel.Name = "ResBindLabel"
        Me.ResBindLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResBindLabel.TabIndex = 11
        Me.ResBindLabel.Text = "緊縛："
        '
        'ResBindCheckBox
        '
        Me.ResBindCheckBox.AutoSize = True
        Me.ResBindCheckBox.Enabled = False
        Me.ResBindCheckBox.Location = New System.Drawing.Point(83, 99)
        Me.ResBindCheckBox.Name = "ResBindCheckBox"
        Me.ResBindCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResBindCheckBox.TabIndex = 10
        Me.ResBindCheckBox.Text = "以上"
        Me.ResBindCheckBox.UseVisualStyleBackColor = True
        '
        'ResBindComboBox
        '
        Me.ResBindComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResBindComboBox.FormattingEnabled = True
        Me.ResBindComboBox.Location = New System.Drawing.Point(41, 96)
        Me.ResBindComboBox.Name = "ResBindComboBox"
        Me.ResBindComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResBindComboBox.TabIndex = 9
        '
        'ResSleepLabel
        '
        Me.ResSleepLabel.AutoSize = True
        Me.ResSleepLabel.Location = New System.Drawing.Point(6, 75)
        Me.ResSleepLabel.Name = "ResSleepLabel"
        Me.ResSleepLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResSleepLabel.TabIndex = 8
        Me.ResSleepLabel.Text = "睡眠："
        '
        'ResSleepCheckBox
        '
        Me.ResSleepCheckBox.AutoSize = True
        Me.ResSleepCheckBox.Enabled = False
        Me.ResSleepCheckBox.Location = New System.Drawing.Point(83, 73)
        Me.ResSleepCheckBox.Name = "ResSleepCheckBox"
        Me.ResSleepCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResSleepCheckBox.TabIndex = 7
        Me.ResSleepCheckBox.Text = "以上"
        Me.ResSleepCheckBox.UseVisualStyleBackColor = True
        '
        'ResSleepComboBox
        '
        Me.ResSleepComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResSleepComboBox.FormattingEnabled = True
        Me.ResSleepComboBox.Location = New System.Drawing.Point(41, 70)
        Me.ResSleepComboBox.Name = "ResSleepComboBox"
        Me.ResSleepComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResSleepComboBox.TabIndex = 6
        '
        'ResPanicLabel
        '
        Me.ResPanicLabel.AutoSize = True
        Me.ResPanicLabel.Location = New System.Drawing.Point(6, 49)
        Me.ResPanicLabel.Name = "ResPanicLabel"
        Me.ResPanicLabel.Size = New System.Drawing.Size(35, 12)
        Me.ResPanicLabel.TabIndex = 5
        Me.ResPanicLabel.Text = "混乱："
        '
        'ResPanicCheckBox
        '
        Me.ResPanicCheckBox.AutoSize = True
        Me.ResPanicCheckBox.Enabled = False
        Me.ResPanicCheckBox.Location = New System.Drawing.Point(83, 47)
        Me.ResPanicCheckBox.Name = "ResPanicCheckBox"
        Me.ResPanicCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResPanicCheckBox.TabIndex = 4
        Me.ResPanicCheckBox.Text = "以上"
        Me.ResPanicCheckBox.UseVisualStyleBackColor = True
        '
        'ResPanicComboBox
        '
        Me.ResPanicComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResPanicComboBox.FormattingEnabled = True
        Me.ResPanicComboBox.Location = New System.Drawing.Point(41, 44)
        Me.ResPanicComboBox.Name = "ResPanicComboBox"
        Me.ResPanicComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResPanicComboBox.TabIndex = 3
        '
        'ResPoisonLabel
        '
        Me.ResPoisonLabel.AutoSize = True
        Me.ResPoisonLabel.Location = New System.Drawing.Point(18, 23)
        Me.ResPoisonLabel.Name = "ResPoisonLabel"
        Me.ResPoisonLabel.Size = New System.Drawing.Size(23, 12)
        Me.ResPoisonLabel.TabIndex = 2
        Me.ResPoisonLabel.Text = "毒："
        '
        'ResPoisonCheckBox
        '
        Me.ResPoisonCheckBox.AutoSize = True
        Me.ResPoisonCheckBox.Enabled = False
        Me.ResPoisonCheckBox.Location = New System.Drawing.Point(83, 21)
        Me.ResPoisonCheckBox.Name = "ResPoisonCheckBox"
        Me.ResPoisonCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.ResPoisonCheckBox.TabIndex = 1
        Me.ResPoisonCheckBox.Text = "以上"
        Me.ResPoisonCheckBox.UseVisualStyleBackColor = True
        '
        'ResPoisonComboBox
        '
        Me.ResPoisonComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResPoisonComboBox.FormattingEnabled = True
        Me.ResPoisonComboBox.Location = New System.Drawing.Point(41, 18)
        Me.ResPoisonComboBox.Name = "ResPoisonComboBox"
        Me.ResPoisonComboBox.Size = New System.Drawing.Size(36, 20)
        Me.ResPoisonComboBox.TabIndex = 0
        '
        'RaceLabel
        '
        Me.RaceLabel.AutoSize = True
        Me.RaceLabel.Location = New System.Drawing.Point(6, 21)
        Me.RaceLabel.Name = "RaceLabel"
        Me.RaceLabel.Size = New System.Drawing.Size(35, 12)
        Me.RaceLabel.TabIndex = 25
        Me.RaceLabel.Text = "種族："
        '
        'LvLabel
        '
        Me.LvLabel.AutoSize = True
        Me.LvLabel.Location = New System.Drawing.Point(130, 22)
        Me.LvLabel.Name = "LvLabel"
        Me.LvLabel.Size = New System.Drawing.Size(23, 12)
        Me.LvLabel.TabIndex = 26
        Me.LvLabel.Text = "Lv："
        '
        'LvToLabel
        '
        Me.LvToLabel.AutoSize = True
        Me.LvToLabel.Location = New System.Drawing.Point(197, 22)
        Me.LvToLabel.Name = "LvToLabel"
        Me.LvToLabel.Size = New System.Drawing.Size(17, 12)
        Me.LvToLabel.TabIndex = 28
        Me.LvToLabel.Text = "～"
        '
        'Skill2DefaultCheckBox
        '
        Me.Skill2DefaultCheckBox.AutoSize = True
        Me.Skill2DefaultCheckBox.Location = New System.Drawing.Point(236, 80)
        Me.Skill2DefaultCheckBox.Name = "Skill2DefaultCheckBox"
        Me.Skill2DefaultCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.Skill2DefaultCheckBox.TabIndex = 7
        Me.Skill2DefaultCheckBox.Text = "初期"
        Me.Skill2DefaultCheckBox.UseVisualStyleBackColor = True
        '
        'Skill2NameComboBox
        '
        Me.Skill2NameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill2NameComboBox.Enabled = False
        Me.Skill2NameComboBox.FormattingEnabled = True
        Me.Skill2NameComboBox.Location = New System.Drawing.Point(125, 78)
        Me.Skill2NameComboBox.Name = "Skill2NameComboBox"
        Me.Skill2NameComboBox.Size = New System.Drawing.Size(105, 20)
        Me.Skill2NameComboBox.TabIndex = 6
        '
        'Skill2TypeComboBox
        '
        Me.Skill2TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill2TypeComboBox.FormattingEnabled = True
        Me.Skill2TypeComboBox.Location = New System.Drawing.Point(3, 78)
        Me.Skill2TypeComboBox.Name = "Skill2TypeComboBox"
        Me.Skill2TypeComboBox.Size = New System.Drawing.Size(116, 20)
        Me.Skill2TypeComboBox.TabIndex = 5
        '
        'SkillOrRadioButton
        '
        Me.SkillOrRadioButton.AutoSize = True
        Me.SkillOrRadioButton.Location = New System.Drawing.Point(83, 18)
        Me.SkillOrRadioButton.Name = "SkillOrRadioButton"
        Me.SkillOrRadioButton.Size = New System.Drawing.Size(63, 16)
        Me.SkillOrRadioButton.TabIndex = 4
        Me.SkillOrRadioButton.Text = "OR検索"
        Me.SkillOrRadioButton.UseVisualStyleBackColor = True
        '
        'SkillAndRadioButton
        '
        Me.SkillAndRadioButton.AutoSize = True
        Me.SkillAndRadioButton.Checked = True
        Me.SkillAndRadioButton.Location = New System.Drawing.Point(6, 18)
        Me.SkillAndRadioButton.Name = "SkillAndRadioButton"
        Me.SkillAndRadioButton.Size = New System.Drawing.Size(71, 16)
        Me.SkillAndRadioButton.TabIndex = 3
        Me.SkillAndRadioButton.TabStop = True
        Me.SkillAndRadioButton.Text = "AND検索"
        Me.SkillAndRadioButton.UseVisualStyleBackColor = True
        '
        'Skill1DefaultCheckBox
        '
        Me.Skill1DefaultCheckBox.AutoSize = True
        Me.Skill1DefaultCheckBox.Location = New System.Drawing.Point(236, 54)
        Me.Skill1DefaultCheckBox.Name = "Skill1DefaultCheckBox"
        Me.Skill1DefaultCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.Skill1DefaultCheckBox.TabIndex = 2
        Me.Skill1DefaultCheckBox.Text = "初期"
        Me.Skill1DefaultCheckBox.UseVisualStyleBackColor = True
        '
        'Skill1NameComboBox
        '
        Me.Skill1NameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill1NameComboBox.Enabled = False
        Me.Skill1NameComboBox.FormattingEnabled = True
        Me.Skill1NameComboBox.Location = New System.Drawing.Point(125, 52)
        Me.Skill1NameComboBox.Name = "Skill1NameComboBox"
        Me.Skill1NameComboBox.Size = New System.Drawing.Size(105, 20)
        Me.Skill1NameComboBox.TabIndex = 1
        '
        'Skill1TypeComboBox
        '
        Me.Skill1TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill1TypeComboBox.FormattingEnabled = True
        Me.Skill1TypeComboBox.Location = New System.Drawing.Point(3, 52)
        Me.Skill1TypeComboBox.Name = "Skill1TypeComboBox"
        Me.Skill1TypeComboBox.Size = New System.Drawing.Size(116, 20)
        Me.Skill1TypeComboBox.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(292, 264)
        Me.TabControl1.TabIndex = 31
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ParameterGroupBox)
        Me.TabPage1.Controls.Add(Me.HpMpGroupBox)
        Me.TabPage1.Controls.Add(Me.AttackGroupBox)
        Me.TabPage1.Controls.Add(Me.RaceGroupBox)
        Me.TabPage1.Controls.Add(Me.UnitGroupBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(284, 238)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "全般"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ParameterGroupBox
        '
        Me.ParameterGroupBox.Controls.Add(Me.LucCheckBox)
        Me.ParameterGroupBox.Controls.Add(Me.AgiCheckBox)
        Me.ParameterGroupBox.Controls.Add(Me.IntCheckBox)
        Me.ParameterGroupBox.Controls.Add(Me.DexCheckBox)
        Me.ParameterGroupBox.Controls.Add(Me.StrCheckBox)
        Me.ParameterGroupBox.Location = New System.Drawing.Point(96, 102)
        Me.ParameterGroupBox.Name = "ParameterGroupBox"
        Me.ParameterGroupBox.Size = New System.Drawing.Size(63, 130)
        Me.ParameterGroupBox.TabIndex = 33
        Me.ParameterGroupBox.TabStop = False
        Me.ParameterGroupBox.Text = "パラメータ"
        '
        'LucCheckBox
        '
        Me.LucCheckBox.AutoSize = True
        Me.LucCheckBox.Location = New System.Drawing.Point(6, 106)
        Me.LucCheckBox.Name = "LucCheckBox"
        Me.LucCheckBox.Size = New System.Drawing.Size(36, 16)
        Me.LucCheckBox.TabIndex = 4
        Me.LucCheckBox.Text = "運"
        Me.LucCheckBox.UseVisualStyleBackColor = True
        '
        'AgiCheckBox
        '
        Me.AgiCheckBox.AutoSize = True
        Me.AgiCheckBox.Location = New System.Drawing.Point(6, 84)
        Me.AgiCheckBox.Name = "AgiCheckBox"
        Me.AgiCheckBox.Size = New System.Drawing.Size(36, 16)
        Me.AgiCheckBox.TabIndex = 3
        Me.AgiCheckBox.Text = "速"
        Me.AgiCheckBox.UseVisualStyleBackColor = True
        '
        'IntCheckBox
        '
        Me.IntCheckBox.AutoSize = True
        Me.IntCheckBox.Location = New System.Drawing.Point(6, 62)
        Me.IntCheckBox.Name = "IntCheckBox"
        Me.IntCheckBox.Size = New System.Drawing.Size(36, 16)
        Me.IntCheckBox.TabIndex = 2
        Me.IntCheckBox.Text = "魔"
        Me.IntCheckBox.UseVisualStyleBackColor = True
        '
        'DexCheckBox
        '
        Me.DexCheckBox.AutoSize = True
        Me.DexCheckBox.Location = New System.Drawing.Point(6, 40)
        Me.DexCheckBox.Name = "DexCheckBox"
        Me.DexCheckBox.Size = New System.Drawing.Size(36, 16)
        Me.DexCheckBox.TabIndex = 1
        Me.DexCheckBox.Text = "技"
        Me.DexCheckBox.UseVisualStyleBackColor = True
        '
        'StrCheckBox
        '
        Me.StrCheckBox.AutoSize = True
        Me.StrCheckBox.Location = New System.Drawing.Point(6, 18)
        Me.StrCheckBox.Name = "StrCheckBox"
        Me.StrCheckBox.Size = New System.Drawing.Size(36, 16)
        Me.StrCheckBox.TabIndex = 0
        Me.StrCheckBox.Text = "力"
        Me.StrCheckBox.UseVisualStyleBackColor = True
        '
        'HpMpGroupBox
        '
        Me.HpMpGroupBox.Controls.Add(Me.TypeMpCheckBox)
        Me.HpMpGroupBox.Controls.Add(Me.TypeBalanceCheckBox)
        Me.HpMpGroupBox.Controls.Add(Me.TypeHpCheckBox)
        Me.HpMpGroupBox.Location = New System.Drawing.Point(6, 102)
        Me.HpMpGroupBox.Name = "HpMpGroupBox"
        Me.HpMpGroupBox.Size = New System.Drawing.Size(84, 130)
        Me.HpMpGroupBox.TabIndex = 32
        Me.HpMpGroupBox.TabStop = False
        Me.HpMpGroupBox.Text = "HP/MP"
        '
        'TypeMpCheckBox
        '
        Me.TypeMpCheckBox.AutoSize = True
        Me.TypeMpCheckBox.Checked = True
        Me.TypeMpCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypeMpCheckBox.Location = New System.Drawing.Point(6, 62)
        Me.TypeMpCheckBox.Name = "TypeMpCheckBox"
        Me.TypeMpCheckBox.Size = New System.Drawing.Size(52, 16)
        Me.TypeMpCheckBox.TabIndex = 2
        Me.TypeMpCheckBox.Text = "MP型"
        Me.TypeMpCheckBox.UseVisualStyleBackColor = True
        '
        'TypeBalanceCheckBox
        '
        Me.TypeBalanceCheckBox.AutoSize = True
        Me.TypeBalanceCheckBox.Checked = True
        Me.TypeBalanceCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypeBalanceCheckBox.Location = New System.Drawing.Point(6, 40)
        Me.TypeBalanceCheckBox.Name = "TypeBalanceCheckBox"
        Me.TypeBalanceCheckBox.Size = New System.Drawing.Size(72, 16)
        Me.TypeBalanceCheckBox.TabIndex = 1
        Me.TypeBalanceCheckBox.Text = "バランス型"
        Me.TypeBalanceCheckBox.UseVisualStyleBackColor = True
        '
        'TypeHpCheckBox
        '
        Me.TypeHpCheckBox.AutoSize = True
        Me.TypeHpCheckBox.Checked = True
        Me.TypeHpCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypeHpCheckBox.Location = New System.Drawing.Point(6, 18)
        Me.TypeHpCheckBox.Name = "TypeHpCheckBox"
        Me.TypeHpCheckBox.Size = New System.Drawing.Size(51, 16)
        Me.TypeHpCheckBox.TabIndex = 0
        Me.TypeHpCheckBox.Text = "HP型"
        Me.TypeHpCheckBox.UseVisualStyleBackColor = True
        '
        'AttackGroupBox
        '
        Me.AttackGroupBox.Controls.Add(Me.AttackRangeLabel)
        Me.AttackGroupBox.Controls.Add(Me.AttackCountLabel)
        Me.AttackGroupBox.Controls.Add(Me.AttackAttributeLabel)
        Me.AttackGroupBox.Controls.Add(Me.AttackRangeComboBox)
        Me.AttackGroupBox.Controls.Add(Me.AttackCountComboBox)
        Me.AttackGroupBox.Controls.Add(Me.AttackAttributeComboBox)
        Me.AttackGroupBox.Location = New System.Drawing.Point(165, 102)
        Me.AttackGroupBox.Name = "AttackGroupBox"
        Me.AttackGroupBox.Size = New System.Drawing.Size(113, 130)
        Me.AttackGroupBox.TabIndex = 31
        Me.AttackGroupBox.TabStop = False
        Me.AttackGroupBox.Text = "通常攻撃"
        '
        'AttackRangeLabel
        '
        Me.AttackRangeLabel.AutoSize = True
        Me.AttackRangeLabel.Location = New System.Drawing.Point(6, 73)
        Me.AttackRangeLabel.Name = "AttackRangeLabel"
        Me.AttackRangeLabel.Size = New System.Drawing.Size(35, 12)
        Me.AttackRangeLabel.TabIndex = 5
        Me.AttackRangeLabel.Text = "範囲："
        '
        'AttackCountLabel
        '
        Me.AttackCountLabel.AutoSize = True
        Me.AttackCountLabel.Location = New System.Drawing.Point(6, 47)
        Me.AttackCountLabel.Name = "AttackCountLabel"
        Me.AttackCountLabel.Size = New System.Drawing.Size(35, 12)
        Me.AttackCountLabel.TabIndex = 4
        Me.AttackCountLabel.Text = "回数："
        '
        'AttackAttributeLabel
        '
        Me.AttackAttributeLabel.AutoSize = True
        Me.AttackAttributeLabel.Location = New System.Drawing.Point(6, 21)
        Me.AttackAttributeLabel.Name = "AttackAttributeLabel"
        Me.AttackAttributeLabel.Size = New System.Drawing.Size(35, 12)
        Me.AttackAttributeLabel.TabIndex = 3
        Me.AttackAttributeLabel.Text = "属性："
        '
        'AttackRangeComboBox
        '
        Me.AttackRangeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AttackRangeComboBox.FormattingEnabled = True
        Me.AttackRangeComboBox.Location = New System.Drawing.Point(47, 70)
        Me.AttackRangeComboBox.Name = "AttackRangeComboBox"
        Me.AttackRangeComboBox.Size = New System.Drawing.Size(60, 20)
        Me.AttackRangeComboBox.TabIndex = 2
        '
        'AttackCountComboBox
        '
        Me.AttackCountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AttackCountComboBox.FormattingEnabled = True
        Me.AttackCountComboBox.Location = New System.Drawing.Point(47, 44)
        Me.AttackCountComboBox.Name = "AttackCountComboBox"
        Me.AttackCountComboBox.Size = New System.Drawing.Size(60, 20)
        Me.AttackCountComboBox.TabIndex = 1
        '
        'AttackAttributeComboBox
        '
        Me.AttackAttributeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AttackAttributeComboBox.FormattingEnabled = True
        Me.AttackAttributeComboBox.Location = New System.Drawing.Point(47, 18)
        Me.AttackAttributeComboBox.Name = "AttackAttributeComboBox"
        Me.AttackAttributeComboBox.Size = New System.Drawing.Size(60, 20)
        Me.AttackAttributeComboBox.TabIndex = 0
        '
        'RaceGroupBox
        '
        Me.RaceGroupBox.Controls.Add(Me.RaceComboBox)
        Me.RaceGroupBox.Controls.Add(Me.RaceLabel)
        Me.RaceGroupBox.Controls.Add(Me.LvToLabel)
        Me.RaceGroupBox.Controls.Add(Me.MaxLvNumericUpDown)
        Me.RaceGroupBox.Controls.Add(Me.MinLvNumericUpDown)
        Me.RaceGroupBox.Controls.Add(Me.LvLabel)
        Me.RaceGroupBox.Location = New System.Drawing.Point(6, 52)
        Me.RaceGroupBox.Name = "RaceGroupBox"
        Me.RaceGroupBox.Size = New System.Drawing.Size(272, 44)
        Me.RaceGroupBox.TabIndex = 30
        Me.RaceGroupBox.TabStop = False
        Me.RaceGroupBox.Text = "種族/Lv"
        '
        'UnitGroupBox
        '
        Me.UnitGroupBox.Controls.Add(Me.ErrorUnitCheckBox)
        Me.UnitGroupBox.Controls.Add(Me.SpecialUnitCheckBox)
        Me.UnitGroupBox.Controls.Add(Me.NormalUnitCheckBox)
        Me.UnitGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.UnitGroupBox.Name = "UnitGroupBox"
        Me.UnitGroupBox.Size = New System.Drawing.Size(272, 40)
        Me.UnitGroupBox.TabIndex = 29
        Me.UnitGroupBox.TabStop = False
        Me.UnitGroupBox.Text = "合体方法"
        '
        'ErrorUnitCheckBox
        '
        Me.ErrorUnitCheckBox.AutoSize = True
        Me.ErrorUnitCheckBox.Checked = True
        Me.ErrorUnitCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ErrorUnitCheckBox.Location = New System.Drawing.Point(162, 18)
        Me.ErrorUnitCheckBox.Name = "ErrorUnitCheckBox"
        Me.ErrorUnitCheckBox.Size = New System.Drawing.Size(75, 16)
        Me.ErrorUnitCheckBox.TabIndex = 2
        Me.ErrorUnitCheckBox.Text = "合体エラー"
        Me.ErrorUnitCheckBox.UseVisualStyleBackColor = True
        '
        'SpecialUnitCheckBox
        '
        Me.SpecialUnitCheckBox.AutoSize = True
        Me.SpecialUnitCheckBox.Checked = True
        Me.SpecialUnitCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SpecialUnitCheckBox.Location = New System.Drawing.Point(84, 18)
        Me.SpecialUnitCheckBox.Name = "SpecialUnitCheckBox"
        Me.SpecialUnitCheckBox.Size = New System.Drawing.Size(72, 16)
        Me.SpecialUnitCheckBox.TabIndex = 1
        Me.SpecialUnitCheckBox.Text = "特殊合体"
        Me.SpecialUnitCheckBox.UseVisualStyleBackColor = True
        '
        'NormalUnitCheckBox
        '
        Me.NormalUnitCheckBox.AutoSize = True
        Me.NormalUnitCheckBox.Checked = True
        Me.NormalUnitCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NormalUnitCheckBox.Location = New System.Drawing.Point(6, 18)
        Me.NormalUnitCheckBox.Name = "NormalUnitCheckBox"
        Me.NormalUnitCheckBox.Size = New System.Drawing.Size(72, 16)
        Me.NormalUnitCheckBox.TabIndex = 0
        Me.NormalUnitCheckBox.Text = "通常合体"
        Me.NormalUnitCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ResAttributeGroupBox)
        Me.TabPage2.Controls.Add(Me.ResStatusGroupBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(284, 238)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "相性"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Skill4DefaultCheckBox)
        Me.TabPage3.Controls.Add(Me.Skill4NameComboBox)
        Me.TabPage3.Controls.Add(Me.Skill4TypeComboBox)
        Me.TabPage3.Controls.Add(Me.Skill3TypeComboBox)
        Me.TabPage3.Controls.Add(Me.Skill3NameComboBox)
        Me.TabPage3.Controls.Add(Me.Skill3DefaultCheckBox)
        Me.TabPage3.Controls.Add(Me.SkillGroupBox)
        Me.TabPage3.Controls.Add(Me.Skill2DefaultCheckBox)
        Me.TabPage3.Controls.Add(Me.Skill2NameComboBox)
        Me.TabPage3.Controls.Add(Me.Skill2TypeComboBox)
        Me.TabPage3.Controls.Add(Me.Skill1TypeComboBox)
        Me.TabPage3.Controls.Add(Me.Skill1NameComboBox)
        Me.TabPage3.Controls.Add(Me.Skill1DefaultCheckBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(284, 238)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "スキル"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Skill4DefaultCheckBox
        '
        Me.Skill4DefaultCheckBox.AutoSize = True
        Me.Skill4DefaultCheckBox.Location = New System.Drawing.Point(236, 132)
        Me.Skill4DefaultCheckBox.Name = "Skill4DefaultCheckBox"
        Me.Skill4DefaultCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.Skill4DefaultCheckBox.TabIndex = 14
        Me.Skill4DefaultCheckBox.Text = "初期"
        Me.Skill4DefaultCheckBox.UseVisualStyleBackColor = True
        '
        'Skill4NameComboBox
        '
        Me.Skill4NameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill4NameComboBox.Enabled = False
        Me.Skill4NameComboBox.FormattingEnabled = True
        Me.Skill4NameComboBox.Location = New System.Drawing.Point(125, 130)
        Me.Skill4NameComboBox.Name = "Skill4NameComboBox"
        Me.Skill4NameComboBox.Size = New System.Drawing.Size(105, 20)
        Me.Skill4NameComboBox.TabIndex = 13
        '
        'Skill4TypeComboBox
        '
        Me.Skill4TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill4TypeComboBox.FormattingEnabled = True
        Me.Skill4TypeComboBox.Location = New System.Drawing.Point(3, 130)
        Me.Skill4TypeComboBox.Name = "Skill4TypeComboBox"
        Me.Skill4TypeComboBox.Size = New System.Drawing.Size(116, 20)
        Me.Skill4TypeComboBox.TabIndex = 12
        '
        'Skill3TypeComboBox
        '
        Me.Skill3TypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill3TypeComboBox.FormattingEnabled = True
        Me.Skill3TypeComboBox.Location = New System.Drawing.Point(3, 104)
        Me.Skill3TypeComboBox.Name = "Skill3TypeComboBox"
        Me.Skill3TypeComboBox.Size = New System.Drawing.Size(116, 20)
        Me.Skill3TypeComboBox.TabIndex = 9
        '
        'Skill3NameComboBox
        '
        Me.Skill3NameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Skill3NameComboBox.Enabled = False
        Me.Skill3NameComboBox.FormattingEnabled = True
        Me.Skill3NameComboBox.Location = New System.Drawing.Point(125, 104)
        Me.Skill3NameComboBox.Name = "Skill3NameComboBox"
        Me.Skill3NameComboBox.Size = New System.Drawing.Size(105, 20)
        Me.Skill3NameComboBox.TabIndex = 10
        '
        'Skill3DefaultCheckBox
        '
        Me.Skill3DefaultCheckBox.AutoSize = True
        Me.Skill3DefaultCheckBox.Location = New System.Drawing.Point(236, 106)
        Me.Skill3DefaultCheckBox.Name = "Skill3DefaultCheckBox"
        Me.Skill3DefaultCheckBox.Size = New System.Drawing.Size(48, 16)
        Me.Skill3DefaultCheckBox.TabIndex = 11
        Me.Skill3DefaultCheckBox.Text = "初期"
        Me.Skill3DefaultCheckBox.UseVisualStyleBackColor = True
        '
        'SkillGroupBox
        '
        Me.SkillGroupBox.Controls.Add(Me.SkillAndRadioButton)
        Me.SkillGroupBox.Controls.Add(Me.SkillOrRadioButton)
        Me.SkillGroupBox.Location = New System.Drawing.Point(3, 6)
        Me.SkillGroupBox.Name = "SkillGroupBox"
        Me.SkillGroupBox.Size = New System.Drawing.Size(278, 40)
        Me.SkillGroupBox.TabIndex = 8
        Me.SkillGroupBox.TabStop = False
        Me.SkillGroupBox.Text = "検索方法"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.AllUncheckButton)
        Me.TabPage4.Controls.Add(Me.AllCheckButton)
        Me.TabPage4.Controls.Add(Me.LockedCheckedListBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(284, 238)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "合体制限"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'AllUncheckButton
        '
        Me.AllUncheckButton.Location = New System.Drawing.Point(203, 209)
        Me.AllUncheckButton.Name = "AllUncheckButton"
        Me.AllUncheckButton.Size = New System.Drawing.Size(75, 23)
        Me.AllUncheckButton.TabIndex = 2
        Me.AllUncheckButton.Text = "すべて解除"
        Me.AllUncheckButton.UseVisualStyleBackColor = True
        '
        'AllCheckButton
        '
        Me.AllCheckButton.Location = New System.Drawing.Point(122, 209)
        Me.AllCheckButton.Name = "AllCheckButton"
        Me.AllCheckButton.Size = New System.Drawing.Size(75, 23)
        Me.AllCheckButton.TabIndex = 1
        Me.AllCheckButton.Text = "すべて選択"
        Me.AllCheckButton.UseVisualStyleBackColor = True
        '
        'LockedCheckedListBox
        '
        Me.LockedCheckedListBox.CheckOnClick = True
        Me.LockedCheckedListBox.DisplayMember = "Name"
        Me.LockedCheckedListBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LockedCheckedListBox.FormattingEnabled = True
        Me.LockedCheckedListBox.Location = New System.Drawing.Point(6, 6)
        Me.LockedCheckedListBox.Name = "LockedCheckedListBox"
        Me.LockedCheckedListBox.Size = New System.Drawing.Size(272, 200)
        Me.LockedCheckedListBox.TabIndex = 0
        '
        'SearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 305)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.SearchButton)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "SearchFormLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = My.MySettings.Default.SearchFormLocation
        Me.Name = "SearchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "検索オプション"
        CType(Me.MinLvNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxLvNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResAttributeGroupBox.ResumeLayout(False)
        Me.ResAttributeGroupBox.PerformLayout()
        Me.ResStatusGroupBox.ResumeLayout(False)
        Me.ResStatusGroupBox.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ParameterGroupBox.ResumeLayout(False)
        Me.ParameterGroupBox.PerformLayout()
        Me.HpMpGroupBox.ResumeLayout(False)
        Me.HpMpGroupBox.PerformLayout()
        Me.AttackGroupBox.ResumeLayout(False)
        Me.AttackGroupBox.PerformLayout()
        Me.RaceGroupBox.ResumeLayout(False)
        Me.RaceGroupBox.PerformLayout()
        Me.UnitGroupBox.ResumeLayout(False)
        Me.UnitGroupBox.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.SkillGroupBox.ResumeLayout(False)
        Me.SkillGroupBox.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RaceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents MinLvNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MaxLvNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ResAttributeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ResPhysicComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResPhysicCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResPhysicLabel As System.Windows.Forms.Label
    Friend WithEvents ResGrudgeLabel As System.Windows.Forms.Label
    Friend WithEvents ResGrudgeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResGrudgeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResHolyLabel As System.Windows.Forms.Label
    Friend WithEvents ResHolyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResHolyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResImpactLabel As System.Windows.Forms.Label
    Friend WithEvents ResImpactCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResImpactComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResElectricLabel As System.Windows.Forms.Label
    Friend WithEvents ResElectricCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResElectricComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResIceLabel As System.Windows.Forms.Label
    Friend WithEvents ResIceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResIceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResFireLabel As System.Windows.Forms.Label
    Friend WithEvents ResFireCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResFireComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResGunLabel As System.Windows.Forms.Label
    Friend WithEvents ResGunCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResGunComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ResStatusGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ResColdLabel As System.Windows.Forms.Label
    Friend WithEvents ResColdCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResColdComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResBindLabel As System.Windows.Forms.Label
    Friend WithEvents ResBindCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResBindComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResSleepLabel As System.Windows.Forms.Label
    Friend WithEvents ResSleepCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResSleepComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResPanicLabel As System.Windows.Forms.Label
    Friend WithEvents ResPanicCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResPanicComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ResPoisonLabel As System.Windows.Forms.Label
    Friend WithEvents ResPoisonCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResPoisonComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RaceLabel As System.Windows.Forms.Label
    Friend WithEvents LvLabel As System.Windows.Forms.Label
    Friend WithEvents LvToLabel As System.Windows.Forms.Label
    Friend WithEvents Skill1NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill1TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill1DefaultCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SkillOrRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SkillAndRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Skill2DefaultCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Skill2NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill2TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SkillGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents UnitGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorUnitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SpecialUnitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NormalUnitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents LockedCheckedListBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents Skill4DefaultCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Skill4NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill4TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill3TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill3NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Skill3DefaultCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AllUncheckButton As System.Windows.Forms.Button
    Friend WithEvents AllCheckButton As System.Windows.Forms.Button
    Friend WithEvents RaceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AttackGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AttackRangeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AttackCountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AttackAttributeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HpMpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TypeMpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TypeBalanceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TypeHpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ParameterGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LucCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AgiCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IntCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DexCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StrCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AttackRangeLabel As System.Windows.Forms.Label
    Friend WithEvents AttackCountLabel As System.Windows.Forms.Label
    Friend WithEvents AttackAttributeLabel As System.Windows.Forms.Label
End Class
