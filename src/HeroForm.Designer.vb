<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HeroForm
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.NameComboBox = New System.Windows.Forms.ComboBox
        Me.RangeToLabel = New System.Windows.Forms.Label
        Me.MinRangeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.MaxRangeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.RangeLabel = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SkillA1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SkillA2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SkillA3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SkillA4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DevilsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainDataSet = New DDS4DB.DDS4DataSet
        Me.SearchGroupBox = New System.Windows.Forms.GroupBox
        Me.NoiseLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.NoiseNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.AllowLearningCheckBox = New System.Windows.Forms.CheckBox
        Me.SettingGroupBox = New System.Windows.Forms.GroupBox
        Me.IsPrivateCheckBox = New System.Windows.Forms.CheckBox
        Me.IsSpecialCheckBox = New System.Windows.Forms.CheckBox
        Me.SearchButton = New System.Windows.Forms.Button
        CType(Me.MinRangeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxRangeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevilsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchGroupBox.SuspendLayout()
        CType(Me.NoiseNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameComboBox
        '
        Me.NameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NameComboBox.FormattingEnabled = True
        Me.NameComboBox.Location = New System.Drawing.Point(47, 18)
        Me.NameComboBox.Name = "NameComboBox"
        Me.NameComboBox.Size = New System.Drawing.Size(100, 20)
        Me.NameComboBox.TabIndex = 0
        '
        'RangeToLabel
        '
        Me.RangeToLabel.AutoSize = True
        Me.RangeToLabel.Location = New System.Drawing.Point(264, 23)
        Me.RangeToLabel.Name = "RangeToLabel"
        Me.RangeToLabel.Size = New System.Drawing.Size(17, 12)
        Me.RangeToLabel.TabIndex = 32
        Me.RangeToLabel.Text = "～"
        '
        'MinRangeNumericUpDown
        '
        Me.MinRangeNumericUpDown.Location = New System.Drawing.Point(222, 19)
        Me.MinRangeNumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MinRangeNumericUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.MinRangeNumericUpDown.Name = "MinRangeNumericUpDown"
        Me.MinRangeNumericUpDown.Size = New System.Drawing.Size(40, 19)
        Me.MinRangeNumericUpDown.TabIndex = 29
        Me.MinRangeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MinRangeNumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, -2147483648})
        '
        'MaxRangeNumericUpDown
        '
        Me.MaxRangeNumericUpDown.Location = New System.Drawing.Point(281, 19)
        Me.MaxRangeNumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MaxRangeNumericUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.MaxRangeNumericUpDown.Name = "MaxRangeNumericUpDown"
        Me.MaxRangeNumericUpDown.Size = New System.Drawing.Size(40, 19)
        Me.MaxRangeNumericUpDown.TabIndex = 30
        Me.MaxRangeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MaxRangeNumericUpDown.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RangeLabel
        '
        Me.RangeLabel.AutoSize = True
        Me.RangeLabel.Location = New System.Drawing.Point(159, 23)
        Me.RangeLabel.Name = "RangeLabel"
        Me.RangeLabel.Size = New System.Drawing.Size(57, 12)
        Me.RangeLabel.TabIndex = 31
        Me.RangeLabel.Text = "Lvの範囲："
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.RaceDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.LvDataGridViewTextBoxColumn, Me.SkillA1, Me.SkillA2, Me.SkillA3, Me.SkillA4})
        Me.DataGridView1.DataSource = Me.DevilsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 131)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(568, 327)
        Me.DataGridView1.TabIndex = 34
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 22
        '
        'RaceDataGridViewTextBoxColumn
        '
        Me.RaceDataGridViewTextBoxColumn.DataPropertyName = "Race"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RaceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.RaceDataGridViewTextBoxColumn.HeaderText = "種族"
        Me.RaceDataGridViewTextBoxColumn.Name = "RaceDataGridViewTextBoxColumn"
        Me.RaceDataGridViewTextBoxColumn.ReadOnly = True
        Me.RaceDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RaceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RaceDataGridViewTextBoxColumn.Width = 42
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.NameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.NameDataGridViewTextBoxColumn.HeaderText = "名前"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NameDataGridViewTextBoxColumn.Width = 83
        '
        'LvDataGridViewTextBoxColumn
        '
        Me.LvDataGridViewTextBoxColumn.DataPropertyName = "Lv"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.LvDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.LvDataGridViewTextBoxColumn.HeaderText = "Lv"
        Me.LvDataGridViewTextBoxColumn.Name = "LvDataGridViewTextBoxColumn"
        Me.LvDataGridViewTextBoxColumn.ReadOnly = True
        Me.LvDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LvDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LvDataGridViewTextBoxColumn.Width = 23
        '
        'SkillA1
        '
        Me.SkillA1.DataPropertyName = "SkillA1"
        Me.SkillA1.HeaderText = "初期スキル"
        Me.SkillA1.Name = "SkillA1"
        Me.SkillA1.ReadOnly = True
        Me.SkillA1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SkillA1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SkillA2
        '
        Me.SkillA2.DataPropertyName = "SkillA2"
        Me.SkillA2.HeaderText = "初期スキル"
        Me.SkillA2.Name = "SkillA2"
        Me.SkillA2.ReadOnly = True
        Me.SkillA2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SkillA2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SkillA3
        '
        Me.SkillA3.DataPropertyName = "SkillA3"
        Me.SkillA3.HeaderText = "初期スキル"
        Me.SkillA3.Name = "SkillA3"
        Me.SkillA3.ReadOnly = True
        Me.SkillA3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SkillA3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SkillA4
        '
        Me.SkillA4.DataPropertyName = "SkillA4"
        Me.SkillA4.HeaderText = "初期スキル"
        Me.SkillA4.Name = "SkillA4"
        Me.SkillA4.ReadOnly = True
        Me.SkillA4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SkillA4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DevilsBindingSource
        '
        Me.DevilsBindingSource.AllowNew = False
        Me.DevilsBindingSource.DataMember = "Devils"
        Me.DevilsBindingSource.DataSource = Me.MainDataSet
        Me.DevilsBindingSource.Filter = "ID = -1"
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "DDS4DataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SearchGroupBox
        '
        Me.SearchGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchGroupBox.Controls.Add(Me.NoiseLabel)
        Me.SearchGroupBox.Controls.Add(Me.NameLabel)
        Me.SearchGroupBox.Controls.Add(Me.NoiseNumericUpDown)
        Me.SearchGroupBox.Controls.Add(Me.AllowLearningCheckBox)
        Me.SearchGroupBox.Controls.Add(Me.NameComboBox)
        Me.SearchGroupBox.Controls.Add(Me.MaxRangeNumericUpDown)
        Me.SearchGroupBox.Controls.Add(Me.RangeLabel)
        Me.SearchGroupBox.Controls.Add(Me.MinRangeNumericUpDown)
        Me.SearchGroupBox.Controls.Add(Me.RangeToLabel)
        Me.SearchGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.SearchGroupBox.Name = "SearchGroupBox"
        Me.SearchGroupBox.Size = New System.Drawing.Size(568, 44)
        Me.SearchGroupBox.TabIndex = 37
        Me.SearchGroupBox.TabStop = False
        Me.SearchGroupBox.Text = "検索オプション"
        '
        'NoiseLabel
        '
        Me.NoiseLabel.AutoSize = True
        Me.NoiseLabel.Location = New System.Drawing.Point(333, 22)
        Me.NoiseLabel.Name = "NoiseLabel"
        Me.NoiseLabel.Size = New System.Drawing.Size(79, 12)
        Me.NoiseLabel.TabIndex = 37
        Me.NoiseLabel.Text = "ノイズスキル数："
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(6, 22)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(35, 12)
        Me.NameLabel.TabIndex = 36
        Me.NameLabel.Text = "英傑："
        '
        'NoiseNumericUpDown
        '
        Me.NoiseNumericUpDown.Location = New System.Drawing.Point(418, 19)
        Me.NoiseNumericUpDown.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NoiseNumericUpDown.Name = "NoiseNumericUpDown"
        Me.NoiseNumericUpDown.Size = New System.Drawing.Size(30, 19)
        Me.NoiseNumericUpDown.TabIndex = 35
        Me.NoiseNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AllowLearningCheckBox
        '
        Me.AllowLearningCheckBox.AutoSize = True
        Me.AllowLearningCheckBox.Location = New System.Drawing.Point(454, 21)
        Me.AllowLearningCheckBox.Name = "AllowLearningCheckBox"
        Me.AllowLearningCheckBox.Size = New System.Drawing.Size(110, 16)
        Me.AllowLearningCheckBox.TabIndex = 34
        Me.AllowLearningCheckBox.Text = "習得スキルも許容"
        Me.AllowLearningCheckBox.UseVisualStyleBackColor = True
        '
        'SettingGroupBox
        '
        Me.SettingGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SettingGroupBox.Controls.Add(Me.IsPrivateCheckBox)
        Me.SettingGroupBox.Controls.Add(Me.IsSpecialCheckBox)
        Me.SettingGroupBox.Location = New System.Drawing.Point(6, 56)
        Me.SettingGroupBox.Name = "SettingGroupBox"
        Me.SettingGroupBox.Size = New System.Drawing.Size(568, 40)
        Me.SettingGroupBox.TabIndex = 38
        Me.SettingGroupBox.TabStop = False
        Me.SettingGroupBox.Text = "不明要素"
        '
        'IsPrivateCheckBox
        '
        Me.IsPrivateCheckBox.AutoSize = True
        Me.IsPrivateCheckBox.Checked = True
        Me.IsPrivateCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IsPrivateCheckBox.Location = New System.Drawing.Point(207, 18)
        Me.IsPrivateCheckBox.Name = "IsPrivateCheckBox"
        Me.IsPrivateCheckBox.Size = New System.Drawing.Size(235, 16)
        Me.IsPrivateCheckBox.TabIndex = 1
        Me.IsPrivateCheckBox.Text = "合体予定悪魔の継承制限スキルを継承する"
        Me.IsPrivateCheckBox.UseVisualStyleBackColor = True
        '
        'IsSpecialCheckBox
        '
        Me.IsSpecialCheckBox.AutoSize = True
        Me.IsSpecialCheckBox.Location = New System.Drawing.Point(6, 18)
        Me.IsSpecialCheckBox.Name = "IsSpecialCheckBox"
        Me.IsSpecialCheckBox.Size = New System.Drawing.Size(195, 16)
        Me.IsSpecialCheckBox.TabIndex = 0
        Me.IsSpecialCheckBox.Text = "特殊合体でも合体エラーが発生する"
        Me.IsSpecialCheckBox.UseVisualStyleBackColor = True
        '
        'SearchButton
        '
        Me.SearchButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchButton.Location = New System.Drawing.Point(508, 102)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(60, 23)
        Me.SearchButton.TabIndex = 38
        Me.SearchButton.Text = "検索"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'HeroForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 464)
        Me.ControlBox = False
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.SettingGroupBox)
        Me.Controls.Add(Me.SearchGroupBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MinimumSize = New System.Drawing.Size(596, 480)
        Me.Name = "HeroForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "英傑素体検索"
        CType(Me.MinRangeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxRangeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevilsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchGroupBox.ResumeLayout(False)
        Me.SearchGroupBox.PerformLayout()
        CType(Me.NoiseNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingGroupBox.ResumeLayout(False)
        Me.SettingGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MainDataSet As DDS4DB.DDS4DataSet
    Friend WithEvents RangeToLabel As System.Windows.Forms.Label
    Friend WithEvents MinRangeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MaxRangeNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents DevilsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RaceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkillA1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkillA2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkillA3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkillA4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SearchGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SettingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AllowLearningCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NoiseNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NoiseLabel As System.Windows.Forms.Label
    Friend WithEvents IsSpecialCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IsPrivateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button

End Class
