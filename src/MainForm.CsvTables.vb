' Loads game data from Shift_JIS CSV files into the typed tables of MainDataSet, with one loader
' per table. Each loader clears its table, reads the file through ReadCSV, and skips the header
' row. It checks the cells and throws an Exception whose message gives the file name, the 1-based
' line and the field. Devils must be loaded first, because the other loaders look up each devil
' name in MainDataSet.Devils, and the skill-based loaders also need MainDataSet.Skills to be
' filled already. SetDevilsTable also derives extra columns and updates the shared
' AttackAttributeList, AttackRangeList and AttackCountList. SetDevilSkillTable writes innate
' skills back into devil rows, and four loaders leave their table empty when the file does not
' exist.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Member Variables"

    '互換性表

    '攻撃属性

    '攻撃回数

    '攻撃範囲

#End Region

#Region "Private Method"
    'ほとんどのデータはここで追加されます。

    '悪魔テーブル
    Private Sub SetDevilsTable(ByVal input As String)
        ' The table is cleared before parsing, so an exception partway through leaves only the
        ' rows added before the bad line.
        MainDataSet.Devils.Clear()
        Dim FileName As String = System.IO.Path.GetFileName(input)
        Dim CSV As String()() = Me.ReadCSV(input)
        For i As Integer = 1 To CSV.Length - 1
            Dim values() As String = CSV(i)
            Dim Place As String = FileName & " の" & i + 1 & "行目の"

            ' Each devil row must have exactly 30 fields, and every later index from 0 to 29
            ' relies on this count.
            If values.Length <> 30 Then Throw New Exception(Place & "要素数が不正です。")
            Dim DRow As DDS4DataSet.DevilsRow = MainDataSet.Devils.NewDevilsRow
            Dim RaceIndex As Integer = GetRaceIndex(values(0))
            ' GetRaceIndex returns a negative value for an unknown race. An empty race gets its
            ' own message before the generic invalid-value one.
            If RaceIndex < 0 Then
                If values(0).Length = 0 Then Throw New Exception(Place & "種族が未設定です。")
                Throw New Exception(Place & "種族が不正な値です。")
            Else
                DRow.Race = values(0)
            End If

            If values(1).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            DRow.Name = values(1)

            ' From here on, error messages also name the race and devil, so a bad cell can be
            ' found without counting lines.
            Place = FileName & " の" & i + 1 & "行目(" & values(0) & " " & values(1) & ")の"

            If values(2).Length = 0 Then Throw New Exception(Place & "合体制限が未設定です。")
            ' The digits-only pattern rejects signs, spaces and decimals, and ReadCSV has already
            ' trimmed whitespace. A digit string too large for Int32 makes Convert.ToInt32 throw
            ' OverflowException instead of the message exception.
            If System.Text.RegularExpressions.Regex.IsMatch(values(2), "^[0-9]+$") = False Then Throw New Exception(Place & "合体制限が不正な値です。")
            Dim LockedInt As Integer = Convert.ToInt32(values(2))
            ' Flags accept only 0 or 1 after conversion, so a padded value such as "01" still
            ' counts as 1.
            If LockedInt <> 0 And LockedInt <> 1 Then Throw New Exception(Place & "合体制限が有効範囲外の値です。")
            DRow.Locked = LockedInt = 1

            If values(3).Length = 0 Then Throw New Exception(Place & "特殊合体が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(3), "^[0-9]+$") = False Then Throw New Exception(Place & "特殊合体が不正な値です。")
            Dim IsSpecialInt As Integer = Convert.ToInt32(values(3))
            If IsSpecialInt <> 0 And IsSpecialInt <> 1 Then Throw New Exception(Place & "特殊合体が有効範囲外の値です。")
            DRow.IsSpecial = IsSpecialInt = 1

            If values(4).Length = 0 Then Throw New Exception(Place & "合体エラーが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(4), "^[0-9]+$") = False Then Throw New Exception(Place & "合体エラーが不正な値です。")
            Dim IsErrorInt As Integer = Convert.ToInt32(values(4))
            If IsErrorInt <> 0 And IsErrorInt <> 1 Then Throw New Exception(Place & "合体エラーが有効範囲外の値です。")
            DRow.IsError = IsErrorInt = 1

            If values(5).Length = 0 Then Throw New Exception(Place & "Lvが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(5), "^[0-9]+$") = False Then Throw New Exception(Place & "Lvが不正な値です。")
            DRow.Lv = Convert.ToInt32(values(5))

            If values(6).Length = 0 Then Throw New Exception(Place & "HPが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(6), "^[0-9]+$") = False Then Throw New Exception(Place & "HPが不正な値です。")
            DRow.HP = Convert.ToInt32(values(6))

            If values(7).Length = 0 Then Throw New Exception(Place & "MPが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(7), "^[0-9]+$") = False Then Throw New Exception(Place & "MPが不正な値です。")
            DRow.MP = Convert.ToInt32(values(7))

            ' Integer HP / MP in VB gives a Double. Example: HP 120, MP 30, Lv 20 gives rate 4, so
            ' the type is 1, and HP99 = Ceiling(210 * 1.35 + 79 * 7) = Ceiling(836.5) = 837. MP 0
            ' with HP above 0 gives Infinity, which is type 1. HP and MP both 0 give NaN, which
            ' fails both tests and falls to type 2.
            Dim rate As Double = DRow.HP / DRow.MP
            If rate >= 3 Then
                DRow.HPMPType = 1
                DRow.HP99 = Math.Ceiling((7 * DRow.Lv + 70) * 1.35 + (99 - DRow.Lv) * 7)
            ElseIf rate < 1.5 Then
                DRow.HPMPType = 3
                DRow.HP99 = Math.Ceiling((7 * DRow.Lv + 70) * 0.67 + (99 - DRow.Lv) * 4)
            Else
                DRow.HPMPType = 2
                DRow.HP99 = Math.Ceiling((7 * DRow.Lv + 70) * 1.0 + (99 - DRow.Lv) * 6)
            End If

            If values(8).Length = 0 Then Throw New Exception(Place & "力が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(8), "^[0-9]+$") = False Then Throw New Exception(Place & "力が不正な値です。")
            DRow.STR = Convert.ToInt32(values(8))

            If values(9).Length = 0 Then Throw New Exception(Place & "技が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(9), "^[0-9]+$") = False Then Throw New Exception(Place & "技が不正な値です。")
            DRow.DEX = Convert.ToInt32(values(9))

            If values(10).Length = 0 Then Throw New Exception(Place & "魔が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(10), "^[0-9]+$") = False Then Throw New Exception(Place & "魔が不正な値です。")
            DRow.INT = Convert.ToInt32(values(10))

            If values(11).Length = 0 Then Throw New Exception(Place & "速が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(11), "^[0-9]+$") = False Then Throw New Exception(Place & "速が不正な値です。")
            DRow.AGI = Convert.ToInt32(values(11))

            If values(12).Length = 0 Then Throw New Exception(Place & "運が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(12), "^[0-9]+$") = False Then Throw New Exception(Place & "運が不正な値です。")
            DRow.LUC = Convert.ToInt32(values(12))

            ' The VB / operator gives a fractional mean of the five stats, for example 10, 12, 15,
            ' 9 and 11 average to 11.4.
            DRow.Average = (DRow.STR + DRow.DEX + DRow.INT + DRow.AGI + DRow.LUC) / 5

            ' There is no separate empty check for the resistance columns, so an empty cell passes
            ' only if CompatibilityList itself holds an empty string.
            If CompatibilityList.Contains(values(13)) = False Then Throw New Exception(Place & "物理相性が不正な値です。")
            DRow.ResPhysic = values(13)

            If CompatibilityList.Contains(values(14)) = False Then Throw New Exception(Place & "銃相性が不正な値です。")
            DRow.ResGun = values(14)

            If CompatibilityList.Contains(values(15)) = False Then Throw New Exception(Place & "火炎相性が不正な値です。")
            DRow.ResFire = values(15)

            If CompatibilityList.Contains(values(16)) = False Then Throw New Exception(Place & "氷結相性が不正な値です。")
            DRow.ResIce = values(16)

            If CompatibilityList.Contains(values(17)) = False Then Throw New Exception(Place & "電撃相性が不正な値です。")
            DRow.ResElectric = values(17)

            If CompatibilityList.Contains(values(18)) = False Then Throw New Exception(Place & "衝撃相性が不正な値です。")
            DRow.ResImpact = values(18)

            If CompatibilityList.Contains(values(19)) = False Then Throw New Exception(Place & "破魔相性が不正な値です。")
            DRow.ResHoly = values(19)

            If CompatibilityList.Contains(values(20)) = False Then Throw New Exception(Place & "呪殺相性が不正な値です。")
            DRow.ResGrudge = values(20)

            If CompatibilityList.Contains(values(21)) = False Then Throw New Exception(Place & "毒相性が不正な値です。")
            DRow.ResPoison = values(21)

            If CompatibilityList.Contains(values(22)) = False Then Throw New Exception(Place & "混乱相性が不正な値です。")
            DRow.ResPanic = values(22)

            If CompatibilityList.Contains(values(23)) = False Then Throw New Exception(Place & "睡眠相性が不正な値です。")
            DRow.ResSleep = values(23)

            If CompatibilityList.Contains(values(24)) = False Then Throw New Exception(Place & "緊縛相性が不正な値です。")
            DRow.ResBind = values(24)

            If CompatibilityList.Contains(values(25)) = False Then Throw New Exception(Place & "風邪相性が不正な値です。")
            DRow.ResCold = values(25)

            If values(26).Length = 0 Then Throw New Exception(Place & "通常攻撃の属性が未設定です。")
            ' Only attributes already present as keys are accepted. The value under each key is
            ' then increased by one, so after loading it holds how many devils use that attribute.
            If AttackAttributeList.ContainsKey(values(26)) = False Then Throw New Exception(Place & "通常攻撃の属性が不正な値です。")
            DRow.AttackAttribute = values(26)
            AttackAttributeList(values(26)) += 1

            If values(27).Length = 0 Then Throw New Exception(Place & "通常攻撃の最低攻撃回数が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(27), "^[0-9]+$") = False Then Throw New Exception(Place & "通常攻撃の最低攻撃回数が不正な値です。")
            DRow.MinAttackCount = Convert.ToInt32(values(27))

            If values(28).Length = 0 Then Throw New Exception(Place & "通常攻撃の最高攻撃回数が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(28), "^[0-9]+$") = False Then Throw New Exception(Place & "通常攻撃の最高攻撃回数が不正な値です。")
            DRow.MaxAttackCount = Convert.ToInt32(values(28))

            ' The attack value formula is picked by min + max, not by the pair itself. For
            ' example, 1 and 1 gives sum 2, so at Lv 20 the value is Round(4.2538 * 20 + 49.557) =
            ' Round(134.633) = 135. Any sum outside 2 to 5 throws.
            Select Case DRow.MinAttackCount + DRow.MaxAttackCount
                Case 2
                    DRow.AttackValue = Math.Round(4.2538 * DRow.Lv + 49.557)
                Case 3
                    DRow.AttackValue = Math.Round(2.9775 * DRow.Lv + 35.022)
                Case 4
                    DRow.AttackValue = Math.Round(2.2271 * DRow.Lv + 26.835)
                Case 5
                    DRow.AttackValue = Math.Round(1.5 * DRow.Lv + 42.5)
                Case Else
                    Throw New Exception(Place & "通常攻撃の最高攻撃回数が未知のパターンです。")
            End Select

            ' With a maximum of 0, AttackCount is left unset and nothing is added to
            ' AttackCountList. Otherwise the text is "2" for 2 and 2, or "1-3" for 1 and 3.
            If DRow.MaxAttackCount > 0 Then
                If DRow.MinAttackCount = DRow.MaxAttackCount Then
                    DRow.AttackCount = DRow.MinAttackCount.ToString
                Else
                    DRow.AttackCount = DRow.MinAttackCount.ToString & "-" & DRow.MaxAttackCount.ToString
                End If

                ' Each distinct count text is added once, keyed by a Double built from the range.
                If Me.AttackCountList.ContainsValue(DRow.AttackCount) = False Then
                    ' The key is the mean of the range plus small fractions that keep ranges with
                    ' the same mean apart. For 1-3 the mean is 6 / 3 = 2, plus 0.001 + 0.03,
                    ' giving 2.031. For a fixed 2 the key is 2 + 0.002 + 0.02 = 2.022.
                    Dim key As Double = 0
                    For x As Integer = DRow.MinAttackCount To DRow.MaxAttackCount
                        key += x
                    Next
                    key /= DRow.MaxAttackCount - DRow.MinAttackCount + 1
                    key += (DRow.MinAttackCount * 0.001) + (DRow.MaxAttackCount * 0.01)
                    Me.AttackCountList.Add(key, DRow.AttackCount)
                End If
            End If

            If values(29).Length = 0 Then Throw New Exception(Place & "通常攻撃の範囲が未設定です。")
            ' The range column follows the same rule as the attribute column: only keys already
            ' present in AttackRangeList are accepted, and each accepted use increases that key's
            ' count.
            If AttackRangeList.ContainsKey(values(29)) = False Then Throw New Exception(Place & "通常攻撃の範囲が不正な値です。")
            DRow.AttackRange = values(29)
            AttackRangeList(values(29)) += 1

            ' The ID groups devils by race and, within a race, puts higher levels first. Example:
            ' race index 3 at Lv 20 gives 300 + 80 = 380, and Lv 30 gives 370. Within one race
            ' block this holds for levels 1 to 99.
            DRow.ID = GetRaceIndex(DRow.Race) * 100 + (100 - DRow.Lv)

            MainDataSet.Devils.Rows.Add(DRow)
        Next
    End Sub

    '悪魔スキルテーブル
    Private Sub SetDevilSkillTable(ByVal input As String)
        ' This needs Devils and Skills already loaded, because both the devil name and the skill
        ' name are checked by DataTable.Select lookups.
        MainDataSet.DevilSkill.Clear()
        Dim FileName As String = System.IO.Path.GetFileName(input)
        Dim CSV As String()() = Me.ReadCSV(input)
        For i As Integer = 1 To CSV.Length - 1
            Dim values() As String = CSV(i)
            Dim Place As String = FileName & " の" & i + 1 & "行目の"

            ' Each row holds a devil name, a skill name and a learning level.
            If values.Length <> 3 Then Throw New Exception(Place & "要素数が不正です。")
            Dim DRow As DDS4DataSet.DevilSkillRow = MainDataSet.DevilSkill.NewDevilSkillRow

            If values(0).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MainDataSet.Devils.Select("Name = '" & values(0) & "'").Length = 0 Then Throw New Exception(Place & "の名前(" & values(0) & ")が不正な値です。")
            DRow.Name = values(0)

            If values(1).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MainDataSet.Skills.Select("Name = '" & values(1) & "'").Length = 0 Then Throw New Exception(Place & "のスキル(" & values(1) & ")が不正な値です。")
            DRow.Skill = values(1)

            Place = FileName & " の" & i + 1 & "行目(" & values(0) & " " & values(1) & ")の"

            If values(2).Length = 0 Then Throw New Exception(Place & "Lvが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(2), "^[0-9]+$") = False Then Throw New Exception(Place & "Lvが不正な値です。")
            DRow.Lv = Convert.ToInt32(values(2))

            ' The row is added first, and then level 0 is treated as an innate skill and copied
            ' into the devil row.
            MainDataSet.DevilSkill.Rows.Add(DRow)

            If DRow.Lv = 0 Then
                ' Index 0 is safe here because the name was already found in Devils above.
                Dim Devil As DDS4DataSet.DevilsRow = CType(MainDataSet.Devils.Select("Name = '" & DRow.Name & "'")(0), DDS4DataSet.DevilsRow)
                ' Innate skills fill SkillA1 to SkillA4 in CSV order, each going to the first
                ' empty slot. A fifth level-0 skill for the same devil is stored in DevilSkill but
                ' not in any slot.
                If Devil.SkillA1.Length = 0 Then
                    Devil.SkillA1 = DRow.Skill
                ElseIf Devil.SkillA2.Length = 0 Then
                    Devil.SkillA2 = DRow.Skill
                ElseIf Devil.SkillA3.Length = 0 Then
                    Devil.SkillA3 = DRow.Skill
                ElseIf Devil.SkillA4.Length = 0 Then
                    Devil.SkillA4 = DRow.Skill
                End If
            End If
        Next
    End Sub

    'スキル変異テーブル
    Private Sub SetSkillChangeTable(ByVal input As String)
        ' Clearing happens before the existence check, so a missing file leaves the table empty
        ' rather than keeping older rows.
        MainDataSet.SkillChange.Clear()
        If System.IO.File.Exists(input) = False Then Exit Sub
        Dim FileName As String = System.IO.Path.GetFileName(input)
        Dim CSV As String()() = Me.ReadCSV(input)
        For i As Integer = 1 To CSV.Length - 1
            Dim values() As String = CSV(i)
            Dim Place As String = FileName & " の" & i + 1 & "行目の"

            If values.Length <> 5 Then Throw New Exception(Place & "要素数が不正です。")
            Dim DRow As DDS4DataSet.SkillChangeRow = MainDataSet.SkillChange.NewSkillChangeRow

            ' An empty devil name is stored as it is without a lookup. Any other name must exist
            ' in Devils.
            If values(0).Length = 0 Then
                DRow.Name = values(0)
            Else
                If MainDataSet.Devils.Select("Name = '" & values(0) & "'").Length = 0 Then Throw New Exception(Place & "の名前(" & values(0) & ")が不正な値です。")
                DRow.Name = values(0)
            End If

            ' An empty level is stored as -1, so later code can tell a missing level apart from
            ' level 0.
            If values(1).Length = 0 Then
                DRow.Lv = -1
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(values(1), "^[0-9]+$") = False Then Throw New Exception(Place & "Lvが不正な値です。")
                DRow.Lv = Convert.ToInt32(values(1))
            End If

            If values(2).Length = 0 Then Throw New Exception(Place & "変異元スキルが未設定です。")
            If MainDataSet.Skills.Select("Name = '" & values(2) & "'").Length = 0 Then Throw New Exception(Place & "の変異元スキル(" & values(2) & ")が不正な値です。")
            DRow.InputSkill = values(2)

            If values(3).Length = 0 Then Throw New Exception(Place & "変異先スキルが未設定です。")
            If MainDataSet.Skills.Select("Name = '" & values(3) & "'").Length = 0 Then Throw New Exception(Place & "の変異先スキル(" & values(3) & ")が不正な値です。")
            DRow.OutputSkill = values(3)

            ' An empty SHC cell also becomes -1. Digits are not range-checked here, unlike the 0/1
            ' flags.
            If values(4).Length = 0 Then
                DRow.SHC = -1
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(values(4), "^[0-9]+$") = False Then Throw New Exception(Place & "スキルハイコンバータの有無が不正な値です。")
                DRow.SHC = Convert.ToInt32(values(4))
            End If

            ' Both skills were checked to exist just above, so index 0 is present. RankMove is
            ' output rank minus input rank, for example rank 2 to rank 5 gives 3.
            DRow.InputRank = CInt(MainDataSet.Skills.Select("Name = '" & DRow.InputSkill & "'")(0)("Rank"))
            DRow.OutputRank = CInt(MainDataSet.Skills.Select("Name = '" & DRow.OutputSkill & "'")(0)("Rank"))
            DRow.RankMove = DRow.OutputRank - DRow.InputRank

            MainDataSet.SkillChange.Rows.Add(DRow)
        Next
    End Sub

    '合体事故テーブル
    Private Sub SetUnitErrorTable(ByVal input As String)
        ' Like the other optional tables, this ends up empty when the file is missing.
        MainDataSet.UnitError.Clear()
        If System.IO.File.Exists(input) = False Then Exit Sub
        Dim FileName As String = System.IO.Path.GetFileName(input)
        Dim CSV As String()() = Me.ReadCSV(input)
        For i As Integer = 1 To CSV.Length - 1
            Dim values() As String = CSV(i)
            Dim Place As String = FileName & " の" & i + 1 & "行目の"

            If values.Length <> 7 Then Throw New Exception(Place & "要素数が不正です。")
            Dim DRow As DDS4DataSet.UnitErrorRow = MainDataSet.UnitError.NewUnitErrorRow

            ' An empty first column means False. Otherwise it must be 0 or 1.
            If values(0).Length = 0 Then
                DRow.IsRate = False
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(values(0), "^[0-9]+$") = False Then Throw New Exception(Place & "全報告フラグが不正な値です。")
                Dim IsRateInt As Integer = Convert.ToInt32(values(0))
                If IsRateInt <> 0 And IsRateInt <> 1 Then Throw New Exception(Place & "全報告フラグが有効範囲外の値です。")
                DRow.IsRate = IsRateInt = 1
            End If

            If values(1).Length = 0 Then Throw New Exception(Place & "Lvが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(1), "^[0-9]+$") = False Then Throw New Exception(Place & "Lvが不正な値です。")
            DRow.Lv = Convert.ToInt32(values(1))

            ' The lookups run before the empty checks, but the empty checks are tested first, so
            ' an empty name still gets the "not set" message.
            Dim MaterialRowsA() As DataRow = MainDataSet.Devils.Select("Name = '" & values(2) & "'")
            Dim MaterialRowsB() As DataRow = MainDataSet.Devils.Select("Name = '" & values(3) & "'")

            If values(2).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MaterialRowsA.Length = 0 Then Throw New Exception(Place & "の名前(" & values(2) & ")が不正な値です。")
            If values(3).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MaterialRowsB.Length = 0 Then Throw New Exception(Place & "の名前(" & values(3) & ")が不正な値です。")

            ' The two materials are stored in ID order, so the same pair gets the same MaterialA
            ' and MaterialB whichever column order the CSV uses. Example: IDs 215 and 380 put the
            ' 215 devil in MaterialA. Equal IDs take the Else branch.
            If MaterialRowsA(0)("ID") < MaterialRowsB(0)("ID") Then
                DRow.MaterialA = values(2)
                DRow.MaterialB = values(3)
            Else
                DRow.MaterialA = values(3)
                DRow.MaterialB = values(2)
            End If

            If values(4).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MainDataSet.Devils.Select("Name = '" & values(4) & "'").Length = 0 Then Throw New Exception(Place & "の名前(" & values(4) & ")が不正な値です。")
            DRow.NResult = values(4)

            If values(5).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MainDataSet.Devils.Select("Name = '" & values(5) & "'").Length = 0 Then Throw New Exception(Place & "の名前(" & values(5) & ")が不正な値です。")
            DRow.EResult = values(5)

            ' The description is stored without any check, and an empty string is allowed.
            DRow.Description = values(6)

            MainDataSet.UnitError.Rows.Add(DRow)
        Next
    End Sub

    'スキルプラグインテーブル
    Private Sub SetSkillPluginTable(ByVal input As String)
        ' Each row ties an existing devil to an existing skill, so both Devils and Skills must be
        ' loaded first.
        MainDataSet.SkillPlugin.Clear()
        If System.IO.File.Exists(input) = False Then Exit Sub
        Dim FileName As String = System.IO.Path.GetFileName(input)
        Dim CSV As String()() = Me.ReadCSV(input)
        For i As Integer = 1 To CSV.Length - 1
            Dim values() As String = CSV(i)
            Dim Place As String = FileName & " の" & i + 1 & "行目の"

            If values.Length <> 2 Then Throw New Exception(Place & "要素数が不正です。")
            Dim DRow As DDS4DataSet.SkillPluginRow = MainDataSet.SkillPlugin.NewSkillPluginRow

            If values(0).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MainDataSet.Devils.Select("Name = '" & values(0) & "'").Length = 0 Then Throw New Exception(Place & "の名前(" & values(0) & ")が不正な値です。")
            DRow.Name = values(0)

            If values(1).Length = 0 Then Throw New Exception(Place & "スキルが未設定です。")
            If MainDataSet.Skills.Select("Name = '" & values(1) & "'").Length = 0 Then Throw New Exception(Place & "のスキル(" & values(1) & ")が不正な値です。")
            DRow.Skill = values(1)

            MainDataSet.SkillPlugin.Rows.Add(DRow)
        Next
    End Sub

    'HP・MPテーブル
    Private Sub SetHpMpTable(ByVal input As String)
        ' Stores per-devil HP and MP values with their growth rates. All four numbers are
        ' digits-only, with no range check beyond Int32 conversion.
        MainDataSet.HpMp.Clear()
        If System.IO.File.Exists(input) = False Then Exit Sub
        Dim FileName As String = System.IO.Path.GetFileName(input)
        Dim CSV As String()() = Me.ReadCSV(input)
        For i As Integer = 1 To CSV.Length - 1
            Dim values() As String = CSV(i)
            Dim Place As String = FileName & " の" & i + 1 & "行目の"

            If values.Length <> 5 Then Throw New Exception(Place & "要素数が不正です。")
            Dim DRow As DDS4DataSet.HpMpRow = MainDataSet.HpMp.NewHpMpRow

            If values(0).Length = 0 Then Throw New Exception(Place & "名前が未設定です。")
            If MainDataSet.Devils.Select("Name = '" & values(0) & "'").Length = 0 Then Throw New Exception(Place & "名前(" & values(0) & ")が不正な値です。")
            DRow.Name = values(0)

            If values(1).Length = 0 Then Throw New Exception(Place & "HPが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(1), "^[0-9]+$") = False Then Throw New Exception(Place & "HPが不正な値です。")
            DRow.HP = Convert.ToInt32(values(1))

            If values(2).Length = 0 Then Throw New Exception(Place & "HP上昇率が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(2), "^[0-9]+$") = False Then Throw New Exception(Place & "HP上昇率が不正な値です。")
            DRow.HPRate = Convert.ToInt32(values(2))

            If values(3).Length = 0 Then Throw New Exception(Place & "MPが未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(3), "^[0-9]+$") = False Then Throw New Exception(Place & "MPが不正な値です。")
            DRow.MP = Convert.ToInt32(values(3))

            If values(4).Length = 0 Then Throw New Exception(Place & "MP上昇率が未設定です。")
            If System.Text.RegularExpressions.Regex.IsMatch(values(4), "^[0-9]+$") = False Then Throw New Exception(Place & "MP上昇率が不正な値です。")
            DRow.MPRate = Convert.ToInt32(values(4))

            MainDataSet.HpMp.Rows.Add(DRow)
        Next
    End Sub

    'CSV読み込み
    Private Function ReadCSV(ByVal input As String) As String()()
        Dim Result As New List(Of String())
        ' The file is read as Shift_JIS, split on commas, with quoted fields allowed and
        ' surrounding whitespace trimmed. A cell holding only spaces therefore arrives as an empty
        ' string and hits the loaders' "not set" checks.
        Dim Parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(input, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
        Parser.Delimiters = New String() {","}
        Parser.HasFieldsEnclosedInQuotes = True
        Parser.TrimWhiteSpace = True
        ' Finally closes the parser, and with it the file, even when reading throws.
        Try
            While Not Parser.EndOfData
                Result.Add(Parser.ReadFields())
            End While
        Finally
            Parser.Close()
        End Try
        ' The header row is included in the result, which is why every loader starts at index 1.
        ' An empty file returns an empty array, so the loaders add no rows.
        Return Result.ToArray()
    End Function

#End Region

End Class
