Imports DevilsRow = DDS4DB.DDS4DataSet.DevilsRow
Imports DevilSkillRow = DDS4DB.DDS4DataSet.DevilSkillRow

''' <summary>
''' Each hero search result is compared with Expected, which recomputes the candidates straight from
''' the DevilSkill rows.
''' </summary>
Public Class HeroSearch
    ''' <summary>
    ''' Non-error devils in the Lv range whose starting skills, less restricted ones unless they
    ''' count, hold at most the given number that the hero lacks.
    ''' </summary>
    Private Shared Function Expected(ByVal f As DDS4DB.MainForm, ByVal hero As String, ByVal minLv As Integer, ByVal maxLv As Integer, ByVal noise As Integer, ByVal learning As Boolean, ByVal restricted As Boolean) As String()
        ' skillsOf gives a name's DevilSkill rows: only the starting ones (Lv 0) when startingOnly
        ' is True, otherwise all of them, learned skills included.
        Dim skillsOf = Function(name As String, startingOnly As Boolean) f.MainDataSet.DevilSkill.Rows.Cast(Of DevilSkillRow)().Where(Function(r) r.Name = name AndAlso (r.Lv = 0 OrElse Not startingOnly))
        ' With learning set, skills the hero learns later also count as shared; without it, only
        ' the hero's starting skills do.
        Dim heroSkills As String() = skillsOf(hero, Not learning).Select(Function(r) r.Skill).ToArray()
        ' A candidate's starting skill counts as noise when the hero lacks it and it is either not
        ' IsPrivate or restricted is True. For example, with a noise limit of 2, a devil with
        ' three such skills is left out. Error and special devils are never candidates.
        Return Sorted(Devils(f).Where(Function(d) d.Lv >= minLv AndAlso d.Lv <= maxLv AndAlso Not d.IsError AndAlso Not d.IsSpecial AndAlso
            skillsOf(d.Name, True).Count(Function(r) (restricted OrElse Not r.SkillsRow.IsPrivate) AndAlso Not heroSkills.Contains(r.Skill)) <= noise))
    End Function

    ''' <summary>
    ''' Starts the main window and switches it to hero mode, the state in which every test here
    ''' begins.
    ''' </summary>
    Private Shared Function OpenHeroMode() As DDS4DB.MainForm
        Dim f As DDS4DB.MainForm = StartMainForm()
        f.ModeHeroToolStripMenuItem.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub SearchListsCandidatesAndShowsTheHero()
        Using f As DDS4DB.MainForm = OpenHeroMode()
            Dim h As DDS4DB.HeroForm = f.HeroSearchForm
            ' The name list holds exactly the error rows of race "英傑", compared after sorting.
            Assert.Equal(Sorted(Devils(f).Where(Function(d) d.Race = "英傑" AndAlso d.IsError)), h.NameComboBox.Items.Cast(Of String)().OrderBy(Function(n) n).ToArray())
            h.NameComboBox.SelectedIndex = 1
            Dim hero As DevilsRow = f.MainDataSet.Devils.FindByName(CStr(h.NameComboBox.SelectedItem))
            ' Choosing a hero updates the hero detail window at once, before any search is run.
            Assert.Equal(hero.Name, f.HeroDetailForm.NameLabel.Text)
            h.MinRangeNumericUpDown.Value = -5
            h.MaxRangeNumericUpDown.Value = 5
            h.NoiseNumericUpDown.Value = 2
            h.SearchButton.PerformClick()
            ' The range boxes hold offsets from the hero's Lv, so -5 and 5 become hero.Lv - 5 to
            ' hero.Lv + 5.
            Dim found As String() = Expected(f, hero.Name, hero.Lv - 5, hero.Lv + 5, 2, False, True)
            ' The check that the list is not empty keeps the next comparison from passing on two
            ' empty lists.
            Assert.NotEmpty(found)
            Assert.Equal(found, Shown(h.DevilsBindingSource))
            ' For example, a hero of Lv 40 gives a title ending in "(Lv.35～45 ノイズスキル2個以下)".
            Assert.Equal("英傑素体検索：" & found.Length & "件 (Lv." & (hero.Lv - 5) & "～" & (hero.Lv + 5) & " ノイズスキル2個以下)", h.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NoiseCountsStartingSkillsTheHeroLacks()
        Using f As DDS4DB.MainForm = OpenHeroMode()
            Dim h As DDS4DB.HeroForm = f.HeroSearchForm
            h.NameComboBox.SelectedIndex = 1
            Dim hero As DevilsRow = f.MainDataSet.Devils.FindByName(CStr(h.NameComboBox.SelectedItem))
            h.NoiseNumericUpDown.Value = 0
            ' Three of the four checkbox combinations are run; both checked together is not.
            For Each options As Boolean() In {New Boolean() {False, False}, New Boolean() {True, False}, New Boolean() {False, True}}
                h.AllowLearningCheckBox.Checked = options(0)
                h.IsPrivateCheckBox.Checked = options(1)
                h.SearchButton.PerformClick()
                ' The range boxes are left untouched here, so the expected range is the hero's Lv
                ' ±10.
                Dim found As String() = Expected(f, hero.Name, hero.Lv - 10, hero.Lv + 10, 0, options(0), options(1))
                Assert.Equal(found, Shown(h.DevilsBindingSource))
                ' A skill the hero learns later is shared only with 習得スキルも許容; a restricted skill counts only with 継承制限スキルを継承する.
                Assert.Equal(options(0), found.Contains("ナジャ"))
                Assert.Equal(Not options(1), found.Contains("ヴァルキリー"))
                ' A noise limit of 0 makes the title end in "ノイズスキル0個", without the 以下 that a
                ' limit of 2 shows.
                Assert.Equal("英傑素体検索：" & found.Length & "件 (Lv." & (hero.Lv - 10) & "～" & (hero.Lv + 10) & " ノイズスキル0個)", h.Text)
            Next
            ' Nothing within the noise limit shows no rows rather than all.
            h.AllowLearningCheckBox.Checked = False
            ' A Min offset of 10 narrows the range to the single Lv hero.Lv + 10.
            h.MinRangeNumericUpDown.Value = 10
            h.SearchButton.PerformClick()
            Assert.Empty(Expected(f, hero.Name, hero.Lv + 10, hero.Lv + 10, 0, False, True))
            ' With no candidate in that range the grid must be empty, not left unfiltered.
            Assert.Equal(0, h.DevilsBindingSource.Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FirstHeroSearchesUpToLv99AndTheLastDownToLv1()
        Using f As DDS4DB.MainForm = OpenHeroMode()
            Dim h As DDS4DB.HeroForm = f.HeroSearchForm
            h.NameComboBox.SelectedIndex = 0
            ' For the first hero the Max offset box is disabled and the search runs up to Lv 99.
            Assert.Equal({True, False}, {h.MinRangeNumericUpDown.Enabled, h.MaxRangeNumericUpDown.Enabled})
            Dim first As DevilsRow = f.MainDataSet.Devils.FindByName(CStr(h.NameComboBox.SelectedItem))
            h.NoiseNumericUpDown.Value = 4
            h.SearchButton.PerformClick()
            Assert.Equal(Expected(f, first.Name, first.Lv - 10, 99, 4, False, True), Shown(h.DevilsBindingSource))

            h.NameComboBox.SelectedIndex = h.NameComboBox.Items.Count - 1
            ' For the last hero the Min offset box is disabled and the search starts at Lv 1.
            Assert.Equal({False, True}, {h.MinRangeNumericUpDown.Enabled, h.MaxRangeNumericUpDown.Enabled})
            Dim last As DevilsRow = f.MainDataSet.Devils.FindByName(CStr(h.NameComboBox.SelectedItem))
            h.SearchButton.PerformClick()
            Assert.Equal(Expected(f, last.Name, 1, last.Lv + 10, 4, False, True), Shown(h.DevilsBindingSource))
            Assert.StartsWith("英傑素体検索：", h.Text)
            ' The title's range then begins at "Lv.1".
            Assert.Contains("(Lv.1～" & (last.Lv + 10) & " ", h.Text)
            f.Close()
        End Using
    End Sub
End Class
