Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MainFormStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.MainFormMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewRaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewLvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHPMPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewParameterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewResAttributeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewResStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewAttackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeDevilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeHeroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCQuest1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCQuest2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCQuest3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCQuest4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCQuest5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DLCItem1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCItem2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCItem3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCItem4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCItem5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DLCSpecial1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCSpecial2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DLCSpecial3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkillHolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikiChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikiPluginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikiErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpAboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainDataSet = New DDS4DB.DDS4DataSet()
        Me.WikiHpMpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainFormMenuStrip.SuspendLayout()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainFormStatusStrip
        '
        Me.MainFormStatusStrip.Location = New System.Drawing.Point(0, 540)
        Me.MainFormStatusStrip.Name = "MainFormStatusStrip"
        Me.MainFormStatusStrip.Size = New System.Drawing.Size(784, 22)
        Me.MainFormStatusStrip.TabIndex = 1
        Me.MainFormStatusStrip.Text = "StatusStrip1"
        '
        'MainFormMenuStrip
        '
        Me.MainFormMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ModeToolStripMenuItem, Me.DLCToolStripMenuItem, Me.WikiToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MainFormMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainFormMenuStrip.Name = "MainFormMenuStrip"
        Me.MainFormMenuStrip.Size = New System.Drawing.Size(784, 26)
        Me.MainFormMenuStrip.TabIndex = 2
        Me.MainFormMenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileReloadToolStripMenuItem, Me.ToolStripSeparator3, Me.FileExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.FileToolStripMenuItem.Text = "ファイル(&F)"
        '
        'FileReloadToolStripMenuItem
        '
        Me.FileReloadToolStripMenuItem.Enabled = False
        Me.FileReloadToolStripMenuItem.Name = "FileReloadToolStripMenuItem"
        Me.FileReloadToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.FileReloadToolStripMenuItem.Text = "データベース再読み込み(&R)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(223, 6)
        '
        'FileExitToolStripMenuItem
        '
        Me.FileExitToolStripMenuItem.Name = "FileExitToolStripMenuItem"
        Me.FileExitToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.FileExitToolStripMenuItem.Text = "終了(&X)"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewRaceToolStripMenuItem, Me.ViewNameToolStripMenuItem, Me.ViewLvToolStripMenuItem, Me.ViewHPMPToolStripMenuItem, Me.ViewParameterToolStripMenuItem, Me.ViewResAttributeToolStripMenuItem, Me.ViewResStatusToolStripMenuItem, Me.ViewAttackToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(62, 22)
        Me.ViewToolStripMenuItem.Text = "表示(&V)"
        '
        'ViewRaceToolStripMenuItem
        '
        Me.ViewRaceToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilRace
        Me.ViewRaceToolStripMenuItem.CheckOnClick = True
        Me.ViewRaceToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewRaceToolStripMenuItem.Name = "ViewRaceToolStripMenuItem"
        Me.ViewRaceToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewRaceToolStripMenuItem.Text = "種族"
        '
        'ViewNameToolStripMenuItem
        '
        Me.ViewNameToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilName
        Me.ViewNameToolStripMenuItem.CheckOnClick = True
        Me.ViewNameToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewNameToolStripMenuItem.Enabled = False
        Me.ViewNameToolStripMenuItem.Name = "ViewNameToolStripMenuItem"
        Me.ViewNameToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewNameToolStripMenuItem.Text = "名前"
        '
        'ViewLvToolStripMenuItem
        '
        Me.ViewLvToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilLv
        Me.ViewLvToolStripMenuItem.CheckOnClick = True
        Me.ViewLvToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewLvToolStripMenuItem.Name = "ViewLvToolStripMenuItem"
        Me.ViewLvToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewLvToolStripMenuItem.Text = "Lv"
        '
        'ViewHPMPToolStripMenuItem
        '
        Me.ViewHPMPToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilHPMP
        Me.ViewHPMPToolStripMenuItem.CheckOnClick = True
        Me.ViewHPMPToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewHPMPToolStripMenuItem.Name = "ViewHPMPToolStripMenuItem"
        Me.ViewHPMPToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewHPMPToolStripMenuItem.Text = "HP/MP"
        '
        'ViewParameterToolStripMenuItem
        '
        Me.ViewParameterToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilParameter
        Me.ViewParameterToolStripMenuItem.CheckOnClick = True
        Me.ViewParameterToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewParameterToolStripMenuItem.Name = "ViewParameterToolStripMenuItem"
        Me.ViewParameterToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewParameterToolStripMenuItem.Text = "パラメータ"
        '
        'ViewResAttributeToolStripMenuItem
        '
        Me.ViewResAttributeToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilResAttribute
        Me.ViewResAttributeToolStripMenuItem.CheckOnClick = True
        Me.ViewResAttributeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewResAttributeToolStripMenuItem.Name = "ViewResAttributeToolStripMenuItem"
        Me.ViewResAttributeToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewResAttributeToolStripMenuItem.Text = "属性相性"
        '
        'ViewResStatusToolStripMenuItem
        '
        Me.ViewResStatusToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilResStatus
        Me.ViewResStatusToolStripMenuItem.CheckOnClick = True
        Me.ViewResStatusToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewResStatusToolStripMenuItem.Name = "ViewResStatusToolStripMenuItem"
        Me.ViewResStatusToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewResStatusToolStripMenuItem.Text = "状態異常相性"
        '
        'ViewAttackToolStripMenuItem
        '
        Me.ViewAttackToolStripMenuItem.Checked = My.MySettings.Default.ShowDevilAttack
        Me.ViewAttackToolStripMenuItem.CheckOnClick = True
        Me.ViewAttackToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ViewAttackToolStripMenuItem.Name = "ViewAttackToolStripMenuItem"
        Me.ViewAttackToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ViewAttackToolStripMenuItem.Text = "通常攻撃"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModeDevilsToolStripMenuItem, Me.ModeHeroToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(76, 22)
        Me.ModeToolStripMenuItem.Text = "モード(&M)"
        '
        'ModeDevilsToolStripMenuItem
        '
        Me.ModeDevilsToolStripMenuItem.CheckOnClick = True
        Me.ModeDevilsToolStripMenuItem.Name = "ModeDevilsToolStripMenuItem"
        Me.ModeDevilsToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ModeDevilsToolStripMenuItem.Text = "悪魔全書"
        '
        'ModeHeroToolStripMenuItem
        '
        Me.ModeHeroToolStripMenuItem.CheckOnClick = True
        Me.ModeHeroToolStripMenuItem.Name = "ModeHeroToolStripMenuItem"
        Me.ModeHeroToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ModeHeroToolStripMenuItem.Text = "英傑素体"
        '
        'DLCToolStripMenuItem
        '
        Me.DLCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DLCQuest1ToolStripMenuItem, Me.DLCQuest2ToolStripMenuItem, Me.DLCQuest3ToolStripMenuItem, Me.DLCQuest4ToolStripMenuItem, Me.DLCQuest5ToolStripMenuItem, Me.ToolStripSeparator1, Me.DLCItem1ToolStripMenuItem, Me.DLCItem2ToolStripMenuItem, Me.DLCItem3ToolStripMenuItem, Me.DLCItem4ToolStripMenuItem, Me.DLCItem5ToolStripMenuItem, Me.ToolStripSeparator2, Me.DLCSpecial1ToolStripMenuItem, Me.DLCSpecial2ToolStripMenuItem, Me.DLCSpecial3ToolStripMenuItem})
        Me.DLCToolStripMenuItem.Name = "DLCToolStripMenuItem"
        Me.DLCToolStripMenuItem.Size = New System.Drawing.Size(63, 22)
        Me.DLCToolStripMenuItem.Text = "DLC(&D)"
        Me.DLCToolStripMenuItem.Visible = False
        '
        'DLCQuest1ToolStripMenuItem
        '
        Me.DLCQuest1ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCQuest1
        Me.DLCQuest1ToolStripMenuItem.CheckOnClick = True
        Me.DLCQuest1ToolStripMenuItem.Name = "DLCQuest1ToolStripMenuItem"
        Me.DLCQuest1ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCQuest1ToolStripMenuItem.Text = "地獄の沙汰もレベル次第"
        '
        'DLCQuest2ToolStripMenuItem
        '
        Me.DLCQuest2ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCQuest2
        Me.DLCQuest2ToolStripMenuItem.CheckOnClick = True
        Me.DLCQuest2ToolStripMenuItem.Name = "DLCQuest2ToolStripMenuItem"
        Me.DLCQuest2ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCQuest2ToolStripMenuItem.Text = "地獄の沙汰もマッカ次第"
        '
        'DLCQuest3ToolStripMenuItem
        '
        Me.DLCQuest3ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCQuest3
        Me.DLCQuest3ToolStripMenuItem.CheckOnClick = True
        Me.DLCQuest3ToolStripMenuItem.Name = "DLCQuest3ToolStripMenuItem"
        Me.DLCQuest3ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCQuest3ToolStripMenuItem.Text = "地獄の沙汰もアプリ次第"
        '
        'DLCQuest4ToolStripMenuItem
        '
        Me.DLCQuest4ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCQuest4
        Me.DLCQuest4ToolStripMenuItem.CheckOnClick = True
        Me.DLCQuest4ToolStripMenuItem.Name = "DLCQuest4ToolStripMenuItem"
        Me.DLCQuest4ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCQuest4ToolStripMenuItem.Text = "大天使の羽を折れ1"
        '
        'DLCQuest5ToolStripMenuItem
        '
        Me.DLCQuest5ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCQuest5
        Me.DLCQuest5ToolStripMenuItem.CheckOnClick = True
        Me.DLCQuest5ToolStripMenuItem.Name = "DLCQuest5ToolStripMenuItem"
        Me.DLCQuest5ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCQuest5ToolStripMenuItem.Text = "大天使の羽を折れ2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(205, 6)
        '
        'DLCItem1ToolStripMenuItem
        '
        Me.DLCItem1ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCItem1
        Me.DLCItem1ToolStripMenuItem.CheckOnClick = True
        Me.DLCItem1ToolStripMenuItem.Enabled = False
        Me.DLCItem1ToolStripMenuItem.Name = "DLCItem1ToolStripMenuItem"
        Me.DLCItem1ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCItem1ToolStripMenuItem.Text = "頭部変更パック"
        '
        'DLCItem2ToolStripMenuItem
        '
        Me.DLCItem2ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCItem2
        Me.DLCItem2ToolStripMenuItem.CheckOnClick = True
        Me.DLCItem2ToolStripMenuItem.Enabled = False
        Me.DLCItem2ToolStripMenuItem.Name = "DLCItem2ToolStripMenuItem"
        Me.DLCItem2ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCItem2ToolStripMenuItem.Text = "サムライ別注装備パック"
        '
        'DLCItem3ToolStripMenuItem
        '
        Me.DLCItem3ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCItem3
        Me.DLCItem3ToolStripMenuItem.CheckOnClick = True
        Me.DLCItem3ToolStripMenuItem.Enabled = False
        Me.DLCItem3ToolStripMenuItem.Name = "DLCItem3ToolStripMenuItem"
        Me.DLCItem3ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCItem3ToolStripMenuItem.Text = "自らを由とする装備品"
        '
        'DLCItem4ToolStripMenuItem
        '
        Me.DLCItem4ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCItem4
        Me.DLCItem4ToolStripMenuItem.CheckOnClick = True
        Me.DLCItem4ToolStripMenuItem.Enabled = False
        Me.DLCItem4ToolStripMenuItem.Name = "DLCItem4ToolStripMenuItem"
        Me.DLCItem4ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCItem4ToolStripMenuItem.Text = "破壊魔王の装備品"
        '
        'DLCItem5ToolStripMenuItem
        '
        Me.DLCItem5ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCItem5
        Me.DLCItem5ToolStripMenuItem.CheckOnClick = True
        Me.DLCItem5ToolStripMenuItem.Enabled = False
        Me.DLCItem5ToolStripMenuItem.Name = "DLCItem5ToolStripMenuItem"
        Me.DLCItem5ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCItem5ToolStripMenuItem.Text = "蛇の鱗の装備品"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(205, 6)
        '
        'DLCSpecial1ToolStripMenuItem
        '
        Me.DLCSpecial1ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCSpecial1
        Me.DLCSpecial1ToolStripMenuItem.CheckOnClick = True
        Me.DLCSpecial1ToolStripMenuItem.Enabled = False
        Me.DLCSpecial1ToolStripMenuItem.Name = "DLCSpecial1ToolStripMenuItem"
        Me.DLCSpecial1ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCSpecial1ToolStripMenuItem.Text = "法の衣"
        '
        'DLCSpecial2ToolStripMenuItem
        '
        Me.DLCSpecial2ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCSpecial2
        Me.DLCSpecial2ToolStripMenuItem.CheckOnClick = True
        Me.DLCSpecial2ToolStripMenuItem.Enabled = False
        Me.DLCSpecial2ToolStripMenuItem.Name = "DLCSpecial2ToolStripMenuItem"
        Me.DLCSpecial2ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCSpecial2ToolStripMenuItem.Text = "タウの衣"
        '
        'DLCSpecial3ToolStripMenuItem
        '
        Me.DLCSpecial3ToolStripMenuItem.Checked = My.MySettings.Default.UnlockedDLCSpecial3
        Me.DLCSpecial3ToolStripMenuItem.CheckOnClick = True
        Me.DLCSpecial3ToolStripMenuItem.Enabled = False
        Me.DLCSpecial3ToolStripMenuItem.Name = "DLCSpecial3ToolStripMenuItem"
        Me.DLCSpecial3ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DLCSpecial3ToolStripMenuItem.Text = "プラチナの上衣"
        '
        'WikiToolStripMenuItem
        '
        Me.WikiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SkillHolderToolStripMenuItem, Me.WikiChangeToolStripMenuItem, Me.WikiPluginToolStripMenuItem, Me.WikiErrorToolStripMenuItem, Me.WikiHpMpToolStripMenuItem})
        Me.WikiToolStripMenuItem.Name = "WikiToolStripMenuItem"
        Me.WikiToolStripMenuItem.Size = New System.Drawing.Size(67, 22)
        Me.WikiToolStripMenuItem.Text = "Wiki(&W)"
        '
        'SkillHolderToolStripMenuItem
        '
        Me.SkillHolderToolStripMenuItem.Name = "SkillHolderToolStripMenuItem"
        Me.SkillHolderToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SkillHolderToolStripMenuItem.Text = "スキル所持悪魔"
        '
        'WikiChangeToolStripMenuItem
        '
        Me.WikiChangeToolStripMenuItem.Name = "WikiChangeToolStripMenuItem"
        Me.WikiChangeToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.WikiChangeToolStripMenuItem.Text = "スキル変異"
        '
        'WikiPluginToolStripMenuItem
        '
        Me.WikiPluginToolStripMenuItem.Name = "WikiPluginToolStripMenuItem"
        Me.WikiPluginToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.WikiPluginToolStripMenuItem.Text = "即戦力プラグイン"
        '
        'WikiErrorToolStripMenuItem
        '
        Me.WikiErrorToolStripMenuItem.Name = "WikiErrorToolStripMenuItem"
        Me.WikiErrorToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.WikiErrorToolStripMenuItem.Text = "合体エラー"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpAboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.HelpToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'HelpAboutToolStripMenuItem
        '
        Me.HelpAboutToolStripMenuItem.Name = "HelpAboutToolStripMenuItem"
        Me.HelpAboutToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.HelpAboutToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WikiHpMpToolStripMenuItem
        '
        Me.WikiHpMpToolStripMenuItem.Name = "WikiHpMpToolStripMenuItem"
        Me.WikiHpMpToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.WikiHpMpToolStripMenuItem.Text = "HP/MP"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.MainFormStatusStrip)
        Me.Controls.Add(Me.MainFormMenuStrip)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "MainFormLocatioin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = My.MySettings.Default.MainFormLocatioin
        Me.MainMenuStrip = Me.MainFormMenuStrip
        Me.Name = "MainForm"
        Me.Text = "真・女神転生Ⅳ 悪魔全書 検索ツール"
        Me.MainFormMenuStrip.ResumeLayout(False)
        Me.MainFormMenuStrip.PerformLayout()
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainFormStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MainFormMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
