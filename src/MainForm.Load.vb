' Sets up the main window when it loads. It builds the title from the assembly version,
' initializes the database, and stops early if that step closed the form. It then creates the MDI
' child forms for two modes and maps each mode menu item to its forms. Next it restores view and
' layout settings and enables the wiki menu items whose data tables have rows. The devils mode is
' checked last.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Minor and Build are joined with no separator, so version 1.2.3 gives "Ver.1.23".
        Me.Text = My.Application.Info.ProductName & " Ver." & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & My.Application.Info.Version.Build
        If My.Application.Info.Version.Revision > 0 Then
            ' A revision is shown as a letter offset from &H60, so revision 1 becomes &H61, "a",
            ' giving "Ver.1.23a".
            Me.Text &= Convert.ToChar(My.Application.Info.Version.Revision + &H60)
        End If

        ' DBの初期化
        InitializeDB()
        ' InitializeDB closes the form when the load is stopped or fails.
        If Me.IsDisposed Then Return

        ' フォームサイズの読み込み
        Me.Size = My.Settings.MainFormSize

        ' MDI子フォームの定義
        SearchForm = New SearchForm()
        SearchForm.MdiParent = Me
        ResultForm = New ResultForm(MainDataSet)
        ResultForm.MdiParent = Me
        DetailForm = New DetailForm()
        DetailForm.MdiParent = Me

        HeroSearchForm = New HeroForm()
        HeroSearchForm.MdiParent = Me
        HeroDetailForm = New DetailForm()
        HeroDetailForm.MdiParent = Me
        ' Places the hero detail form just right of the hero search form.
        HeroDetailForm.Location = New Point(HeroSearchForm.Width, 0)

        ModeMenus = New Dictionary(Of ToolStripMenuItem, Form())
        ModeMenus.Add(ModeDevilsToolStripMenuItem, {SearchForm, ResultForm, DetailForm})
        ModeMenus.Add(ModeHeroToolStripMenuItem, {HeroSearchForm, HeroDetailForm})

        ' 表示設定の読み込み
        ViewRaceToolStripMenuItem.Checked = My.Settings.ShowDevilRace
        ViewNameToolStripMenuItem.Checked = My.Settings.ShowDevilName
        ViewLvToolStripMenuItem.Checked = My.Settings.ShowDevilLv
        ViewHPMPToolStripMenuItem.Checked = My.Settings.ShowDevilHPMP
        ViewParameterToolStripMenuItem.Checked = My.Settings.ShowDevilParameter
        ViewResAttributeToolStripMenuItem.Checked = My.Settings.ShowDevilResAttribute
        ViewResStatusToolStripMenuItem.Checked = My.Settings.ShowDevilResStatus
        ViewAttackToolStripMenuItem.Checked = My.Settings.ShowDevilAttack
        ' Calling the click handler applies the restored checked states at once.
        ViewToolStripMenuItem_Click(sender, e)

        ' フォームサイズの初期化
        If Not My.Settings.FirstLoading Then
            ' Tiles the forms with search at the origin, results to its right and detail below.
            Me.SearchForm.Location = New Point(0, 0)
            Me.ResultForm.Location = New Point(Me.SearchForm.Location.X + Me.SearchForm.Width, Me.SearchForm.Location.Y)
            Me.DetailForm.Location = New Point(Me.SearchForm.Location.X, Me.SearchForm.Location.Y + Me.SearchForm.Height)
        End If

        Me.ResultForm.Size = My.Settings.ResultFormSize
        ' This is applied after the tiling, so the saved detail location wins either way.
        Me.DetailForm.Location = My.Settings.DetailFormLocation

        ' Each wiki item is usable only when its table holds at least one row.
        WikiChangeToolStripMenuItem.Enabled = MainDataSet.SkillChange.Count > 0
        WikiPluginToolStripMenuItem.Enabled = MainDataSet.SkillPlugin.Count > 0
        WikiErrorToolStripMenuItem.Enabled = MainDataSet.UnitError.Count > 0
        WikiHpMpToolStripMenuItem.Enabled = MainDataSet.HpMp.Count > 0

        ' Wikiフォルダが存在しない場合メニューを非表示
        WikiToolStripMenuItem.Visible = IO.Directory.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "Wiki"))

        ' Chooses the devils mode as the starting mode, after ModeMenus has been filled.
        ModeDevilsToolStripMenuItem.Checked = True
    End Sub

End Class
