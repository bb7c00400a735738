<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultForm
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MainDataSet = New DDS4DB.DDS4DataSet
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DevilsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RaceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LvDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HP99DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MP99DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AGIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LUCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResPhysicDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResGunDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResFireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResIceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResElectricDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResImpactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResHolyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResGrudgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResPoisonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResPanicDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResSleepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResBindDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResColdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttackAttributeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttackValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinAttackCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaxAttackCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttackCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttackRangeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DevilsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainDataSet
        '
        Me.MainDataSet.DataSetName = "MainDataSet"
        Me.MainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.RaceDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.LvDataGridViewTextBoxColumn, Me.HPDataGridViewTextBoxColumn, Me.MPDataGridViewTextBoxColumn, Me.HP99DataGridViewTextBoxColumn, Me.MP99DataGridViewTextBoxColumn, Me.STRDataGridViewTextBoxColumn, Me.DEXDataGridViewTextBoxColumn, Me.INTDataGridViewTextBoxColumn, Me.AGIDataGridViewTextBoxColumn, Me.LUCDataGridViewTextBoxColumn, Me.ResPhysicDataGridViewTextBoxColumn, Me.ResGunDataGridViewTextBoxColumn, Me.ResFireDataGridViewTextBoxColumn, Me.ResIceDataGridViewTextBoxColumn, Me.ResElectricDataGridViewTextBoxColumn, Me.ResImpactDataGridViewTextBoxColumn, Me.ResHolyDataGridViewTextBoxColumn, Me.ResGrudgeDataGridViewTextBoxColumn, Me.ResPoisonDataGridViewTextBoxColumn, Me.ResPanicDataGridViewTextBoxColumn, Me.ResSleepDataGridViewTextBoxColumn, Me.ResBindDataGridViewTextBoxColumn, Me.ResColdDataGridViewTextBoxColumn, Me.AttackAttributeDataGridViewTextBoxColumn, Me.AttackValueDataGridViewTextBoxColumn, Me.MinAttackCountDataGridViewTextBoxColumn, Me.MaxAttackCountDataGridViewTextBoxColumn, Me.AttackCountDataGridViewTextBoxColumn, Me.AttackRangeDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DevilsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(505, 441)
        Me.DataGridView1.TabIndex = 0
        '
        'DevilsBindingSource
        '
        Me.DevilsBindingSource.AllowNew = False
        Me.DevilsBindingSource.DataMember = "Devils"
        Me.DevilsBindingSource.DataSource = Me.MainDataSet
        Me.DevilsBindingSource.Filter = "ID = -1"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.IDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.IDDataGridViewTextBoxColumn.Frozen = True
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 27
        '
        'RaceDataGridViewTextBoxColumn
        '
        Me.RaceDataGridViewTextBoxColumn.DataPropertyName = "Race"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RaceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.RaceDataGridViewTextBoxColumn.Frozen = True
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
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.NameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.NameDataGridViewTextBoxColumn.Frozen = True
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
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.LvDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.LvDataGridViewTextBoxColumn.HeaderText = "Lv"
        Me.LvDataGridViewTextBoxColumn.Name = "LvDataGridViewTextBoxColumn"
        Me.LvDataGridViewTextBoxColumn.ReadOnly = True
        Me.LvDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LvDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LvDataGridViewTextBoxColumn.Width = 23
        '
        'HPDataGridViewTextBoxColumn
        '
        Me.HPDataGridViewTextBoxColumn.DataPropertyName = "HP"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HPDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.HPDataGridViewTextBoxColumn.HeaderText = "HP"
        Me.HPDataGridViewTextBoxColumn.Name = "HPDataGridViewTextBoxColumn"
        Me.HPDataGridViewTextBoxColumn.ReadOnly = True
        Me.HPDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HPDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HPDataGridViewTextBoxColumn.Width = 30
        '
        'MPDataGridViewTextBoxColumn
        '
        Me.MPDataGridViewTextBoxColumn.DataPropertyName = "MP"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MPDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.MPDataGridViewTextBoxColumn.HeaderText = "MP"
        Me.MPDataGridViewTextBoxColumn.Name = "MPDataGridViewTextBoxColumn"
        Me.MPDataGridViewTextBoxColumn.ReadOnly = True
        Me.MPDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MPDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MPDataGridViewTextBoxColumn.Width = 27
        '
        'HP99DataGridViewTextBoxColumn
        '
        Me.HP99DataGridViewTextBoxColumn.DataPropertyName = "HP99"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HP99DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.HP99DataGridViewTextBoxColumn.HeaderText = "HP99"
        Me.HP99DataGridViewTextBoxColumn.Name = "HP99DataGridViewTextBoxColumn"
        Me.HP99DataGridViewTextBoxColumn.ReadOnly = True
        Me.HP99DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HP99DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HP99DataGridViewTextBoxColumn.Width = 35
        '
        'MP99DataGridViewTextBoxColumn
        '
        Me.MP99DataGridViewTextBoxColumn.DataPropertyName = "MP99"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MP99DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.MP99DataGridViewTextBoxColumn.HeaderText = "MP99"
        Me.MP99DataGridViewTextBoxColumn.Name = "MP99DataGridViewTextBoxColumn"
        Me.MP99DataGridViewTextBoxColumn.ReadOnly = True
        Me.MP99DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MP99DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MP99DataGridViewTextBoxColumn.Visible = False
        Me.MP99DataGridViewTextBoxColumn.Width = 35
        '
        'STRDataGridViewTextBoxColumn
        '
        Me.STRDataGridViewTextBoxColumn.DataPropertyName = "STR"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.STRDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.STRDataGridViewTextBoxColumn.HeaderText = "力"
        Me.STRDataGridViewTextBoxColumn.Name = "STRDataGridViewTextBoxColumn"
        Me.STRDataGridViewTextBoxColumn.ReadOnly = True
        Me.STRDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.STRDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.STRDataGridViewTextBoxColumn.Width = 24
        '
        'DEXDataGridViewTextBoxColumn
        '
        Me.DEXDataGridViewTextBoxColumn.DataPropertyName = "DEX"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DEXDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DEXDataGridViewTextBoxColumn.HeaderText = "技"
        Me.DEXDataGridViewTextBoxColumn.Name = "DEXDataGridViewTextBoxColumn"
        Me.DEXDataGridViewTextBoxColumn.ReadOnly = True
        Me.DEXDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DEXDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DEXDataGridViewTextBoxColumn.Width = 24
        '
        'INTDataGridViewTextBoxColumn
        '
        Me.INTDataGridViewTextBoxColumn.DataPropertyName = "INT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.INTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.INTDataGridViewTextBoxColumn.HeaderText = "魔"
        Me.INTDataGridViewTextBoxColumn.Name = "INTDataGridViewTextBoxColumn"
        Me.INTDataGridViewTextBoxColumn.ReadOnly = True
        Me.INTDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.INTDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.INTDataGridViewTextBoxColumn.Width = 24
        '
        'AGIDataGridViewTextBoxColumn
        '
        Me.AGIDataGridViewTextBoxColumn.DataPropertyName = "AGI"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AGIDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.AGIDataGridViewTextBoxColumn.HeaderText = "速"
        Me.AGIDataGridViewTextBoxColumn.Name = "AGIDataGridViewTextBoxColumn"
        Me.AGIDataGridViewTextBoxColumn.ReadOnly = True
        Me.AGIDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGIDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AGIDataGridViewTextBoxColumn.Width = 24
        '
        'LUCDataGridViewTextBoxColumn
        '
        Me.LUCDataGridViewTextBoxColumn.DataPropertyName = "LUC"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.LUCDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.LUCDataGridViewTextBoxColumn.HeaderText = "運"
        Me.LUCDataGridViewTextBoxColumn.Name = "LUCDataGridViewTextBoxColumn"
        Me.LUCDataGridViewTextBoxColumn.ReadOnly = True
        Me.LUCDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LUCDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LUCDataGridViewTextBoxColumn.Width = 24
        '
        'ResPhysicDataGridViewTextBoxColumn
        '
        Me.ResPhysicDataGridViewTextBoxColumn.DataPropertyName = "ResPhysic"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResPhysicDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.ResPhysicDataGridViewTextBoxColumn.HeaderText = "物"
        Me.ResPhysicDataGridViewTextBoxColumn.Name = "ResPhysicDataGridViewTextBoxColumn"
        Me.ResPhysicDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResPhysicDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResPhysicDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResPhysicDataGridViewTextBoxColumn.Width = 23
        '
        'ResGunDataGridViewTextBoxColumn
        '
        Me.ResGunDataGridViewTextBoxColumn.DataPropertyName = "ResGun"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResGunDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.ResGunDataGridViewTextBoxColumn.HeaderText = "銃"
        Me.ResGunDataGridViewTextBoxColumn.Name = "ResGunDataGridViewTextBoxColumn"
        Me.ResGunDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResGunDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResGunDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResGunDataGridViewTextBoxColumn.Width = 23
        '
        'ResFireDataGridViewTextBoxColumn
        '
        Me.ResFireDataGridViewTextBoxColumn.DataPropertyName = "ResFire"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResFireDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.ResFireDataGridViewTextBoxColumn.HeaderText = "火"
        Me.ResFireDataGridViewTextBoxColumn.Name = "ResFireDataGridViewTextBoxColumn"
        Me.ResFireDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResFireDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResFireDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResFireDataGridViewTextBoxColumn.Width = 23
        '
        'ResIceDataGridViewTextBoxColumn
        '
        Me.ResIceDataGridViewTextBoxColumn.DataPropertyName = "ResIce"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResIceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ResIceDataGridViewTextBoxColumn.HeaderText = "氷"
        Me.ResIceDataGridViewTextBoxColumn.Name = "ResIceDataGridViewTextBoxColumn"
        Me.ResIceDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResIceDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResIceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResIceDataGridViewTextBoxColumn.Width = 23
        '
        'ResElectricDataGridViewTextBoxColumn
        '
        Me.ResElectricDataGridViewTextBoxColumn.DataPropertyName = "ResElectric"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResElectricDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.ResElectricDataGridViewTextBoxColumn.HeaderText = "電"
        Me.ResElectricDataGridViewTextBoxColumn.Name = "ResElectricDataGridViewTextBoxColumn"
        Me.ResElectricDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResElectricDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResElectricDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResElectricDataGridViewTextBoxColumn.Width = 23
        '
        'ResImpactDataGridViewTextBoxColumn
        '
        Me.ResImpactDataGridViewTextBoxColumn.DataPropertyName = "ResImpact"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResImpactDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.ResImpactDataGridViewTextBoxColumn.HeaderText = "衝"
        Me.ResImpactDataGridViewTextBoxColumn.Name = "ResImpactDataGridViewTextBoxColumn"
        Me.ResImpactDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResImpactDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResImpactDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResImpactDataGridViewTextBoxColumn.Width = 23
        '
        'ResHolyDataGridViewTextBoxColumn
        '
        Me.ResHolyDataGridViewTextBoxColumn.DataPropertyName = "ResHoly"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResHolyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.ResHolyDataGridViewTextBoxColumn.HeaderText = "破"
        Me.ResHolyDataGridViewTextBoxColumn.Name = "ResHolyDataGridViewTextBoxColumn"
        Me.ResHolyDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResHolyDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResHolyDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResHolyDataGridViewTextBoxColumn.Width = 23
        '
        'ResGrudgeDataGridViewTextBoxColumn
        '
        Me.ResGrudgeDataGridViewTextBoxColumn.DataPropertyName = "ResGrudge"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResGrudgeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.ResGrudgeDataGridViewTextBoxColumn.HeaderText = "呪"
        Me.ResGrudgeDataGridViewTextBoxColumn.Name = "ResGrudgeDataGridViewTextBoxColumn"
        Me.ResGrudgeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResGrudgeDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResGrudgeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResGrudgeDataGridViewTextBoxColumn.Width = 23
        '
        'ResPoisonDataGridViewTextBoxColumn
        '
        Me.ResPoisonDataGridViewTextBoxColumn.DataPropertyName = "ResPoison"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResPoisonDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.ResPoisonDataGridViewTextBoxColumn.HeaderText = "毒"
        Me.ResPoisonDataGridViewTextBoxColumn.Name = "ResPoisonDataGridViewTextBoxColumn"
        Me.ResPoisonDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResPoisonDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResPoisonDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResPoisonDataGridViewTextBoxColumn.Width = 23
        '
        'ResPanicDataGridViewTextBoxColumn
        '
        Me.ResPanicDataGridViewTextBoxColumn.DataPropertyName = "ResPanic"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResPanicDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.ResPanicDataGridViewTextBoxColumn.HeaderText = "混"
        Me.ResPanicDataGridViewTextBoxColumn.Name = "ResPanicDataGridViewTextBoxColumn"
        Me.ResPanicDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResPanicDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResPanicDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResPanicDataGridViewTextBoxColumn.Width = 23
        '
        'ResSleepDataGridViewTextBoxColumn
        '
        Me.ResSleepDataGridViewTextBoxColumn.DataPropertyName = "ResSleep"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResSleepDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.ResSleepDataGridViewTextBoxColumn.HeaderText = "睡"
        Me.ResSleepDataGridViewTextBoxColumn.Name = "ResSleepDataGridViewTextBoxColumn"
        Me.ResSleepDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResSleepDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResSleepDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResSleepDataGridViewTextBoxColumn.Width = 23
        '
        'ResBindDataGridViewTextBoxColumn
        '
        Me.ResBindDataGridViewTextBoxColumn.DataPropertyName = "ResBind"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResBindDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.ResBindDataGridViewTextBoxColumn.HeaderText = "緊"
        Me.ResBindDataGridViewTextBoxColumn.Name = "ResBindDataGridViewTextBoxColumn"
        Me.ResBindDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResBindDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResBindDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResBindDataGridViewTextBoxColumn.Width = 23
        '
        'ResColdDataGridViewTextBoxColumn
        '
        Me.ResColdDataGridViewTextBoxColumn.DataPropertyName = "ResCold"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResColdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.ResColdDataGridViewTextBoxColumn.HeaderText = "風"
        Me.ResColdDataGridViewTextBoxColumn.Name = "ResColdDataGridViewTextBoxColumn"
        Me.ResColdDataGridViewTextBoxColumn.ReadOnly = True
        Me.ResColdDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ResColdDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ResColdDataGridViewTextBoxColumn.Width = 23
        '
        'AttackAttributeDataGridViewTextBoxColumn
        '
        Me.AttackAttributeDataGridViewTextBoxColumn.DataPropertyName = "AttackAttribute"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AttackAttributeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.AttackAttributeDataGridViewTextBoxColumn.HeaderText = "属性"
        Me.AttackAttributeDataGridViewTextBoxColumn.Name = "AttackAttributeDataGridViewTextBoxColumn"
        Me.AttackAttributeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AttackAttributeDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttackAttributeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AttackAttributeDataGridViewTextBoxColumn.Width = 35
        '
        'AttackValueDataGridViewTextBoxColumn
        '
        Me.AttackValueDataGridViewTextBoxColumn.DataPropertyName = "AttackValue"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AttackValueDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.AttackValueDataGridViewTextBoxColumn.HeaderText = "威力"
        Me.AttackValueDataGridViewTextBoxColumn.Name = "AttackValueDataGridViewTextBoxColumn"
        Me.AttackValueDataGridViewTextBoxColumn.ReadOnly = True
        Me.AttackValueDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttackValueDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AttackValueDataGridViewTextBoxColumn.Width = 35
        '
        'MinAttackCountDataGridViewTextBoxColumn
        '
        Me.MinAttackCountDataGridViewTextBoxColumn.DataPropertyName = "MinAttackCount"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.MinAttackCountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.MinAttackCountDataGridViewTextBoxColumn.HeaderText = "MinAttackCount"
        Me.MinAttackCountDataGridViewTextBoxColumn.Name = "MinAttackCountDataGridViewTextBoxColumn"
        Me.MinAttackCountDataGridViewTextBoxColumn.ReadOnly = True
        Me.MinAttackCountDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MinAttackCountDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MinAttackCountDataGridViewTextBoxColumn.Visible = False
        Me.MinAttackCountDataGridViewTextBoxColumn.Width = 93
        '
        'MaxAttackCountDataGridViewTextBoxColumn
        '
        Me.MaxAttackCountDataGridViewTextBoxColumn.DataPropertyName = "MaxAttackCount"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.MaxAttackCountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.MaxAttackCountDataGridViewTextBoxColumn.HeaderText = "MaxAttackCount"
        Me.MaxAttackCountDataGridViewTextBoxColumn.Name = "MaxAttackCountDataGridViewTextBoxColumn"
        Me.MaxAttackCountDataGridViewTextBoxColumn.ReadOnly = True
        Me.MaxAttackCountDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MaxAttackCountDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MaxAttackCountDataGridViewTextBoxColumn.Visible = False
        Me.MaxAttackCountDataGridViewTextBoxColumn.Width = 96
        '
        'AttackCountDataGridViewTextBoxColumn
        '
        Me.AttackCountDataGridViewTextBoxColumn.DataPropertyName = "AttackCount"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AttackCountDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.AttackCountDataGridViewTextBoxColumn.HeaderText = "回数"
        Me.AttackCountDataGridViewTextBoxColumn.Name = "AttackCountDataGridViewTextBoxColumn"
        Me.AttackCountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AttackCountDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttackCountDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AttackCountDataGridViewTextBoxColumn.Width = 35
        '
        'AttackRangeDataGridViewTextBoxColumn
        '
        Me.AttackRangeDataGridViewTextBoxColumn.DataPropertyName = "AttackRange"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AttackRangeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.AttackRangeDataGridViewTextBoxColumn.HeaderText = "範囲"
        Me.AttackRangeDataGridViewTextBoxColumn.Name = "AttackRangeDataGridViewTextBoxColumn"
        Me.AttackRangeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AttackRangeDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttackRangeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AttackRangeDataGridViewTextBoxColumn.Width = 35
        '
        'ResultForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 453)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridView1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "ResultFormLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = My.MySettings.Default.ResultFormLocation
        Me.Name = "ResultForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "検索結果"
        CType(Me.MainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DevilsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainDataSet As DDS4DB.DDS4DataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DevilsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RaceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LvDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HP99DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MP99DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LUCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResPhysicDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResGunDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResFireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResIceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResElectricDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResImpactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResHolyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResGrudgeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResPoisonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResPanicDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResSleepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResBindDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResColdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttackAttributeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttackValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinAttackCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxAttackCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttackCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttackRangeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
