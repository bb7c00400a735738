Imports DevilsRow = DDS4DB.DDS4DataSet.DevilsRow

Public Class WikiExports
    ''' <summary>
    ''' The folder sits beside the entry assembly. Several tests create it and one deletes it, which
    ''' relies on the assembly-wide switch against parallel runs.
    ''' </summary>
    Private Shared ReadOnly WikiFolder As String = Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location), "Wiki")

    ''' <summary>Starts the program with a Wiki folder beside it, runs one export, after the given change to the loaded data, and reads the file it wrote.</summary>
    Private Shared Function Export(ByVal item As Func(Of DDS4DB.MainForm, ToolStripMenuItem), ByVal file As String, Optional ByVal encoding As String = "utf-8", Optional ByVal change As Action(Of DDS4DB.MainForm) = Nothing) As String()
        ' The Wiki menu is shown only when this folder exists at start-up, so the folder is made
        ' before the form starts.
        Directory.CreateDirectory(WikiFolder)
        Using f As DDS4DB.MainForm = StartMainForm()
            ' The change runs on the freshly loaded data before the click, so the export sees the
            ' edited rows.
            If change IsNot Nothing Then change(f)
            Assert.True(f.WikiToolStripMenuItem.Visible)
            ' Visibility and enablement are checked first, so a hidden or disabled item fails
            ' clearly instead of producing a click that does nothing.
            Assert.True(item(f).Enabled)
            item(f).PerformClick()
            f.Close()
        End Using
        ' The file is read after the form is disposed, in the encoding the export uses: UTF-8
        ' unless the caller names another.
        Return IO.File.ReadAllLines(Path.Combine(WikiFolder, file), Text.Encoding.GetEncoding(encoding))
    End Function

    <Fact>
    Public Sub SkillHoldersListsEachSkillsDevilsByLevel()
        Dim lines As String() = Export(Function(f) f.SkillHolderToolStripMenuItem, "スキル所持悪魔.csv", "Shift_JIS")
        ' There is one line per skill, matching the 45 skills the shipped table holds. A skill no
        ' devil holds still gets a line, with empty holder columns.
        Assert.Equal(45, lines.Length)
        Assert.Contains("ゴッドハンド,物理,物理,,", lines)
        ' A starting skill shows the devil's Lv, a learned one the Lv it is learned at as Lv+n.
        Assert.Contains("英傑 ジャンヌ・ダルク(49)", lines.Single(Function(l) l.StartsWith("アギ,魔法,火炎,")))
        Assert.Contains("英傑 ジャンヌ・ダルク(49+2)", lines.Single(Function(l) l.StartsWith("ブフ,魔法,氷結,")))
        For Each line As String In lines
            ' Each (Lv) or (Lv+n) becomes one level, Lv plus n, so (49+2) counts as 51. The next
            ' check needs these levels in ascending order on every line.
            Dim levels As Integer() = Text.RegularExpressions.Regex.Matches(line, "\((\d+)(?:\+(\d+))?\)").Cast(Of Text.RegularExpressions.Match)().
                Select(Function(m) CInt(m.Groups(1).Value) + If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)).ToArray()
            Assert.Equal(levels.OrderBy(Function(l) l), levels)
        Next
    End Sub

    <Fact>
    Public Sub SkillChangeWritesItsFiveSections()
        Dim lines As String() = Export(Function(f) f.WikiChangeToolStripMenuItem, "スキル変異.txt")
        Assert.Equal({"【コスト不明スキル】", "・ドロップアップ", "・勝利の雄叫び"}, lines.Take(3))
        ' A skill no devil holds, with the skills one and two ranks below it.
        Assert.Contains("|ゴッドハンド|メディアラハン|マハラギダイン|", lines)
        ' A change shows the rank difference in brackets: +8 up to ゴッドハンド and -3 down to ディア.
        Assert.Contains("・ブレイブザッパー>ゴッドハンド(+8)", lines)
        Assert.Contains("・ハマ>ディア(-3)", lines)
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("・アギ>ディア"))
        ' Rank 2 without SHC: four changes, one each of -1, +1, +2 and +3.
        Assert.Contains(lines, Function(l) l.StartsWith("|BGCOLOR(#eee):RIGHT:2|BGCOLOR(white):RIGHT:4|BGCOLOR(white):CENTER:-|BGCOLOR(white):RIGHT:25.0%|BGCOLOR(white):CENTER:-|BGCOLOR(white):RIGHT:25.0%|BGCOLOR(white):RIGHT:25.0%|BGCOLOR(white):RIGHT:25.0%|BGCOLOR(#eee):RIGHT:3|"))
        ' Rank 7 has no changes, so its row holds 0 and joined cells ending in a single -.
        Assert.Contains(lines, Function(l) l.StartsWith("|BGCOLOR(#eee):RIGHT:7|BGCOLOR(white):RIGHT:0|>|>|>|>|>|BGCOLOR(white):CENTER:-|"))
        Assert.Contains("|RIGHT:15|RIGHT:18|メディアラハン|CENTER:-|RIGHT:2|RIGHT:100.0%|CENTER:-|CENTER:-|", lines)
        ' A skill with a zero count is still listed, greyed with #ddd and shown as 0.0%.
        Assert.Contains("|~|~|BGCOLOR(#ddd):ジオ|BGCOLOR(#ddd):CENTER:-|BGCOLOR(#ddd):RIGHT:0|BGCOLOR(#ddd):RIGHT:0.0%|BGCOLOR(#ddd):CENTER:-|BGCOLOR(#ddd):CENTER:-|", lines)
    End Sub

    <Fact>
    Public Sub PluginTableGroupsDevilsIntoFourRegions()
        Dim lines As String() = Export(Function(f) f.WikiPluginToolStripMenuItem, "即戦力プラグイン.txt")
        ' The devils split into four collapsible regions, each named by the first and last race in
        ' it, and every region is closed.
        Assert.Equal({"#region(close,大天使～妖樹)", "#region(close,魔神～妖虫)", "#region(close,破壊神～幽鬼)", "#region(close,精霊～屍鬼)"}, lines.Where(Function(l) l.StartsWith("#region")))
        Assert.Equal(4, lines.Count(Function(l) l = "#endregion"))
        Assert.Equal("#endregion", lines.Last())
        ' Skills at two ranks colour the devil pink; skills at one rank share a row.
        Assert.Contains("|CENTER:妖鳥|BGCOLOR(#fee):タイホウ(57)|BGCOLOR(#fee):アギダイン|BGCOLOR(#fee):RIGHT:12|", lines)
        Assert.Contains("|~|~|BGCOLOR(#fee):マハラギダイン|BGCOLOR(#fee):RIGHT:14|", lines)
        Assert.Contains("|~|ルフ(51)|ジオンガ&br()ザンマ|RIGHT:6|", lines)
        Assert.Contains("|~|ハーピー(9)|&color(red){メギドラオン}|RIGHT:17|", lines)
        Assert.Contains("|~|カハク(14)|ドロップアップ|RIGHT:99|", lines)
        ' A devil with no listed skill gets grey empty cells.
        Assert.Contains("|~|BGCOLOR(#eee):タクヒ(29)|BGCOLOR(#eee):|BGCOLOR(#eee):|", lines)
        ' ブフ appears in exactly one skill cell across the whole table.
        Assert.Single(lines, Function(l) l.Contains("{ブフ|") OrElse l.EndsWith(":ブフ|BGCOLOR(#fee):RIGHT:2|"))

        ' A listed devil that the devils table lacks is left out of the table.
        lines = Export(Function(f) f.WikiPluginToolStripMenuItem, "即戦力プラグイン.txt", change:=Sub(f) f.MainDataSet.Devils.FindByName("タクヒ").Name = "タクヒX")
        ' The renamed devil vanishes from the file entirely, and the last region is still closed.
        Assert.DoesNotContain(lines, Function(l) l.Contains("タクヒ"))
        Assert.Equal("#endregion", lines.Last())
    End Sub

    <Fact>
    Public Sub FusionErrorsWriteGroupsSizesAndTheNornTally()
        Dim lines As String() = Export(Function(f) f.WikiErrorToolStripMenuItem, "合体エラー.txt")
        Assert.Contains("|英傑|RIGHT:61|ジークフリード||", lines)
        Assert.Contains("|~|RIGHT:49|ジャンヌ・ダルク||", lines)
        Assert.Contains("現在の''報告率''は、英傑14.3%、屍鬼14.3%、スライム21.4%です(英傑のみ報告された投稿は除外しています)。", lines)
        Assert.Equal({"#region(close,英傑)", "#region(close,屍鬼)", "#region(close,ランダム)", "#region(close,ハズレ)"}, lines.Where(Function(l) l.StartsWith("#region")))
        ' Lv 49 is shown between the neighbouring levels 36 and 61 of its race, greyed on each
        ' side.
        Assert.Contains(lines, Function(l) l.EndsWith("|英傑 ジャンヌ・ダルク|CENTER:&color(gray){36<}49&color(gray){<61}|CENTER:+4|ストック2体|"))
        Assert.Contains(lines, Function(l) l.EndsWith("|邪龍 ヤム|CENTER:&color(gray){62<}68&color(gray){<74}|CENTER:+5||"))
        ' The material with the lower ID comes first whichever order the row gives; a row repeating
        ' the one before it is written once.
        Dim vasuki As String() = lines.Where(Function(l) l.Contains("邪龍 ヴァスキ|")).ToArray()
        Assert.Single(vasuki)
        ' 58.0 is the mean of the material levels, (76 + 40) / 2. +22 is ヴァスキ's 86 less ブラックマリア's
        ' 64, shown in red. × marks the side with no neighbour.
        Assert.Equal("|RIGHT:80|女神 ノルン(76)&br()外道 マッドガッサー(40)|RIGHT:58.0|地母神 ブラックマリア|RIGHT:64|邪龍 ヴァスキ|CENTER:&color(gray){74<}86&color(gray){<×}|COLOR(red):CENTER:+22||", vasuki(0))
        Dim tally As Integer = Array.IndexOf(lines, "【ノルン+マッドガッサー=ブラックマリア】")
        ' After the heading come counts per error result, a blank line, then the same counts per
        ' level. ヴァスキ counts twice here though its table row is written once.
        Assert.Equal({"夜魔 シュウ(Lv.87)" & vbTab & "1", "邪龍 ヴァスキ(Lv.86)" & vbTab & "2", "邪龍 ファフニール(Lv.74)" & vbTab & "1", "",
                      "Lv.87" & vbTab & "1", "Lv.86" & vbTab & "2", "Lv.74" & vbTab & "1"}, lines.Skip(tally + 1))

        ' Without 英傑 results the first region opens without closing one, and an error result
        ' alone in its race has no neighbour on either side.
        lines = Export(Function(f) f.WikiErrorToolStripMenuItem, "合体エラー.txt", change:=
            Sub(f)
                ' Select returns an array, so removing rows while looping over it does not disturb
                ' the loop.
                For Each hero As DataRow In f.MainDataSet.UnitError.Select("EResult IN ('ジャンヌ・ダルク', 'ジークフリード', 'ヨシツネ')")
                    f.MainDataSet.UnitError.Rows.Remove(hero)
                Next
                Dim row As DDS4DB.DDS4DataSet.UnitErrorRow = f.MainDataSet.UnitError.NewUnitErrorRow()
                row.IsRate = True : row.Lv = 40 : row.MaterialA = "ケルピー" : row.MaterialB = "ショウジョウ" : row.NResult = "サラスヴァティ" : row.EResult = "アスラ" : row.Description = ""
                f.MainDataSet.UnitError.Rows.Add(row)
            End Sub)
        Dim regions As String() = lines.Where(Function(l) l.StartsWith("#region") OrElse l = "#endregion").ToArray()
        Assert.Equal({"#region(close,屍鬼)", "#region(close,ランダム)", "#region(close,ハズレ)"}, regions.Where(Function(l) l <> "#endregion"))
        ' Region and endregion lines must alternate, starting with #region, so no region is closed
        ' before one opens.
        Assert.Equal(Enumerable.Range(0, regions.Length).Select(Function(i) If(i Mod 2 = 0, "#region", "#endregion")), regions.Select(Function(l) l.Split("("c)(0)))
        Assert.Contains(lines, Function(l) l.Contains("|破壊神 アスラ|CENTER:&color(gray){×<}43&color(gray){<×}|"))
    End Sub

    <Fact>
    Public Sub HpMpWritesReportedValuesBackToTheirBase()
        Dim lines As String() = Export(Function(f) f.WikiHpMpToolStripMenuItem, "HPMP.txt")
        ' The export also writes HPMP.csv beside HPMP.txt, in Shift_JIS.
        Dim csv As String() = IO.File.ReadAllLines(Path.Combine(WikiFolder, "HPMP.csv"), Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.Equal({"#region(close,大天使～妖樹)", "#region(close,魔神～妖虫)", "#region(close,破壊神～幽鬼)", "#region(close,精霊～屍鬼)"}, lines.Where(Function(l) l.StartsWith("#region")))
        ' 5 of 233 devils are reported, and 5 / 233 ≈ 0.0215 is written as 2.1%.
        Assert.Equal("報告された悪魔は 5/233=2.1% です。", lines.Last())
        Using f As DDS4DB.MainForm = StartMainForm()
            Dim cell = Function(name As String) As String
                           Dim d As DevilsRow = f.MainDataSet.Devils.FindByName(name)
                           ' HPMPType 1, 2 or 3 picks the label, and the fixed columns end with
                           ' the devil's own HP.
                           Return "|" & d.Name & "|RIGHT:" & d.Lv & "|CENTER:" & {"HP型", "バランス型", "MP型"}(CInt(d.HPMPType) - 1) & "|BGCOLOR(#ffe):RIGHT:" & d.HP & "|"
                       End Function
            ' A boosted report worked back to the one reported without a boost is not repeated.
            Assert.Contains(lines, Function(l) l.EndsWith(cell("ピクシー") & "BGCOLOR(#ffe):RIGHT:60|BGCOLOR(#efd):RIGHT:" & f.MainDataSet.Devils.FindByName("ピクシー").MP & "|BGCOLOR(#efd):RIGHT:40|"))
            ' 331 at +10% is 301 before the boost.
            Assert.Contains(lines, Function(l) l.EndsWith(cell("ジャックフロスト") & "BGCOLOR(#ffe):RIGHT:(301)|BGCOLOR(#efd):RIGHT:" & f.MainDataSet.Devils.FindByName("ジャックフロスト").MP & "|BGCOLOR(#efd):RIGHT:100|"))
            ' An exact multiple stays exact: 484 and 242 at +10% are 440 and 220, not 441 and 221.
            Assert.Contains(lines, Function(l) l.EndsWith(cell("ガロット") & "BGCOLOR(#ffe):RIGHT:440|BGCOLOR(#efd):RIGHT:" & f.MainDataSet.Devils.FindByName("ガロット").MP & "|BGCOLOR(#efd):RIGHT:220|"))
            Dim cerberus As DevilsRow = f.MainDataSet.Devils.FindByName("ケルベロス")
            ' Two differing reports for the same devil are both written, in red, joined with
            ' &br().
            Assert.Contains(lines, Function(l) l.EndsWith(cell("ケルベロス") & "BGCOLOR(#ffe):RIGHT:COLOR(red):600&br()620|BGCOLOR(#efd):RIGHT:" & cerberus.MP & "|BGCOLOR(#efd):RIGHT:250|"))
            ' The csv drops every parenthesis, those of &br() too.
            Assert.Contains(cerberus.Race & ",ケルベロス,72," & lines.First(Function(l) l.Contains("|ケルベロス|")).Split("|"c)(4).Substring(7) & "," & cerberus.HP & ",600&br620," & cerberus.MP & ",250,", csv)
            Assert.Contains(csv, Function(l) l.StartsWith("妖精,ジャックフロスト,15,") AndAlso l.Contains(",301,"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WikiMenuNeedsTheFolderAndEachItemItsFile()
        Dim csvFolder As String = Path.Combine(Path.GetDirectoryName(WikiFolder), "csv")
        Dim optionalFiles As String() = {"cskill.csv", "pskill.csv", "error.csv", "hpmp.csv"}
        ' With no Wiki folder, the whole menu is hidden.
        If Directory.Exists(WikiFolder) Then Directory.Delete(WikiFolder, True)
        For Each file As String In optionalFiles
            ' The four optional files are renamed aside rather than deleted, so Finally can
            ' restore them.
            IO.File.Move(Path.Combine(csvFolder, file), Path.Combine(csvFolder, file & ".away"))
        Next
        Try
            Using f As DDS4DB.MainForm = StartMainForm()
                Assert.False(f.WikiToolStripMenuItem.Visible)
                ' The skill holder export needs none of the four files and stays enabled, while
                ' each other item is disabled here.
                Assert.Equal({True, False, False, False, False}, {f.SkillHolderToolStripMenuItem.Enabled, f.WikiChangeToolStripMenuItem.Enabled, f.WikiPluginToolStripMenuItem.Enabled, f.WikiErrorToolStripMenuItem.Enabled, f.WikiHpMpToolStripMenuItem.Enabled})
                f.Close()
            End Using
        Finally
            For Each file As String In optionalFiles
                ' The files are restored even when an assertion fails, since later tests start the
                ' program from them.
                IO.File.Move(Path.Combine(csvFolder, file & ".away"), Path.Combine(csvFolder, file))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub CompendiumGivesEachEntrysLvStatsAndSkillNames()
        ' The table holds 500 skills named S1 to S500 by ID, so the names an entry resolves to
        ' show which IDs it gave.
        Dim skills As New DDS4DB.DDS4DataSet.SkillsDataTable()
        For id As Integer = 1 To 500
            Dim r As DDS4DB.DDS4DataSet.SkillsRow = skills.NewSkillsRow()
            r.ID = id
            r.Name = "S" & id
            skills.Rows.Add(r)
        Next
        Dim z As New DDS4DB.Zensho(skills)
        Dim norn As DDS4DB.Zensho.ZenshoRow = z("ノルン")
        Assert.Equal({76, 71, 79, 102, 67, 94}, {norn.Lv, norn.STR, norn.DEX, norn.INT, norn.AGI, norn.LUC})
        ' ノルン's skills come out as the names of IDs 92 and 452 in this table.
        Assert.Equal({"S92", "S452"}, norn.Skill)
        Assert.True(z.ContainsKey("ゾンビコップ"))
        Assert.False(z.ContainsKey("のるん"))
        ' A missing name throws KeyNotFoundException, as ContainsKey predicts.
        Assert.Throws(Of KeyNotFoundException)(Function() z("のるん"))
        ' Every ID an entry names must be in the skills table.
        skills.FindByID(92).Delete()
        ' Deleting a row still in the Added state removes it, so the lookup of ID 92 finds nothing
        ' and the constructor throws.
        Assert.Throws(Of NullReferenceException)(Function() New DDS4DB.Zensho(skills))
    End Sub
End Class
