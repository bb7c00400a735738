Imports System.Drawing
Imports System.Reflection
Imports DevilsRow = DDS4DB.DDS4DataSet.DevilsRow

''' <summary>
''' Each test drives a freshly started main window through its own controls, or through handlers
''' reached by reflection, and compares what the windows show with rows read back from MainDataSet.
''' Expected names go through Sorted and shown names through Shown, so both sides are sorted by name
''' and the grid's row order never matters.
''' </summary>
Public Class DevilJobs
    <Fact>
    Public Sub SearchFiltersTheGridCountsAndColoursRows()
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim s As DDS4DB.SearchForm = f.SearchForm
            s.RaceComboBox.SelectedItem = "英傑"
            s.SearchButton.PerformClick()
            ' Only the race is set for this first search, so the grid must hold exactly the devils
            ' of race "英傑", no more and no fewer.
            Assert.Equal(Sorted(Devils(f).Where(Function(d) d.Race = "英傑")), Shown(f.ResultForm.DevilsBindingSource))

            s.ClearButton.PerformClick()
            ' Clear must put the race combo back on its first item, so the next search runs
            ' without the "英傑" filter.
            Assert.Equal(0, s.RaceComboBox.SelectedIndex)
            s.MinLvNumericUpDown.Value = 30
            s.MaxLvNumericUpDown.Value = 70
            s.TypeMpCheckBox.Checked = False
            s.AttackAttributeComboBox.SelectedItem = "物理"
            s.SearchButton.PerformClick()
            ' The unchecked TypeMpCheckBox is expected to drop the rows whose HPMPType is 3, on
            ' top of the Lv range 30 to 70 and the attack attribute.
            Dim expected As String() = Sorted(Devils(f).Where(Function(d) d.Lv >= 30 AndAlso d.Lv <= 70 AndAlso d.HPMPType <> 3 AndAlso d.AttackAttribute = "物理"))
            Assert.Equal(expected, Shown(f.ResultForm.DevilsBindingSource))
            ' The result window's title carries the row count: for example, 12 matching devils
            ' give "検索結果：12件".
            Assert.Equal("検索結果：" & expected.Length & "件", f.ResultForm.Text)

            s.ClearButton.PerformClick()
            s.SearchButton.PerformClick()
            ' A search right after Clear sets no filters, so every row of the Devils table is
            ' expected in the binding source.
            Assert.Equal(f.MainDataSet.Devils.Count, f.ResultForm.DevilsBindingSource.Count)
            For Each row As DataGridViewRow In f.ResultForm.DataGridView1.Rows
                Dim d As DevilsRow = CType(CType(row.DataBoundItem, DataRowView).Row, DevilsRow)
                ' Special is tested before error, so a row that is both is expected in the special
                ' colour. Rows that are neither keep whatever colour they have and are not
                ' checked.
                If d.IsSpecial Then
                    Assert.Equal(Color.FromArgb(238, 255, 255), row.DefaultCellStyle.BackColor)
                ElseIf d.IsError Then
                    Assert.Equal(Color.FromArgb(255, 238, 238), row.DefaultCellStyle.BackColor)
                End If
            Next

            ' Unchecked locked devils are left out; the two buttons set the whole list.
            s.TabControl1.SelectedTab = s.TabPage4
            ' The checked list box holds DevilsRow objects and is expected to display each one by
            ' its Name.
            Assert.Equal(CType(s.LockedCheckedListBox.Items(0), DevilsRow).Name, s.LockedCheckedListBox.GetItemText(s.LockedCheckedListBox.Items(0)))
            Dim locked As String() = Sorted(Devils(f).Where(Function(d) d.Locked))
            s.LockedCheckedListBox.SetItemChecked(0, False)
            s.SearchButton.PerformClick()
            ' Unchecking the first locked devil must take exactly that one row out of an otherwise
            ' unfiltered search.
            Assert.Equal(f.MainDataSet.Devils.Count - 1, f.ResultForm.DevilsBindingSource.Count)
            Assert.DoesNotContain(CType(s.LockedCheckedListBox.Items(0), DevilsRow).Name, Shown(f.ResultForm.DevilsBindingSource))
            s.AllUncheckButton.PerformClick()
            s.SearchButton.PerformClick()
            ' With every locked devil unchecked, no locked name may appear in the results.
            Assert.Empty(Shown(f.ResultForm.DevilsBindingSource).Intersect(locked))
            s.AllCheckButton.PerformClick()
            s.SearchButton.PerformClick()
            ' Checking them all again brings the result back to the full table.
            Assert.Equal(f.MainDataSet.Devils.Count, f.ResultForm.DevilsBindingSource.Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickShowsTheDevilInTheDetailWindow()
        Using f As DDS4DB.MainForm = StartMainForm()
            f.SearchForm.SearchButton.PerformClick()
            ' The first DevilSkill row with Lv above 0 picks a devil that learns at least one
            ' skill later, which the learned-skill labels checked below need.
            Dim skills As DataRow() = f.MainDataSet.DevilSkill.Select("Lv > 0")
            Dim devil As DevilsRow = f.MainDataSet.Devils.FindByName(CStr(skills(0)("Name")))
            Dim source As BindingSource = f.ResultForm.DevilsBindingSource
            ' Moving the binding source onto the devil gives the row index that the event
            ' arguments pass as the clicked row.
            source.Position = source.Find("Name", devil.Name)
            ' OnCellDoubleClick is not public, so it is called by reflection to raise
            ' CellDoubleClick on column 1 of that row, as a real double-click would.
            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ResultForm.DataGridView1, New Object() {New DataGridViewCellEventArgs(1, source.Position)})

            Dim d As DDS4DB.DetailForm = f.DetailForm
            Assert.Equal({devil.Race, devil.Name, CStr(devil.Lv), CStr(devil.HP), CStr(devil.MP)}, {d.RaceLabel.Text, d.NameLabel.Text, d.LvLabel.Text, d.HPLabel.Text, d.MPLabel.Text})
            ' An empty fire resistance is expected to be shown as "－" rather than as blank text.
            Assert.Equal(If(devil.ResFire = "", "－", devil.ResFire), d.ResFireLabel.Text)
            Assert.Equal(CStr(devil.STR), d.STRLabel.Text)
            ' The bar shows the stat but stops at its Maximum: for example, STR 120 on a bar whose
            ' Maximum is 100 gives a value of 100.
            Assert.Equal(Math.Min(devil.STR, d.STRProgressBar.Maximum), d.STRProgressBar.Value)
            Assert.Equal(devil.SkillA1, d.SkillA1Label.Text)
            ' The first learned (Lv above 0) skill of the devil is expected in the first B-row
            ' labels, together with its Lv.
            Dim learned As DataRow = f.MainDataSet.DevilSkill.Select("Name = '" & devil.Name & "' AND Lv > 0")(0)
            Assert.Equal({CStr(learned("Skill")), CStr(learned("Lv"))}, {d.SkillB1Label.Text, d.LvB1Label.Text})

            ' A header double-click on an empty result leaves the detail window as it was.
            f.SearchForm.MinLvNumericUpDown.Value = 99
            f.SearchForm.SearchButton.PerformClick()
            ' Min Lv 99 leaves no rows at all, so the grid is empty before the header event is
            ' raised.
            Assert.Equal(0, source.Count)
            ' Windows raises the event for a header cell too (Mono's grid throws before raising it).
            GetType(DDS4DB.ResultForm).GetMethod("DataGridView1_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ResultForm, New Object() {f.ResultForm.DataGridView1, New DataGridViewCellEventArgs(1, -1)})
            Assert.Equal(devil.Name, d.NameLabel.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DetailWindowsHoldAllTheirLabels()
        Using f As DDS4DB.MainForm = StartMainForm()
            For Each d As DDS4DB.DetailForm In {f.DetailForm, f.HeroDetailForm}
                For Each c As Control In d.Controls
                    ' Every child control of both detail windows must lie inside the client area.
                    ' The failure message gives the control's name, its bounds and the client
                    ' size.
                    Assert.True(d.ClientRectangle.Contains(c.Bounds), c.Name & " " & c.Bounds.ToString() & " " & d.ClientSize.ToString())
                Next
            Next
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ColumnMenuHidesAndShowsItsColumns()
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim r As DDS4DB.ResultForm = f.ResultForm
            f.ViewHPMPToolStripMenuItem.PerformClick()
            ' The first click hides the HP, MP and HP99 columns, while STR stays visible, so only
            ' that group is affected.
            Assert.False(r.HPDataGridViewTextBoxColumn.Visible Or r.MPDataGridViewTextBoxColumn.Visible Or r.HP99DataGridViewTextBoxColumn.Visible)
            Assert.True(r.STRDataGridViewTextBoxColumn.Visible)
            f.ViewHPMPToolStripMenuItem.PerformClick()
            ' A second click shows all three columns again.
            Assert.True(r.HPDataGridViewTextBoxColumn.Visible And r.MPDataGridViewTextBoxColumn.Visible And r.HP99DataGridViewTextBoxColumn.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ModeMenuShowsOneSetOfWindows()
        Using f As DDS4DB.MainForm = StartMainForm()
            f.ModeHeroToolStripMenuItem.PerformClick()
            ' Hero mode shows only the two hero windows, hides the three devil windows and
            ' unchecks the devil mode item.
            Assert.Equal({True, True, False, False, False}, {f.HeroSearchForm.Visible, f.HeroDetailForm.Visible, f.SearchForm.Visible, f.ResultForm.Visible, f.DetailForm.Visible})
            Assert.False(f.ModeDevilsToolStripMenuItem.Checked)
            f.ModeDevilsToolStripMenuItem.PerformClick()
            Assert.Equal({False, False, True, True, True}, {f.HeroSearchForm.Visible, f.HeroDetailForm.Visible, f.SearchForm.Visible, f.ResultForm.Visible, f.DetailForm.Visible})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsProductAndVersionAndCloses()
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim shown As String = Nothing
            ' The About click blocks in a modal loop. The Idle handler reads the product label and
            ' then presses Close, which ends the loop so that PerformClick returns.
            WhileModal(Function(fo) TypeOf fo Is DDS4DB.AboutForm,
                       Sub(fo)
                           shown = CType(fo, DDS4DB.AboutForm).ProductNameLabel.Text
                           CType(fo, DDS4DB.AboutForm).CloseButton.PerformClick()
                       End Sub,
                       Sub() f.HelpAboutToolStripMenuItem.PerformClick())
            ' My.Application.Info describes the entry assembly: here the test runner.
            Dim entry As Assembly = Assembly.GetEntryAssembly()
            Dim v As Version = entry.GetName().Version
            Dim product As String = entry.GetCustomAttribute(Of AssemblyProductAttribute)().Product
            Assert.Equal(product & " Ver." & v.Major & "." & v.Minor & v.Build & If(v.Revision > 0, ChrW(96 + v.Revision), ""), shown)
            ' Pressing Close must actually close the About box, not merely hide it.
            Assert.Empty(Application.OpenForms.OfType(Of DDS4DB.AboutForm)())
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ExitSavesColumnsAndWindowsForTheNextStart()
        ' This form is not in a Using block, because Exit itself is expected to dispose it.
        Dim f As DDS4DB.MainForm = StartMainForm()
        Dim lvShown As Boolean = f.ViewLvToolStripMenuItem.Checked
        ' The Lv column is flipped from its starting state, so the value saved at exit differs
        ' from the one read at the start.
        f.ViewLvToolStripMenuItem.PerformClick()
        f.ResultForm.Size = New Size(420, 333)
        f.DetailForm.Location = New Point(7, 222)
        f.FileExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)

        ' Reload reads back the settings Exit saved, so the second window starts from the stored
        ' values rather than from memory.
        DDS4DB.My.MySettings.Default.Reload()
        Using again As DDS4DB.MainForm = StartMainForm()
            Assert.Equal(Not lvShown, again.ViewLvToolStripMenuItem.Checked)
            Assert.Equal(Not lvShown, again.ResultForm.LvDataGridViewTextBoxColumn.Visible)
            Assert.Equal(New Size(420, 333), again.ResultForm.Size)
            Assert.Equal(New Point(7, 222), again.DetailForm.Location)
            ' The Lv column is flipped back to its starting state before the second window closes.
            again.ViewLvToolStripMenuItem.PerformClick()
            again.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StopButtonEndsTheLoadInItsCancelBranch()
        Dim messages As New List(Of String)
        Dim f As New DDS4DB.MainForm()
        ' The progress dialog is matched by its type and the message box by its type name. Stop is
        ' pressed on the first, while the text of each message box is recorded and the box then
        ' closed.
        WhileModal(Function(fo) TypeOf fo Is DDS4DB.ProgressForm OrElse fo.GetType().Name = "MessageBoxForm",
                   Sub(fo)
                       If TypeOf fo Is DDS4DB.ProgressForm Then
                           CType(fo, DDS4DB.ProgressForm).StopButton.PerformClick()
                       Else
                           messages.Add(fo.Text)
                           fo.Close()
                       End If
                   End Sub,
                   Sub() f.Show())
        ' ProgressForm is a non-public field of MainForm, read by reflection to check that Stop
        ' ended the dialog with Cancel.
        Dim progress As DDS4DB.ProgressForm = CType(GetType(DDS4DB.MainForm).GetField("ProgressForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), DDS4DB.ProgressForm)
        Assert.Equal(DialogResult.Cancel, progress.DialogResult)
        Assert.Single(messages)
        ' The cancel branch shows exactly one message and leaves the main window disposed.
        Assert.True(f.IsDisposed)
    End Sub
End Class
