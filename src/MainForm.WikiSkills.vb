' Three menu handlers export data from MainDataSet into text files in a Wiki folder beside the
' executable, using wiki table markup. Each handler creates the folder if needed, opens a
' StreamWriter that overwrites the previous file, and queries the typed DataSet tables with
' DataTable.Select filter strings. The first writes one CSV record per skill, listing the devils
' that hold it in level order. The second writes several skill-change report sections. The third
' groups plugin skills by target devil and skill rank. The handlers share only the dataset and can
' run in any order.
Option Explicit On
Option Infer Off

Imports System.IO
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one line per Skills row: name, type and attribute, then one cell listing every devil
    ''' that has the skill, ordered by the level at which it is learned and then by devil ID.
    ''' </summary>
    Private Sub SkillHolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkillHolderToolStripMenuItem.Click
        Dim OutputFile As String
        Dim mywriter As StreamWriter
        Dim IsOutputRace As Boolean
        Dim SkillDevilRows As DataRow()
        Dim SkillDevilRow As DDS4DataSet.DevilSkillRow
        Dim i As Integer
        Dim SkillDevilList As SortedDictionary(Of String, DDS4DataSet.DevilSkillRow)
        Dim SkillDevil As DDS4DataSet.DevilSkillRow
        Dim SkillRow As DDS4DataSet.SkillsRow

        OutputFile = Path.Combine(My.Application.Info.DirectoryPath, "Wiki\スキル所持悪魔.csv")

        If (Not Directory.Exists(Path.GetDirectoryName(OutputFile))) Then
            My.Computer.FileSystem.CreateDirectory(Path.GetDirectoryName(OutputFile))
        End If

        ' Passing False for append truncates any earlier export. Only this handler writes
        ' Shift_JIS; the other two use the StreamWriter default encoding.
        mywriter = New StreamWriter(OutputFile, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

        For i = 0 To Me.MainDataSet.Skills.Count - 1
            SkillRow = Me.MainDataSet.Skills.Item(i)
            ' DataTable.Select returns rows in no guaranteed order, so the matches are re-sorted
            ' through the SortedDictionary below.
            SkillDevilRows = Me.MainDataSet.DevilSkill.Select("Skill = '" + SkillRow.Name + "'")
            SkillDevilList = New SortedDictionary(Of String, DDS4DataSet.DevilSkillRow)

            For Each SkillDevilRow In SkillDevilRows
                If (SkillDevilRow.Lv > 0) Then
                    ' The key is a two-digit level followed by a four-digit devil ID, so ordinal
                    ' string order means level first and then ID. A skill learned at Lv 7 by devil
                    ' 12 gives "070012". When Lv is 0, the devil's base level is used instead, so
                    ' base 25 and ID 3 give "250003". If the same key appears twice, Add throws.
                    SkillDevilList.Add(SkillDevilRow.Lv.ToString("00") + SkillDevilRow.DevilsRow.ID.ToString("0000"), SkillDevilRow)
                Else
                    SkillDevilList.Add(SkillDevilRow.DevilsRow.Lv.ToString("00") + SkillDevilRow.DevilsRow.ID.ToString("0000"), SkillDevilRow)
                End If
            Next SkillDevilRow

            mywriter.Write(SkillRow.Name + ",")
            mywriter.Write(SkillRow.Type + ",")
            mywriter.Write(SkillRow.Attribute + ",")
            ' The flag puts the &br() separator before every devil except the first.
            IsOutputRace = False

            For Each SkillDevil In SkillDevilList.Values
                If (IsOutputRace) Then
                    mywriter.Write("&br()")
                Else
                    IsOutputRace = True
                End If
                mywriter.Write(SkillDevil.DevilsRow.Race + " " + SkillDevil.DevilsRow.Name + "(")
                ' A Lv of 0 shows only the devil's base level. Otherwise the cell shows base level
                ' plus offset, so a base of 20 and a skill learned at 23 print "(20+3)".
                If (SkillDevil.Lv = 0) Then
                    mywriter.Write(SkillDevil.DevilsRow.Lv)
                Else
                    mywriter.Write(CStr(SkillDevil.DevilsRow.Lv) + "+" + CStr(SkillDevil.Lv - SkillDevil.DevilsRow.Lv))
                End If
                mywriter.Write(")")
            Next SkillDevil
            ' The record ends with a trailing comma, so each line has an empty fifth field.
            mywriter.Write("," + vbCrLf)
        Next i

        ' Close flushes the buffered text to disk. Without it, the end of the file can be lost.
        mywriter.Close()

    End Sub

    ''' <summary>
    ''' Builds one text report in sections. The sections are: skills with negative Cost, skills held
    ''' by no devil, changes whose rank shift is outside -2..+3, a rate table per input rank, a
    ''' totals row, and a table of all skills grouped by rank.
    ''' </summary>
    Private Sub WikiChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikiChangeToolStripMenuItem.Click
        Dim OutputFile As String = Path.Combine(My.Application.Info.DirectoryPath, "Wiki\スキル変異.txt")
        Dim mywriter As StreamWriter
        Dim ary_RankMove As Integer()
        Dim ary_RankCount As Integer()
        Dim ary_ChangeCount As Integer()
        Dim ary_RankedChangeCount As Integer()
        Dim ary_Choose As String() '0から見て奇数行だけ色付け
        Dim SkillDBRows As DataRow()
        Dim SkillDBRow As DataRow
        Dim strBuilder_InputSkill As StringBuilder
        Dim strBuilder_NextSkill As StringBuilder


        Dim InputSkillRow As DataRow()
        Dim InputSkillRow1 As DataRow
        Dim SHC As Integer
        Dim InputSkill2 As Integer
        Dim OutputSkill As Integer
        Dim OutputSkill2 As Integer
        Dim OutputSkillRows As DataRow()
        Dim i As Integer
        Dim k As Integer
        Dim strOutput As String


        If (Not Directory.Exists(Path.GetDirectoryName(OutputFile))) Then
            My.Computer.FileSystem.CreateDirectory(Path.GetDirectoryName(OutputFile))
        End If

        mywriter = New StreamWriter(OutputFile)

        '●コスト不明スキル一覧
        SkillDBRows = Me.MainDataSet.Skills.Select("Cost < 0")
        ' The section and its heading are written only when at least one skill has a negative
        ' Cost.
        If (SkillDBRows.Length > 0) Then
            mywriter.WriteLine("【コスト不明スキル】")
            For Each SkillDBRow In SkillDBRows
                mywriter.WriteLine("・" & SkillDBRow.Item("Name"))
            Next SkillDBRow
            mywriter.WriteLine()
        End If

        '●変異専用スキル一覧
        Dim SkillRow As DDS4DataSet.SkillsRow
        Dim SkillRow2 As Object
        Dim SkillChangeOnlyRows As List(Of DDS4DataSet.SkillsRow)
        SkillChangeOnlyRows = New List(Of DDS4DataSet.SkillsRow)

        For Each SkillRow2 In Me.MainDataSet.Skills.Rows
            ' A zero count means no DevilSkill row holds this skill, so it can only appear as the
            ' result of a change.
            If (Me.MainDataSet.DevilSkill.Select("Skill = '" & SkillRow2("Name") & "'").Length = 0) Then
                SkillChangeOnlyRows.Add(CType(SkillRow2, DDS4DataSet.SkillsRow))
            End If
        Next SkillRow2

        If (SkillChangeOnlyRows.Count > 0) Then
            '出力
            mywriter.WriteLine("【変異専用スキル】")
            mywriter.WriteLine("|MIDDLE:~スキル|>|MIDDLE:~変異させやすいスキル|")
            mywriter.WriteLine("|~|MIDDLE:~SHCなし|MIDDLE:~SHCあり|")

            For Each SkillRow In SkillChangeOnlyRows
                mywriter.Write("|" & SkillRow.Item("Name"))
                ' For each such skill, the second column lists every skill one rank lower and the
                ' third column every skill two ranks lower, each joined with &br(). A rank-10
                ' skill lists the rank-9 skills, then the rank-8 skills.
                InputSkillRow = Me.MainDataSet.Skills.Select("Rank = " & (SkillRow.Item("Rank") - 1))
                strBuilder_InputSkill = New StringBuilder
                For Each InputSkillRow1 In InputSkillRow
                    If (strBuilder_InputSkill.Length > 0) Then
                        strBuilder_InputSkill.Append("&br()")
                    End If
                    strBuilder_InputSkill.Append(InputSkillRow1.Item("Name"))
                Next InputSkillRow1
                mywriter.Write("|" + strBuilder_InputSkill.ToString)
                InputSkillRow = Me.MainDataSet.Skills.Select("Rank = " & (SkillRow.Item("Rank") - 2))
                strBuilder_NextSkill = New StringBuilder
                For Each InputSkillRow1 In InputSkillRow
                    If (strBuilder_NextSkill.Length > 0) Then
                        strBuilder_NextSkill.Append("&br()")
                    End If
                    strBuilder_NextSkill.Append(InputSkillRow1.Item("Name"))
                Next InputSkillRow1
                mywriter.Write("|" + strBuilder_NextSkill.ToString)

                mywriter.Write("|" + vbCrLf)
            Next SkillRow
            mywriter.WriteLine()
        End If

        '●範囲外変異
        InputSkillRow = Me.MainDataSet.SkillChange.Select("RankMove < -2 OR RankMove > 3")
        If (Not InputSkillRow.Length = 0) Then
            mywriter.WriteLine("【範囲外変異】")
            For Each InputSkillRow1 In InputSkillRow
                mywriter.Write("・" & InputSkillRow1.Item("InputSkill") & ">" & InputSkillRow1.Item("OutputSkill") & "(")
                ' Negative values already carry their minus sign, while positive ones get an
                ' explicit plus. So 5 prints "(+5)" and -3 prints "(-3)".
                If (InputSkillRow1.Item("RankMove") < 0) Then
                    mywriter.Write(InputSkillRow1.Item("RankMove"))
                Else
                    mywriter.Write("+" & InputSkillRow1.Item("RankMove"))
                End If
                mywriter.Write(")" + vbCrLf)
            Next InputSkillRow1
            mywriter.WriteLine()
        End If

        '●各ランクでのランク変動率
        mywriter.WriteLine("【各ランクでのランク変動率】")
        mywriter.WriteLine("|MIDDLE:~R|>|>|>|>|>|>|MIDDLE:~SHCなし|>|>|>|>|>|>|MIDDLE:~SHCあり|")
        mywriter.WriteLine("|~|MIDDLE:~回数|MIDDLE:~R-2|MIDDLE:~R-1|MIDDLE:~R+0|MIDDLE:~R+1|MIDDLE:~R+2|MIDDLE:~R+3|MIDDLE:~回数|MIDDLE:~R-2|MIDDLE:~R-1|MIDDLE:~R+0|MIDDLE:~R+1|MIDDLE:~R+2|MIDDLE:~R+3|")

        ' These six values define both the column order under the header above and the RankMove
        ' filter for each cell.
        ary_RankMove = {-2, -1, 0, 1, 2, 3}

        ' Index 0 is a white background and index 1 grey. The arrays are indexed by SHC, so SHC 0
        ' columns are white and SHC 1 columns grey, while the rank column is always grey.
        ary_Choose = {"BGCOLOR(white):", "BGCOLOR(#eee):"}
        ' Ranks 1 to 25 always get a row, even when empty. Ranks above 25 are written only if some
        ' change has that input rank.
        For i = 1 To 99
            ' Element 0 counts changes with SHC 0 and element 1 those with SHC 1, matching the SHC
            ' loop index.
            ary_RankCount = {Me.MainDataSet.SkillChange.Select("InputRank = " + i.ToString + " AND SHC = 0").Length, _
                                                  Me.MainDataSet.SkillChange.Select("InputRank = " + i.ToString + " AND SHC = 1").Length}

            '該当スキル無しは除外
            If ((i > 25) And (ary_RankCount(0) + ary_RankCount(1) = 0)) Then
                Continue For
            End If

            mywriter.Write("|" + ary_Choose(1) + "RIGHT:" + i.ToString)

            For SHC = 0 To 1
                mywriter.Write("|" + ary_Choose(SHC) + "RIGHT:" + CStr(ary_RankCount(SHC)))
                ' With no changes, the inner loop runs Length-2 times, so five "|>" markers merge
                ' the six rate columns into the single "-" cell. Continue For then skips to the
                ' next SHC block.
                If (ary_RankCount(SHC) = 0) Then
                    For k = 0 To ary_RankMove.Length - 1 - 1
                        mywriter.Write("|>")
                    Next k
                    mywriter.Write("|" + ary_Choose(SHC) + "CENTER:-")
                    Continue For
                End If

                For k = 0 To ary_RankMove.Length - 1

                    OutputSkillRows = Me.MainDataSet.SkillChange.Select("InputRank = " + i.ToString + " AND SHC = " + SHC.ToString + " AND RankMove = " + ary_RankMove(k).ToString)
                    If (OutputSkillRows.Length = 0) Then
                        mywriter.Write("|" + ary_Choose(SHC) + "CENTER:-")
                    Else
                        ' The rate is matching changes divided by all changes for this rank and
                        ' SHC. VB's / operator yields a Double, so 3 of 8 prints 37.5%. The
                        ' zero-count branch above keeps the divisor non-zero.
                        mywriter.Write("|" + ary_Choose(SHC) + "RIGHT:" + (OutputSkillRows.Length / ary_RankCount(SHC) * 100).ToString("0.0") + "%")
                    End If
                Next k
            Next SHC
            mywriter.Write("|" + vbCrLf)
        Next i

        ' Repeats the column header at the bottom of the table, without the group row.
        mywriter.WriteLine("|MIDDLE:~R|MIDDLE:~回数|MIDDLE:~R-2|MIDDLE:~R-1|MIDDLE:~R+0|MIDDLE:~R+1|MIDDLE:~R+2|MIDDLE:~R+3|MIDDLE:~回数|MIDDLE:~R-2|MIDDLE:~R-1|MIDDLE:~R+0|MIDDLE:~R+1|MIDDLE:~R+2|MIDDLE:~R+3|")

        ' The totals row uses the same column layout as the per-rank rows.
        mywriter.Write("|" + ary_Choose(1) + "CENTER:" + "計")

        'ランク不明も含む
        ary_ChangeCount = {Me.MainDataSet.SkillChange.Select("SHC = 0").Length, _
                                                  Me.MainDataSet.SkillChange.Select("SHC = 1").Length}
        'ランク不明は除外
        ary_RankedChangeCount = {Me.MainDataSet.SkillChange.Select("InputRank > 2 And InputRank < 21 AND SHC = 0").Length, _
                                                  Me.MainDataSet.SkillChange.Select("InputRank > 2 And InputRank < 21 AND SHC = 1").Length}

        ' Both arrays are indexed by SHC (0 or 1). ary_ChangeCount counts every change;
        ' ary_RankedChangeCount counts only input ranks 3 to 20. Each cell shows the first figure,
        ' with the second in parentheses.
        For SHC = 0 To 1
            mywriter.Write("|" + ary_Choose(SHC) + "RIGHT:" + ary_ChangeCount(SHC).ToString + "&br()(" + ary_RankedChangeCount(SHC).ToString + ")")

            For k = 0 To ary_RankMove.Length - 1
                'ランク不明も含む
                OutputSkill = Me.MainDataSet.SkillChange.Select("SHC = " + SHC.ToString + " AND RankMove = " + ary_RankMove(k).ToString).Length
                'ランク不明は除外
                OutputSkill2 = Me.MainDataSet.SkillChange.Select("InputRank > 2 And InputRank < 21 AND SHC = " + SHC.ToString + " AND RankMove = " + ary_RankMove(k).ToString).Length

                ' Each cell gives the share of changes across all input ranks, then in parentheses
                ' the share limited to input ranks 3 to 20. For example, 40 of 200 prints 20.0%.
                mywriter.Write("|" + ary_Choose(SHC) + "RIGHT:" +
                               (OutputSkill / ary_ChangeCount(SHC) * 100).ToString("0.0") + "%&br()(" +
                               (OutputSkill2 / ary_RankedChangeCount(SHC) * 100).ToString("0.0") + "%)")
            Next k
        Next SHC

        mywriter.Write("|" + vbCrLf)
        mywriter.WriteLine()

        '●変異リスト
        mywriter.WriteLine("【スキルランク表】")
        ' Rank -1 collects skills with no known rank. Each rank that has at least one skill gets
        ' its own header line followed by its skill rows.
        For i = -1 To 99
            SkillDBRows = Me.MainDataSet.Skills.Select("Rank = " + CStr(i))
            If (SkillDBRows.Length = 0) Then
                Continue For
            End If

            mywriter.WriteLine("|~R|~コスト|~スキル名|~変異元|~回数|~頻度|~制限|~DLC|")
            ' OutputSkill is reused here as the number of changes that produced any skill of this
            ' rank. It is the denominator for the frequency column.
            OutputSkill = Me.MainDataSet.SkillChange.Select("OutputRank = " + i.ToString).Length

            For k = 0 To SkillDBRows.Length - 1
                SkillRow = CType(SkillDBRows(k), DDS4DataSet.SkillsRow)
                ' Only the first skill of a rank writes the rank and cost cells. Later rows write
                ' merge markers, so the first row's cost stands for the whole group. Rank -1 shows
                ' "-" and "？".
                If (k = 0) Then
                    If (i < 0) Then
                        mywriter.Write("|CENTER:-")
                        mywriter.Write("|CENTER:？")
                    Else
                        mywriter.Write("|RIGHT:" + CStr(SkillRow.Rank))
                        mywriter.Write("|RIGHT:" + CStr(SkillRow.Cost))
                    End If
                Else
                    mywriter.Write("|~")
                    mywriter.Write("|~")
                End If
                ' OutputSkill2 is reused as the number of changes whose result is this skill.
                OutputSkill2 = Me.MainDataSet.SkillChange.Select("OutputSkill = '" + SkillRow.Name + "'").Length
                strOutput = ""

                ' A skill that no change produced gets a grey background on every cell of its row.
                If (OutputSkill2 = 0) Then
                    strOutput = "BGCOLOR(#ddd):"
                End If
                mywriter.Write("|" + strOutput + SkillRow.Name)
                ' The ○ marks skills that appear at least once as the input of a change.
                InputSkill2 = Me.MainDataSet.SkillChange.Select("InputSkill = '" + SkillRow.Name + "'").Length
                If (InputSkill2 > 0) Then
                    mywriter.Write("|" + strOutput + "CENTER:" + "○")
                Else
                    mywriter.Write("|" + strOutput + "CENTER:" + "-")
                End If
                mywriter.Write("|" + strOutput + "RIGHT:" + CStr(OutputSkill2))
                ' The guard prints 0.0% for a rank that no change produced, instead of dividing by
                ' zero.
                If (OutputSkill = 0) Then
                    mywriter.Write("|" + strOutput + "RIGHT:0.0%")
                Else
                    ' This skill's share of all changes into its rank, so 6 of 30 prints 20.0%.
                    mywriter.Write("|" + strOutput + "RIGHT:" + (OutputSkill2 / OutputSkill * 100).ToString("0.0") + "%")
                End If
                If (SkillRow.IsPrivate) Then
                    mywriter.Write("|" + strOutput + "CENTER:" + "○")
                Else
                    mywriter.Write("|" + strOutput + "CENTER:" + "-")
                End If
                If (SkillRow.IsDLC) Then
                    mywriter.Write("|" + strOutput + "CENTER:" + "○")
                Else
                    mywriter.Write("|" + strOutput + "CENTER:" + "-")
                End If
                mywriter.Write("|" + vbCrLf)
            Next k
        Next i

        mywriter.Close()


    End Sub

    ''' <summary>
    ''' Builds a nested map: devil name, then skill rank in ascending order, then skill ID in
    ''' ascending order, then the display text. It fills the map from SkillPlugin and writes one
    ''' table row per devil and rank, split into collapsible regions by race.
    ''' </summary>
    Private Sub WikiPluginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikiPluginToolStripMenuItem.Click
        Dim OutputFile As String = Path.Combine(My.Application.Info.DirectoryPath, "Wiki\即戦力プラグイン.txt")

        If (Not Directory.Exists(Path.GetDirectoryName(OutputFile))) Then
            My.Computer.FileSystem.CreateDirectory(Path.GetDirectoryName(OutputFile))
        End If

        Dim writer As StreamWriter
        Dim skillDict As Dictionary(Of String, SortedDictionary(Of Integer, SortedDictionary(Of Integer, String)))
        Dim SkillRow As DDS4DataSet.SkillPluginRow
        Dim rowDevil As DDS4DataSet.DevilsRow
        Dim pageHeaderSkill As String
        Dim pageHeaderDevil As String
        Dim rank As Integer
        Dim devilName As String
        Dim skillRank As Integer
        Dim isFirstSkill As Boolean

        Dim lastrace As String
        Dim lastdevil As String


        skillDict = New Dictionary(Of String, SortedDictionary(Of Integer, SortedDictionary(Of Integer, String)))

        Dim targets As String() = WikiGetAnalyzeList()
        For Each targetname As String In targets
            ' Names that match no Devils row are written to the console and left out of the map.
            If Me.MainDataSet.Devils.Select("Name = '" + targetname + "'").Length = 0 Then
                Console.WriteLine("全書DBに存在しない名前：" + targetname)
                Continue For
            End If
            ' Target names must be unique, since Add throws on a repeated key. A name missing from
            ' Devils is logged and left out, so the output loop finds a Devils match for every
            ' key.
            skillDict.Add(targetname, New SortedDictionary(Of Integer, SortedDictionary(Of Integer, String)))
        Next targetname

        ' Every SkillPlugin row's Name must be a key added above. Dictionary.Item throws
        ' KeyNotFoundException otherwise.
        For i As Integer = 0 To Me.MainDataSet.SkillPlugin.Rows.Count - 1
            SkillRow = CType(Me.MainDataSet.SkillPlugin.Rows.Item(i), DDS4DataSet.SkillPluginRow)
            rank = SkillRow.SkillsRow.Rank

            'ランクなしスキルはランク99番扱いにする
            If rank < 0 Then
                ' Mapping a negative rank to 99 sorts rank-less skills after all ranked ones
                ' within a devil.
                rank = 99
            End If

            If Not skillDict.Item(SkillRow.Name).ContainsKey(rank) Then
                skillDict.Item(SkillRow.Name).Add(rank, New SortedDictionary(Of Integer, String))
            End If
            ' A skill is added only once per devil and rank, whether it matches an existing entry
            ' by text or by ID.
            If skillDict.Item(SkillRow.Name).Item(rank).ContainsValue(SkillRow.Skill) OrElse skillDict.Item(SkillRow.Name).Item(rank).ContainsKey(SkillRow.SkillsRow.ID) Then
                '重複する場合は、追加しない
            ElseIf SkillRow.SkillsRow.IsPrivate Or SkillRow.SkillsRow.IsDLC Then
                ' Private and DLC skills are wrapped in red color markup.
                skillDict.Item(SkillRow.Name).Item(rank).Add(SkillRow.SkillsRow.ID, "&color(red){" + SkillRow.Skill + "}")
            Else
                skillDict.Item(SkillRow.Name).Item(rank).Add(SkillRow.SkillsRow.ID, SkillRow.Skill)
            End If
        Next i


        ' The Try/Finally closes the writer even if writing throws partway through.
        writer = New StreamWriter(OutputFile)
        Try

            pageHeaderSkill = "|~種族|~名前(Lv)|~スキル|~R|"

            lastrace = ""
            lastdevil = ""
            ' Region markers depend on the order in which races appear among the keys. Each of the
            ' four listed races opens a region, and every region after the first closes the
            ' previous one. The #endregion after the loop closes the last region.
            For Each devilName In skillDict.Keys
                ' Element 0 exists because the target filter above kept only names with a Devils
                ' match.
                rowDevil = CType(Me.MainDataSet.Devils.Select("Name = '" + devilName + "'")(0), DDS4DataSet.DevilsRow)
                If lastrace <> rowDevil.Race Then
                    If rowDevil.Race = "妖鳥" Then
                        writer.WriteLine("#region(close,大天使～妖樹)")
                        writer.WriteLine(pageHeaderSkill)
                    ElseIf rowDevil.Race = "妖精" Then
                        writer.WriteLine("#endregion")
                        writer.WriteLine("#region(close,魔神～妖虫)")
                        writer.WriteLine(pageHeaderSkill)
                    ElseIf rowDevil.Race = "堕天使" Then
                        writer.WriteLine("#endregion")
                        writer.WriteLine("#region(close,破壊神～幽鬼)")
                        writer.WriteLine(pageHeaderSkill)
                    ElseIf rowDevil.Race = "フード" Then
                        writer.WriteLine("#endregion")
                        writer.WriteLine("#region(close,精霊～屍鬼)")
                        writer.WriteLine(pageHeaderSkill)
                    End If
                End If

                pageHeaderDevil = ""
                'スキルが複数ある場合は色を薄桃色に
                If skillDict.Item(devilName).Count > 1 Then
                    pageHeaderDevil = "BGCOLOR(#fee):"
                    'スキルが一個もない場合は色を灰色に
                ElseIf skillDict.Item(devilName).Count = 0 Then
                    pageHeaderDevil = "BGCOLOR(#eee):"
                End If

                ' A devil with no plugin skills still gets one row, with empty skill and rank
                ' cells.
                If skillDict.Item(devilName).Count = 0 Then
                    If rowDevil.Race <> lastrace Then
                        writer.Write("|CENTER:" + rowDevil.Race)
                    Else
                        writer.Write("|~")
                    End If
                    writer.Write("|" + pageHeaderDevil + rowDevil.Name + "(" + CStr(rowDevil.Lv) + ")")
                    writer.Write("|" + pageHeaderDevil)
                    writer.Write("|" + pageHeaderDevil)
                    writer.Write("|" + vbCrLf)
                Else
                    ' One row is written per rank. The race and name cells are filled only on a
                    ' new race or devil; otherwise they get the merge-with-above marker.
                    For Each skillRank In skillDict.Item(devilName).Keys
                        If rowDevil.Race <> lastrace Then
                            writer.Write("|CENTER:" + rowDevil.Race)
                        Else
                            writer.Write("|~")
                        End If
                        If rowDevil.Name <> lastdevil Then
                            writer.Write("|" + pageHeaderDevil + rowDevil.Name + "(" + CStr(rowDevil.Lv) + ")")
                        Else
                            writer.Write("|~")
                        End If

                        isFirstSkill = True
                        ' Skills of one rank appear in ascending skill ID order, joined with
                        ' &br().
                        For Each skillName As String In skillDict.Item(devilName).Item(skillRank).Values
                            If isFirstSkill Then
                                writer.Write("|" + pageHeaderDevil)
                                isFirstSkill = False
                            Else
                                writer.Write("&br()")
                            End If
                            writer.Write(skillName)
                        Next skillName
                        ' A rank of 0 or less is shown as "？". Mapped rank-less skills have rank
                        ' 99, so they print 99.
                        If skillRank > 0 Then
                            writer.Write("|" + pageHeaderDevil + "RIGHT:" + CStr(skillRank))
                        Else
                            writer.Write("|" + pageHeaderDevil + "RIGHT:？")
                        End If
                        writer.Write("|" + vbCrLf)

                        ' Updating after each row makes later rank rows of the same devil merge
                        ' with the first. The assignment after the loop covers devils that wrote a
                        ' single empty row.
                        lastrace = rowDevil.Race
                        lastdevil = rowDevil.Name
                    Next skillRank
                End If
                lastrace = rowDevil.Race
                lastdevil = rowDevil.Name
            Next devilName
            writer.WriteLine("#endregion")

        Finally
            writer.Close()
        End Try
    End Sub

End Class
