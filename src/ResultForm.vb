' Shows the rows of the Devils table from the data set passed to the constructor, sorted by ID, in
' a grid fed through DevilsBindingSource. The parent MDI window drives this form: its View menu
' check states decide which grid columns are visible, and a double-clicked row is passed to that
' window's detail form. Both DataGridView1VisibleColumnChange and the double-click handler read
' MdiParent as a MainForm, so they work only once this form is an MDI child of one.
Partial Public Class ResultForm
    Public Sub New(ByVal ds As DDS4DataSet)

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        MainDataSet = ds

        ' The binding source is created by InitializeComponent, so it can only be set up after
        ' that call. Setting DataSource and then DataMember to "Devils" binds it to that table of
        ' the data set, and Sort "ID" lists the rows in ascending ID order.
        Me.DevilsBindingSource.DataSource = Me.MainDataSet
        Me.DevilsBindingSource.DataMember = "Devils"
        Me.DevilsBindingSource.Sort = "ID"
    End Sub

    ''' <summary>
    ''' Writes the widths of ten of the grid's columns to the console, one number per line, in the
    ''' order listed here.
    ''' </summary>
    Public Sub ShowColumnWidth()
        Console.WriteLine(Me.RaceDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.NameDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.LvDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.HPDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.MPDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.STRDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.ResPhysicDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.AttackAttributeDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.AttackCountDataGridViewTextBoxColumn.Width)
        Console.WriteLine(Me.AttackRangeDataGridViewTextBoxColumn.Width)
    End Sub

    ''' <summary>
    ''' Copies each menu item's Checked state into column visibility. One item can control several
    ''' columns: HP, MP and HP99 follow ViewHPMP; the five stat columns follow ViewParameter; the
    ''' eight attribute resistances follow ViewResAttribute; the five status resistances follow
    ''' ViewResStatus; and the four attack columns follow ViewAttack.
    ''' </summary>
    Public Sub DataGridView1VisibleColumnChange()
        Dim ParentMainForm As MainForm = Me.MdiParent

        'ステータス列
        Me.RaceDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewRaceToolStripMenuItem.Checked
        Me.NameDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewNameToolStripMenuItem.Checked
        Me.LvDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewLvToolStripMenuItem.Checked
        Me.HPDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewHPMPToolStripMenuItem.Checked
        Me.MPDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewHPMPToolStripMenuItem.Checked
        Me.HP99DataGridViewTextBoxColumn.Visible = ParentMainForm.ViewHPMPToolStripMenuItem.Checked
        Me.STRDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewParameterToolStripMenuItem.Checked
        Me.DEXDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewParameterToolStripMenuItem.Checked
        Me.INTDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewParameterToolStripMenuItem.Checked
        Me.AGIDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewParameterToolStripMenuItem.Checked
        Me.LUCDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewParameterToolStripMenuItem.Checked

        Me.ResPhysicDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResGunDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResFireDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResIceDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResElectricDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResImpactDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResHolyDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked
        Me.ResGrudgeDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResAttributeToolStripMenuItem.Checked

        Me.ResPoisonDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResStatusToolStripMenuItem.Checked
        Me.ResPanicDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResStatusToolStripMenuItem.Checked
        Me.ResSleepDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResStatusToolStripMenuItem.Checked
        Me.ResBindDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResStatusToolStripMenuItem.Checked
        Me.ResColdDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewResStatusToolStripMenuItem.Checked

        Me.AttackAttributeDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewAttackToolStripMenuItem.Checked
        Me.AttackValueDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewAttackToolStripMenuItem.Checked
        Me.AttackCountDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewAttackToolStripMenuItem.Checked
        Me.AttackRangeDataGridViewTextBoxColumn.Visible = ParentMainForm.ViewAttackToolStripMenuItem.Checked
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Dim MdiForm As MainForm = Me.MdiParent
        ' The row comes from the binding source's Current item, not from e.RowIndex, and it is
        ' handed to the detail form owned by the parent window. An empty result has none.
        If Me.DevilsBindingSource.Current Is Nothing Then Return
        ' Over a DataTable, a binding source's Current item is a DataRowView, so the late-bound
        ' Row call hands the underlying DataRow to UpdateDetail.
        MdiForm.DetailForm.UpdateDetail(Me.DevilsBindingSource.Current.Row)
    End Sub
End Class
