''' <summary>
''' Builds a DataView row-filter expression from the search controls, applies it to the result
''' form's binding source, and then tints the matching grid rows. Load fills the combo boxes and the
''' locked-devil list from data on the MDI parent, leaving out races, attack attributes and attack
''' ranges that no devil has. The two dictionaries built in the constructor let one shared handler
''' find the check box, or the skill-name controls, that belong to whichever combo box raised the
''' event. On search, SearchButton_Click runs a single StringBuilder through the Set*Filter helpers,
''' which join their sub-expressions with AppendFilter, and appends the strings from the Get*Filter
''' functions, each of which starts with " AND ". Skill criteria are first resolved against the
''' DevilSkill table into a list of devil names, and those names become Name equality tests.
''' </summary>
Public Class SearchForm

    '各属性相性コンボボックスに対応する属性相性チェックボックスを保持するディクショナリ．
    Private ResControls As Dictionary(Of ComboBox, CheckBox)()

    'スキルタイプコンボボックスに対応する([0]:スキル名コンボボックス, [1]:初期チェックボックス)を保持するディクショナリ．
    Private SkillControls As Dictionary(Of ComboBox, Control())

    ''' <summary>
    ''' Set from MdiParent in SearchForm_Load and read by the search and skill-type handlers, so it
    ''' is Nothing until the form has loaded.
    ''' </summary>
    Private _parent As MainForm

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ResControls = New Dictionary(Of ComboBox, CheckBox)() {New Dictionary(Of ComboBox, CheckBox)(), New Dictionary(Of ComboBox, CheckBox)()}
        ' Group index 0 pairs the eight attack-attribute combos with their "or better" check
        ' boxes; the group index must match items(i) in SearchForm_Load, which gives this group
        ' the seven-entry list ending at 吸.
        With ResControls(0)
            .Add(ResPhysicComboBox, ResPhysicCheckBox)
            .Add(ResGunComboBox, ResGunCheckBox)
            .Add(ResFireComboBox, ResFireCheckBox)
            .Add(ResIceComboBox, ResIceCheckBox)
            .Add(ResElectricComboBox, ResElectricCheckBox)
            .Add(ResImpactComboBox, ResImpactCheckBox)
            .Add(ResHolyComboBox, ResHolyCheckBox)
            .Add(ResGrudgeComboBox, ResGrudgeCheckBox)
        End With
        ' Group 1 gets the five-entry list that ends at 無, for the status ailments.
        With ResControls(1)
            .Add(ResPoisonComboBox, ResPoisonCheckBox)
            .Add(ResPanicComboBox, ResPanicCheckBox)
            .Add(ResSleepComboBox, ResSleepCheckBox)
            .Add(ResBindComboBox, ResBindCheckBox)
            .Add(ResColdComboBox, ResColdCheckBox)
        End With

        ' Each value array must stay ordered as [name combo, default check box], because
        ' SkillTypeComboBox_SelectedIndexChanged casts element 0 to ComboBox and element 1 to
        ' CheckBox.
        SkillControls = New Dictionary(Of ComboBox, Control())()
        SkillControls.Add(Skill1TypeComboBox, {Skill1NameComboBox, Skill1DefaultCheckBox})
        SkillControls.Add(Skill2TypeComboBox, {Skill2NameComboBox, Skill2DefaultCheckBox})
        SkillControls.Add(Skill3TypeComboBox, {Skill3NameComboBox, Skill3DefaultCheckBox})
        SkillControls.Add(Skill4TypeComboBox, {Skill4NameComboBox, Skill4DefaultCheckBox})
    End Sub

    Private Sub SearchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        _parent = CType(MdiParent, MainForm)

        With _parent
            ' 種族テーブルからまったく悪魔を持たない種族を削除し，種族コンボボックスを初期化．
            Dim races As New List(Of String)()
            races.Add("")   'デフォルトは空欄
            For i As Integer = 0 To .RaceList.Length - 1
                ' Replace doubles single quotes so that a race name containing an apostrophe stays
                ' a valid string literal in the Select expression; a race is listed only if at
                ' least one Devils row matches it.
                Dim devilCount As Integer = .MainDataSet.Devils.Select("Race = '" & Replace(.RaceList(i), "'", "''") & "'").Length
                If devilCount > 0 Then races.Add(.RaceList(i))
            Next
            RaceComboBox.Items.AddRange(races.ToArray())
            RaceComboBox.SelectedIndex = 0  'デフォルトは空欄
        End With

        '各属性相性コンボボックスを初期化．
        Dim items As String()() = {New String() {"", "弱", "－", "耐", "無", "反", "吸"}, New String() {"", "弱", "－", "耐", "無"}}
        ' Setting SelectedIndex to 0 raises ResComboBox_SelectedIndexChanged, which disables the
        ' paired check box because index 0 fails its "> 0" test.
        For i As Integer = 0 To ResControls.Length - 1
            For Each Combobox As ComboBox In ResControls(i).Keys
                Combobox.Items.AddRange(items(i))
                Combobox.SelectedIndex = 0  'デフォルトは空欄
            Next
        Next

        With _parent
            ' スキルコンボボックスを初期化．
            Dim skillTypes(.SkillList.Count - 1) As String
            ' The type combos list the SkillList keys in dictionary order, and the other methods
            ' treat index 0 as "no skill type".
            .SkillList.Keys.CopyTo(skillTypes, 0)

            For Each Combobox As ComboBox In SkillControls.Keys
                Combobox.Items.AddRange(skillTypes)
                Combobox.SelectedIndex = 0  'デフォルトは空欄
            Next

            ' 使用不可悪魔チェックリストボックスを初期化．
            Dim rows() As DataRow = .MainDataSet.Devils.Select("Locked = TRUE", "ID ASC")

            LockedCheckedListBox.BeginUpdate()
            For Each row As DataRow In rows
                ' Each locked devil starts checked; SearchButton_Click excludes only the unchecked
                ' ones, so a checked item stays in the results.
                LockedCheckedListBox.Items.Add(row, True)
            Next
            LockedCheckedListBox.EndUpdate()

            ' 攻撃属性コンボボックスを初期化．
            AttackAttributeComboBox.BeginUpdate()
            AttackAttributeComboBox.Items.Add("")   'デフォルトは空欄
            For Each key As String In .AttackAttributeList.Keys
                '出現悪魔が0の属性は非表示に
                If .AttackAttributeList(key) > 0 Then
                    AttackAttributeComboBox.Items.Add(key)
                End If
            Next
            AttackAttributeComboBox.SelectedIndex = 0   'デフォルトは空欄
            AttackAttributeComboBox.EndUpdate()

            ' 攻撃回数コンボボックスを初期化．
            AttackCountComboBox.BeginUpdate()
            AttackCountComboBox.Items.Add("")   'デフォルトは空欄
            ' Unlike attribute and range, attack count lists the dictionary's Values rather than
            ' its Keys and skips the "> 0" test.
            For Each key As String In .AttackCountList.Values
                AttackCountComboBox.Items.Add(key)
            Next
            AttackCountComboBox.SelectedIndex = 0   'デフォルトは空欄
            AttackCountComboBox.EndUpdate()

            ' 攻撃範囲コンボボックスを初期化．
            AttackRangeComboBox.BeginUpdate()
            AttackRangeComboBox.Items.Add("")   'デフォルトは空欄
            For Each key As String In .AttackRangeList.Keys
                '出現悪魔が0の範囲は非表示に
                If .AttackRangeList(key) > 0 Then
                    AttackRangeComboBox.Items.Add(key)
                End If
            Next
            AttackRangeComboBox.SelectedIndex = 0   'デフォルトは空欄
            AttackRangeComboBox.EndUpdate()
        End With
    End Sub

    Private Sub MinLvNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinLvNumericUpDown.ValueChanged
        ' Together with the handler below, this keeps Min ≤ Max by narrowing the other control's
        ' range. For example, raising Min to 30 sets Max.Minimum to 30, and NumericUpDown lifts a
        ' lower Max value up to 30.
        MaxLvNumericUpDown.Minimum = MinLvNumericUpDown.Value
    End Sub

    Private Sub MaxLvNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxLvNumericUpDown.ValueChanged
        MinLvNumericUpDown.Maximum = MaxLvNumericUpDown.Value
    End Sub

    '============================================
    '検索オプションフィルタを作成し，検索結果フォームに適用します．
    '============================================
    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        'AND条件を持つフィルタ文字列を格納するためのStringBuilderインスタンスを生成．
        Dim filter As New Text.StringBuilder()

        ' SetUnitFilter runs first and always leaves filter non-empty, holding either "ID = -1" or
        ' at least one unit condition, so the level clause can begin with " AND " unconditionally.
        SetUnitFilter(filter)

        '種族
        If RaceComboBox.SelectedIndex > 0 Then              'インデックス0は空欄のため無視
            If filter.Length > 0 Then filter.Append(" AND ")
            filter.Append("Race = '" & Replace(RaceComboBox.SelectedItem.ToString(), "'", "''") & "'")
        End If

        'レベル
        filter.Append(" AND Lv >= " & MinLvNumericUpDown.Value & " AND Lv <= " & MaxLvNumericUpDown.Value)

        ' This helper, like the parameter and attack helpers after it, adds nothing when its own
        ' sub-builder ends up empty, because AppendFilter skips an empty filter.
        SetHpMpFilter(filter)

        SetParameterFilter(filter)

        SetAttackFilter(filter)

        '耐性
        filter.Append(GetResAttributeFilter("ResPhysic", ResPhysicComboBox.SelectedItem, ResPhysicCheckBox.Checked))
        ' Each attribute check box is passed as upper: when it is ticked, the selected level or
        ' any stronger one matches instead of only an exact match.
        filter.Append(GetResAttributeFilter("ResGun", ResGunComboBox.SelectedItem, ResGunCheckBox.Checked))
        filter.Append(GetResAttributeFilter("ResFire", ResFireComboBox.SelectedItem, ResFireCheckBox.Checked))
        filter.Append(GetResAttributeFilter("ResIce", ResIceComboBox.SelectedItem, ResIceCheckBox.Checked))
        filter.Append(GetResAttributeFilter("ResElectric", ResElectricComboBox.SelectedItem, ResElectricCheckBox.Checked))
        filter.Append(GetResAttributeFilter("ResImpact", ResImpactComboBox.SelectedItem, ResImpactCheckBox.Checked))
        filter.Append(GetResAttributeFilter("ResHoly", ResHolyComboBox.SelectedItem, ResHolyCheckBox.Checked))
        filter.Append(GetResAttributeFilter("ResGrudge", ResGrudgeComboBox.SelectedItem, ResGrudgeCheckBox.Checked))

        ' Status ailments use the shorter scale 弱 < － < 耐 < 無, so they go through the status
        ' variant, which accepts no 反 or 吸 levels.
        filter.Append(GetResStatusFilter("ResPoison", ResPoisonComboBox.SelectedItem, ResPoisonCheckBox.Checked))
        filter.Append(GetResStatusFilter("ResPanic", ResPanicComboBox.SelectedItem, ResPanicCheckBox.Checked))
        filter.Append(GetResStatusFilter("ResSleep", ResSleepComboBox.SelectedItem, ResSleepCheckBox.Checked))
        filter.Append(GetResStatusFilter("ResBind", ResBindComboBox.SelectedItem, ResBindCheckBox.Checked))
        filter.Append(GetResStatusFilter("ResCold", ResColdComboBox.SelectedItem, ResColdCheckBox.Checked))

        '使用不可悪魔
        Dim lockedFilter As New Text.StringBuilder()
        ' This builds a conjunction of Name <> tests, one for each unchecked locked devil. For
        ' example, unchecking A and B gives " AND ( Name <> 'A' AND Name <> 'B')".
        For i As Integer = 0 To LockedCheckedListBox.Items.Count - 1
            Dim lockeddevil As DDS4DataSet.DevilsRow = DirectCast(LockedCheckedListBox.Items(i), DDS4DataSet.DevilsRow)

            If LockedCheckedListBox.GetItemChecked(i) Then
                ' チェックされている場合は無視
                Continue For
            Else
                ' チェックされていない場合はフィルタに登録
                If lockedFilter.Length > 0 Then lockedFilter.Append(" AND ")
                lockedFilter.Append("Name <> '" & Replace(lockeddevil.Name, "'", "''") & "'")
            End If
        Next
        ' The group is appended only when at least one devil is unchecked, so an empty pair of
        ' parentheses never reaches the filter.
        If lockedFilter.Length > 0 Then
            filter.Append(" AND ( " & lockedFilter.ToString() & ")")
        End If

        'スキル
        filter.Append(GetSkillFilter())

        '結果フォームにフィルタを適用
        Try
            ' Assigning Filter parses the expression; if it throws, the full filter text is shown
            ' in a message box and the MDI parent is closed.
            _parent.ResultForm.DevilsBindingSource.Filter = filter.ToString()
        Catch ex As Exception
            MessageBox.Show("フィルターエラーが発生しました。" & vbCrLf & _
                            "お手数ですが以下の文字列を作者までお願いします。" & _
                            vbCrLf & vbCrLf & filter.ToString(), _
                            My.Application.Info.ProductName, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            _parent.Close()
        End Try

        ' The binding source count reflects only the rows that pass the filter just applied.
        _parent.ResultForm.Text = "検索結果：" & _parent.ResultForm.DevilsBindingSource.Count & "件"

        'データグリッドビューへの色つけを行う．
        For Each Row As DataGridViewRow In _parent.ResultForm.DataGridView1.Rows
            Dim di As DataRowView = DirectCast(Row.DataBoundItem, DataRowView)
            If CBool(di("IsSpecial")) Then
                '特殊合体は薄水色に色づけ
                Row.DefaultCellStyle.BackColor = Color.FromArgb(238, 255, 255)
            ElseIf CBool(di("IsError")) Then
                '合体事故は薄紅色に色づけ
                Row.DefaultCellStyle.BackColor = Color.FromArgb(255, 238, 238)
            End If
        Next
    End Sub
    
    ''' <summary>
    ''' ユニットフィルタを作成し，フィルタ用文字列ビルダーオブジェクトに追加します．
    ''' </summary>
    ''' <param name="base">フィルタを追加するフィルタ用文字列ビルダーオブジェクト．</param>
    ''' <remarks>
    ''' 基になるフィルタの最後にデフォルトで( filter ) AND ( unit ) の用に追加されます．
    ''' </remarks>
    Private Sub SetUnitFilter(ByVal base As Text.StringBuilder)
        'ユニットフィルタを格納するための文字列ビルダーオブジェクトを生成．
        Dim unit As New Text.StringBuilder()

        ' All three boxes are read with non-short-circuit And; when none is checked, the ID = -1
        ' clause makes the whole search match nothing.
        If Not NormalUnitCheckBox.Checked _
            And Not SpecialUnitCheckBox.Checked _
            And Not ErrorUnitCheckBox.Checked Then
            'すべての条件にチェックがない場合は表示しないようにID = -1 を追加．
            unit.Append("ID = -1")
        Else
            If NormalUnitCheckBox.Checked Then
                AppendFilter(unit, "IsSpecial = False AND IsError = False", "OR", True)
            End If

            If SpecialUnitCheckBox.Checked Then
                AppendFilter(unit, "IsSpecial = True", "OR", False)
            End If

            If ErrorUnitCheckBox.Checked Then
                AppendFilter(unit, "IsError = True", "OR", False)
            End If
        End If

        'フィルタ用文字列に追加．
        AppendFilter(base, unit.ToString(), "AND")
    End Sub

    Private Sub SetHpMpFilter(ByVal base As Text.StringBuilder)
        'HPMPフィルタを格納するための文字列ビルダーオブジェクトを生成．
        Dim hpmp As New Text.StringBuilder()

        If Not TypeHpCheckBox.Checked _
            And Not TypeBalanceCheckBox.Checked _
            And Not TypeMpCheckBox.Checked Then
            'すべての条件にチェックがない場合は表示しないようにID = -1 を追加．
            hpmp.Append("ID = -1")
        Else
            If TypeHpCheckBox.Checked Then
                AppendFilter(hpmp, "HPMPType = 1", "OR", False)
            End If

            If TypeBalanceCheckBox.Checked Then
                AppendFilter(hpmp, "HPMPType = 2", "OR", True)
            End If

            If TypeMpCheckBox.Checked Then
                AppendFilter(hpmp, "HPMPType = 3", "OR", False)
            End If
        End If

        'フィルタ用文字列に追加．
        AppendFilter(base, hpmp.ToString(), "AND")
    End Sub

    ''' <summary>
    ''' Each checked stat adds a clause requiring that stat column to be at least the row's own
    ''' Average column, and the clauses are joined with AND. When no stat is checked, parameter
    ''' stays empty and nothing is added to base.
    ''' </summary>
    Private Sub SetParameterFilter(ByVal base As Text.StringBuilder)
        'パラメータフィルタを格納するための文字列ビルダーオブジェクトを生成．
        Dim parameter As New Text.StringBuilder()

        If StrCheckBox.Checked Or DexCheckBox.Checked Or IntCheckBox.Checked _
            Or AgiCheckBox.Checked Or LucCheckBox.Checked Then
            If StrCheckBox.Checked Then
                AppendFilter(parameter, "STR >= Average", "AND", False)
            End If

            If DexCheckBox.Checked Then
                AppendFilter(parameter, "DEX >= Average", "AND", False)
            End If

            If IntCheckBox.Checked Then
                AppendFilter(parameter, "INT >= Average", "AND", False)
            End If

            If AgiCheckBox.Checked Then
                AppendFilter(parameter, "AGI >= Average", "AND", False)
            End If

            If LucCheckBox.Checked Then
                AppendFilter(parameter, "LUC >= Average", "AND", False)
            End If
        End If

        'フィルタ用文字列に追加．
        AppendFilter(base, parameter.ToString(), "AND")
    End Sub

    ''' <summary>
    ''' Each non-blank attack selection becomes an exact string match on its column, with quotes
    ''' doubled, and the matches are joined with AND. All-blank selections leave attack empty, so
    ''' base is unchanged.
    ''' </summary>
    Private Sub SetAttackFilter(ByVal base As Text.StringBuilder)
        'パラメータフィルタを格納するための文字列ビルダーオブジェクトを生成．
        Dim attack As New Text.StringBuilder

        '攻撃属性
        If AttackAttributeComboBox.SelectedIndex > 0 Then   'インデックス0は空欄のため無視
            AppendFilter(attack, "AttackAttribute = '" & Replace(AttackAttributeComboBox.SelectedItem.ToString(), "'", "''") & "'", "AND", False)
        End If

        '攻撃回数
        If AttackCountComboBox.SelectedIndex > 0 Then       'インデックス0は空欄のため無視
            AppendFilter(attack, "AttackCount = '" & Replace(AttackCountComboBox.SelectedItem.ToString(), "'", "''") & "'", "AND", False)
        End If

        '攻撃範囲
        If AttackRangeComboBox.SelectedIndex > 0 Then       'インデックス0は空欄のため無視
            AppendFilter(attack, "AttackRange = '" & Replace(AttackRangeComboBox.SelectedItem.ToString(), "'", "''") & "'", "AND", False)
        End If

        'フィルタ用文字列に追加．
        AppendFilter(base, attack.ToString(), "AND")
    End Sub

    ''' <summary>
    ''' Returns "" for a blank selection; otherwise it returns a clause that starts with " AND ".
    ''' The displayed "－" maps to the empty column value, and the levels rank 弱 &lt; '' &lt; 耐 &lt;
    ''' 無 &lt; 反 &lt; 吸.
    ''' </summary>
    Private Function GetResAttributeFilter(ByVal name As String, ByVal value As String, ByVal upper As Boolean) As String
        If value.Length = 0 Then
            '何もしない場合
            Return ""
        End If

        '表示文字列には注意(緊縛：耐)
        If value = "－" Then value = ""

        If Not upper Then
            '完全一致
            Return " AND " & name & " = '" & value & "'"
        Else
            'その値以上のフィルタを追加 
            Select Case value
                ' With upper set, the selected level and every higher level match; for example, 無
                ' gives 無 OR 反 OR 吸. 弱 falls to Case Else and adds no restriction, since every
                ' value is at or above it.
                Case ""
                    Return " AND ( " & name & " = '' OR " & name & " = '耐' OR " & name & " = '無' OR " & name & " = '反' OR " & name & " = '吸' )"
                Case "耐"
                    Return " AND ( " & name & " = '耐' OR " & name & " = '無' OR " & name & " = '反' OR " & name & " = '吸' )"
                Case "無"
                    Return " AND ( " & name & " = '無' OR " & name & " = '反' OR " & name & " = '吸' )"
                Case "反"
                    Return " AND ( " & name & " = '反' OR " & name & " = '吸' )"
                Case "吸"
                    Return " AND " & name & " = '吸'"
                Case Else
                    Return ""
            End Select
        End If
    End Function

    ''' <summary>
    ''' Same scheme as GetResAttributeFilter on the status scale 弱 &lt; '' &lt; 耐 &lt; 無, so 耐 with
    ''' upper matches 耐 or 無, and 弱 with upper adds nothing.
    ''' </summary>
    Private Function GetResStatusFilter(ByVal name As String, ByVal value As String, ByVal upper As Boolean) As String
        If value.Length = 0 Then
            '何もしない場合
            Return ""
        End If

        '表示文字列には注意(緊縛：耐)
        If value = "－" Then value = ""

        If Not upper Then
            '完全一致
            Return " AND " & name & " = '" & value & "'"
        Else
            'その値以上のフィルタを追加 
            Select Case value
                Case ""
                    Return " AND ( " & name & " = '' OR " & name & " = '耐' OR " & name & " = '無' )"
                Case "耐"
                    Return " AND ( " & name & " = '耐' OR " & name & " = '無' )"
                Case "無"
                    Return " AND " & name & " = '無'"
                Case Else
                    Return ""
            End Select
        End If
    End Function

    ''' <summary>
    ''' Collects one name list per skill row whose type is not index 0, then merges the lists by
    ''' union (OR radio button) or intersection (AND), and returns the result as an OR of Name
    ''' tests.
    ''' </summary>
    Private Function GetSkillFilter() As String
        ' 返り値は「 AND ID = # AND ( Name = '?' OR ... )」の形式を取る．

        ' 指定した検索方法，スキル名より必要な悪魔名称を格納した文字列のリスト
        ' スキルごとに要素を持つ
        Dim skills As New List(Of List(Of String))()

        If Skill1TypeComboBox.SelectedIndex > 0 Then    ' インデックス0では処理しない．
            ' スキル1の検索結果をリストに追加．
            skills.Add(GetEachSkillFilter(Skill1NameComboBox.SelectedItem, Skill1DefaultCheckBox.Checked))
        End If

        If Skill2TypeComboBox.SelectedIndex > 0 Then
            ' スキル2の検索結果をリストに追加．
            skills.Add(GetEachSkillFilter(Skill2NameComboBox.SelectedItem, Skill2DefaultCheckBox.Checked))
        End If

        If Skill3TypeComboBox.SelectedIndex > 0 Then
            ' スキル3の検索結果をリストに追加．
            skills.Add(GetEachSkillFilter(Skill3NameComboBox.SelectedItem, Skill3DefaultCheckBox.Checked))
        End If

        If Skill4TypeComboBox.SelectedIndex > 0 Then
            ' スキル4の検索結果をリストに追加．
            skills.Add(GetEachSkillFilter(Skill4NameComboBox.SelectedItem, Skill4DefaultCheckBox.Checked))
        End If

        If skills.Count = 0 Then
            ' スキル検索をしない場合．
            Return ""
        End If

        Dim devils As New List(Of String)()                     ' OR条件を保持するためのリスト
        ' OR example: skill lists {X, Y} and {Y, Z} give X, Y, Z, because Contains keeps each name
        ' only once.
        If SkillOrRadioButton.Checked Then
            'OR検索の場合，指定されたスキルを持つ悪魔を取得．
            For Each skill As List(Of String) In skills
                For Each devil As String In skill
                    If Not devils.Contains(devil) Then
                        ' リストに含まれていない場合リストに追加．
                        devils.Add(devil)
                    End If
                Next
            Next
        Else
            ' AND検索の場合，すべてのキーを含む項目のみをリストに残す．
            devils.AddRange(skills.Item(0))     ' 要素0以降に対してforeachをかけるため，リストに要素0を追加．
            ' AND example: starting from {X, Y}, each pass keeps only names also found in the next
            ' list, so adding {Y, Z} leaves Y; once the list empties, it stays empty.
            For i As Integer = 1 To skills.Count - 1
                Dim andDevils As New List(Of String)()          ' AND条件を保持するためのリスト
                For Each devil As String In skills.Item(i)
                    If devils.Contains(devil) Then
                        ' リストにすでに含まれていれば判定リストに追加．
                        andDevils.Add(devil)
                    End If
                Next
                devils = andDevils
            Next
        End If

        ' A non-empty clause is returned here so that active skill criteria with no matching devil
        ' yield no rows, instead of being dropped like the "" returned when no skill criteria are
        ' set.
        If devils.Count = 0 Then
            ' 該当する悪魔がいなければID=-1として返す．
            Return " AND ID = -1"
        End If

        ' 検索すべき悪魔のリストから検索用文字列を生成．
        Dim list As New Text.StringBuilder()

        For i As Integer = 0 To devils.Count - 1
            If list.Length > 0 Then list.Append(" OR ")
            list.Append("Name = '" & Replace(devils.Item(i), "'", "''") & "'")
        Next

        Return " AND ( " & list.ToString() & " )"
    End Function

    ''' <summary>
    ''' Queries the DevilSkill table for rows with the given skill name and returns their Name
    ''' column values; with instant set, only rows whose Lv is 0 count. No matching rows gives an
    ''' empty list.
    ''' </summary>
    Private Function GetEachSkillFilter(ByVal skill As String, ByVal instant As Boolean) As List(Of String)
        ' 返り値の形式に応じた検索用文字列．
        Dim filter As String = "Skill = '" & Replace(skill, "'", "''") & "'"

        'スキル初期の場合はフィルタに追加
        If instant Then
            filter &= " AND Lv = 0"
        End If

        '該当するスキルを持ち初期取得の条件を満たす悪魔のリスト
        Dim skillList As New List(Of String)()

        ' スキルデータに検索をかける．
        Dim rows() As DataRow = _parent.MainDataSet.DevilSkill.Select(filter)

        ' 検出された行に格納されている名称をリストに追加
        For Each row As DataRow In rows
            skillList.Add(CStr(row("Name")))
        Next

        Return skillList
    End Function

    ''' <summary>
    ''' Empty filters are ignored; otherwise op, padded with spaces, is written only when base
    ''' already has text, and the filter is wrapped in "( )" unless bracket is False. For example,
    ''' base "A", filter "B OR C" and op "AND" give "A AND ( B OR C )".
    ''' </summary>
    Private Sub AppendFilter(ByVal base As Text.StringBuilder, ByVal filter As String, ByVal op As String, Optional ByVal bracket As Boolean = True)
        If filter.Length > 0 Then
            If base.Length > 0 Then base.Append(" " & op & " ")

            If bracket Then
                base.Append("( " & filter & " )")
            Else
                base.Append(filter)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the sender in both ResControls groups and enables its check box only when the
    ''' selection is neither blank nor the last, highest level. The seven-item attribute list
    ''' enables indices 1–5 and the five-item status list enables indices 1–3; disabling never
    ''' clears Checked, which the search still reads.
    ''' </summary>
    Private Sub ResComboBox_SelectedIndexChanged(ByVal sender As System.Windows.Forms.ComboBox, ByVal e As System.EventArgs) Handles ResPhysicComboBox.SelectedIndexChanged, _
                                                                                                                                     ResGunComboBox.SelectedIndexChanged, _
                                                                                                                                     ResFireComboBox.SelectedIndexChanged, _
                                                                                                                                     ResIceComboBox.SelectedIndexChanged, _
                                                                                                                                     ResElectricComboBox.SelectedIndexChanged, _
                                                                                                                                     ResImpactComboBox.SelectedIndexChanged, _
                                                                                                                                     ResHolyComboBox.SelectedIndexChanged, _
                                                                                                                                     ResGrudgeComboBox.SelectedIndexChanged, _
                                                                                                                                     ResPoisonComboBox.SelectedIndexChanged, _
                                                                                                                                     ResPanicComboBox.SelectedIndexChanged, _
                                                                                                                                     ResSleepComboBox.SelectedIndexChanged, _
                                                                                                                                     ResBindComboBox.SelectedIndexChanged, _
                                                                                                                                     ResColdComboBox.SelectedIndexChanged
        Dim cbx As CheckBox = Nothing
        ' コンボボックスに対応するチェックボックスをディクショナリから取得する．
        For i As Integer = 0 To ResControls.Length - 1
            If ResControls(i).ContainsKey(sender) Then
                cbx = ResControls(i).Item(sender)
                Exit For
            End If
        Next

        If Not cbx Is Nothing Then
            ' チェックボックスが見つかった場合はコンボボックスの値に応じて有効化．
            cbx.Enabled = (sender.SelectedIndex > 0 And sender.SelectedIndex < sender.Items.Count - 1)
        Else
            ' 通常は起こりえないはず．
            Console.WriteLine("属性相性ComboBoxに対応するCheckBoxが見つかりませんでした。")
        End If
    End Sub

    ''' <summary>
    ''' Restores the default search state. Setting a combo's index to 0 raises its
    ''' SelectedIndexChanged handler only if the index actually changes, and that handler disables
    ''' the paired check box or reloads and disables the skill-name controls.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        NormalUnitCheckBox.Checked = True
        SpecialUnitCheckBox.Checked = True
        ErrorUnitCheckBox.Checked = True

        RaceComboBox.SelectedIndex = 0

        ' Min is set before Max; each assignment triggers the bound-narrowing handlers above,
        ' which end with the two controls spanning their full range.
        MinLvNumericUpDown.Value = MinLvNumericUpDown.Minimum
        MaxLvNumericUpDown.Value = MaxLvNumericUpDown.Maximum

        TypeHpCheckBox.Checked = True
        TypeBalanceCheckBox.Checked = True
        TypeMpCheckBox.Checked = True

        StrCheckBox.Checked = False
        DexCheckBox.Checked = False
        IntCheckBox.Checked = False
        AgiCheckBox.Checked = False
        LucCheckBox.Checked = False

        AttackAttributeComboBox.SelectedIndex = 0
        AttackCountComboBox.SelectedIndex = 0
        AttackRangeComboBox.SelectedIndex = 0

        ResPhysicComboBox.SelectedIndex = 0
        ResGunComboBox.SelectedIndex = 0
        ResFireComboBox.SelectedIndex = 0
        ResIceComboBox.SelectedIndex = 0
        ResElectricComboBox.SelectedIndex = 0
        ResImpactComboBox.SelectedIndex = 0
        ResHolyComboBox.SelectedIndex = 0
        ResGrudgeComboBox.SelectedIndex = 0

        ResPhysicCheckBox.Checked = False
        ResGunCheckBox.Checked = False
        ResFireCheckBox.Checked = False
        ResIceCheckBox.Checked = False
        ResElectricCheckBox.Checked = False
        ResImpactCheckBox.Checked = False
        ResHolyCheckBox.Checked = False
        ResGrudgeCheckBox.Checked = False

        ResPoisonComboBox.SelectedIndex = 0
        ResPanicComboBox.SelectedIndex = 0
        ResSleepComboBox.SelectedIndex = 0
        ResBindComboBox.SelectedIndex = 0
        ResColdComboBox.SelectedIndex = 0

        ResPoisonCheckBox.Checked = False
        ResPanicCheckBox.Checked = False
        ResSleepCheckBox.Checked = False
        ResBindCheckBox.Checked = False
        ResColdCheckBox.Checked = False

        SkillAndRadioButton.Checked = True
        Skill1TypeComboBox.SelectedIndex = 0
        Skill2TypeComboBox.SelectedIndex = 0
        Skill3TypeComboBox.SelectedIndex = 0
        Skill4TypeComboBox.SelectedIndex = 0

        Skill1DefaultCheckBox.Checked = False
        Skill2DefaultCheckBox.Checked = False
        Skill3DefaultCheckBox.Checked = False
        Skill4DefaultCheckBox.Checked = False

        ' All locked devils are re-checked, which means none of them is excluded by the next
        ' search.
        LockedCheckedListBox.BeginUpdate()
        For i As Integer = 0 To LockedCheckedListBox.Items.Count - 1
            LockedCheckedListBox.SetItemChecked(i, True)
        Next
        LockedCheckedListBox.EndUpdate()
    End Sub


    ''' <summary>
    ''' BeginUpdate and EndUpdate suppress repainting while every locked devil is marked as allowed.
    ''' </summary>
    Private Sub AllCheckButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCheckButton.Click
        LockedCheckedListBox.BeginUpdate()
        For i As Integer = 0 To LockedCheckedListBox.Items.Count - 1
            LockedCheckedListBox.SetItemChecked(i, True)
        Next
        LockedCheckedListBox.EndUpdate()
    End Sub

    ''' <summary>
    ''' Unchecking every item makes the next search exclude every locked devil by name.
    ''' </summary>
    Private Sub AllUncheckButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllUncheckButton.Click
        LockedCheckedListBox.BeginUpdate()
        For i As Integer = 0 To LockedCheckedListBox.Items.Count - 1
            LockedCheckedListBox.SetItemChecked(i, False)
        Next
        LockedCheckedListBox.EndUpdate()
    End Sub

    ''' <summary>
    ''' Reloads the paired name combo with the SkillList entry for the chosen type and selects its
    ''' first entry, so each type key needs a non-empty entry. The name combo and default check box
    ''' are enabled only for a type index above 0, the same test GetSkillFilter applies.
    ''' </summary>
    Private Sub SkillTypeComboBox_SelectedIndexChanged(ByVal sender As System.Windows.Forms.ComboBox, ByVal e As System.EventArgs) Handles Skill1TypeComboBox.SelectedIndexChanged, _
                                                                                                                                Skill2TypeComboBox.SelectedIndexChanged, _
                                                                                                                                Skill3TypeComboBox.SelectedIndexChanged, _
                                                                                                                                Skill4TypeComboBox.SelectedIndexChanged
        Dim combo As ComboBox = DirectCast(SkillControls(sender)(0), ComboBox)
        Dim cbox As CheckBox = DirectCast(SkillControls(sender)(1), CheckBox)

        combo.Items.Clear()
        combo.Items.AddRange(_parent.SkillList(CStr(sender.SelectedItem)))
        combo.SelectedIndex = 0

        combo.Enabled = sender.SelectedIndex > 0
        cbox.Enabled = sender.SelectedIndex > 0
    End Sub

End Class
