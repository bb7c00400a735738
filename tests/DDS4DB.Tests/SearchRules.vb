Imports DevilSkillRow = DDS4DB.DDS4DataSet.DevilSkillRow

''' <summary>
''' Each test drives SearchForm through its controls and compares the devils shown against the same
''' rule applied directly to the loaded tables. The expectations therefore follow whatever the
''' shipped files hold.
''' </summary>
Public Class SearchRules
    <Fact>
    Public Sub ResistanceMatchesExactlyOrWithIjouTheValueOrBetter()
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim s As DDS4DB.SearchForm = f.SearchForm
            ' Without the check box, the pick is an exact match.
            s.ResFireComboBox.SelectedItem = "耐"
            s.SearchButton.PerformClick()
            Assert.Equal(Sorted(Devils(f).Where(Function(d) d.ResFire = "耐")), Shown(f.ResultForm.DevilsBindingSource))
            Assert.True(s.ResFireCheckBox.Enabled)
            ' With the box checked, 耐 also takes the stronger values 無, 反 and 吸.
            s.ResFireCheckBox.Checked = True
            s.SearchButton.PerformClick()
            Assert.Equal(Sorted(Devils(f).Where(Function(d) {"耐", "無", "反", "吸"}.Contains(d.ResFire))), Shown(f.ResultForm.DevilsBindingSource))
            ' With the box still checked, － takes every value from － upward, which leaves out only
            ' 弱.
            s.ResFireComboBox.SelectedItem = "－"
            s.SearchButton.PerformClick()
            Assert.Equal(Sorted(Devils(f).Where(Function(d) d.ResFire <> "弱")), Shown(f.ResultForm.DevilsBindingSource))
            s.ResFireComboBox.SelectedItem = "吸"
            ' 吸 is the top of the scale, so there is nothing above it to include and the box is
            ' disabled.
            Assert.False(s.ResFireCheckBox.Enabled)

            ' The status scale stops at 無.
            s.ClearButton.PerformClick()
            s.ResPoisonComboBox.SelectedItem = "耐"
            s.ResPoisonCheckBox.Checked = True
            s.SearchButton.PerformClick()
            Assert.Equal(Sorted(Devils(f).Where(Function(d) d.ResPoison = "耐" OrElse d.ResPoison = "無")), Shown(f.ResultForm.DevilsBindingSource))
            s.ResPoisonCheckBox.Checked = False
            ' With the box cleared, － is an exact match on the empty value the table holds for an
            ' ordinary resistance.
            s.ResPoisonComboBox.SelectedItem = "－"
            s.SearchButton.PerformClick()
            Assert.Equal(Sorted(Devils(f).Where(Function(d) d.ResPoison = "")), Shown(f.ResultForm.DevilsBindingSource))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SkillsCombineWithAndOrAndShokiTakesStartingSkillsOnly()
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim s As DDS4DB.SearchForm = f.SearchForm
            s.Skill1TypeComboBox.SelectedItem = "火炎"
            s.Skill2TypeComboBox.SelectedItem = "補助・強化"
            ' Choosing a type selects the first skill name of that type.
            Assert.Equal({"アギ", "タルカジャ"}, {s.Skill1NameComboBox.SelectedItem, s.Skill2NameComboBox.SelectedItem})
            ' This gives the names of devils holding the skill, where Lv 0 marks a starting skill.
            ' The names are made distinct and sorted so they compare with the shown list.
            Dim holders = Function(skill As String, startingOnly As Boolean) f.MainDataSet.DevilSkill.Rows.Cast(Of DevilSkillRow)().
                Where(Function(r) r.Skill = skill AndAlso (r.Lv = 0 OrElse Not startingOnly)).Select(Function(r) r.Name).Distinct().OrderBy(Function(n) n).ToArray()

            s.SearchButton.PerformClick()
            ' By default the two skill conditions are joined with AND.
            Assert.Equal(holders("アギ", False).Intersect(holders("タルカジャ", False)), Shown(f.ResultForm.DevilsBindingSource))
            s.SkillOrRadioButton.Checked = True
            s.SearchButton.PerformClick()
            Assert.Equal(holders("アギ", False).Union(holders("タルカジャ", False)).OrderBy(Function(n) n), Shown(f.ResultForm.DevilsBindingSource))
            ' Index 0 of the type list drops the second skill condition, leaving アギ alone.
            s.Skill2TypeComboBox.SelectedIndex = 0
            s.Skill1DefaultCheckBox.Checked = True
            s.SearchButton.PerformClick()
            Dim starting As String() = holders("アギ", True)
            Assert.Equal(starting, Shown(f.ResultForm.DevilsBindingSource))
            ' This checks that the starting-only case really filters something out of the shipped
            ' data, so the assertion above is not trivially true.
            Assert.True(starting.Length < holders("アギ", False).Length)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyMatchShowsNoRowsRatherThanAll()
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim s As DDS4DB.SearchForm = f.SearchForm
            ' A skill that only a skill change gives: no devil holds it.
            s.Skill1TypeComboBox.SelectedItem = "物理"
            s.Skill1NameComboBox.SelectedItem = "ゴッドハンド"
            s.SearchButton.PerformClick()
            ' Zero matches must give an empty list and this title, not fall back to every devil.
            Assert.Equal("検索結果：0件", f.ResultForm.Text)
            s.ClearButton.PerformClick()
            ' With every unit kind unchecked, no devil passes; the filter is not ignored.
            s.NormalUnitCheckBox.Checked = False
            s.SpecialUnitCheckBox.Checked = False
            s.ErrorUnitCheckBox.Checked = False
            s.SearchButton.PerformClick()
            Assert.Equal(0, f.ResultForm.DevilsBindingSource.Count)
            s.ClearButton.PerformClick()
            s.TypeHpCheckBox.Checked = False
            s.TypeBalanceCheckBox.Checked = False
            s.TypeMpCheckBox.Checked = False
            s.SearchButton.PerformClick()
            Assert.Equal(0, f.ResultForm.DevilsBindingSource.Count)
            f.Close()
        End Using
    End Sub
End Class
