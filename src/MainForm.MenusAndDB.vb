' Builds the form's in-memory data at startup and handles its menus. InitializeDB shows a
' ProgressForm modally and hands it InitializeDB_DoWork, which fills the race, compatibility and
' attack lookups and then loads each CSV file under the application's csv folder into a
' MainDataSet table. If loading throws, the exception is stored on ProgressForm.Error and
' rethrown. On an Abort result, InitializeDB shows that stored message and closes the form. Mode
' menu items act like radio buttons over ModeMenus, and each one shows or hides the forms mapped
' to it. Menu states and window sizes are written to My.Settings on close, and Test writes a text
' report of devils whose data differs from a Zensho built from the Skills table.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' テスト用
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Test()
        ' False overwrites any existing report. The Finally block closes the writer even if a
        ' lookup below throws partway through.
        Dim sw As New StreamWriter("C:\dds4.txt", False)
        Try
            Dim zenshoData As New Zensho(MainDataSet.Skills)
            For Each devil As DDS4DataSet.DevilsRow In MainDataSet.Devils
                ' Each devil is looked up in the Zensho by name, so the report can only cover
                ' devils whose names are known to it.
                Dim zdevil As Zensho.ZenshoRow = zenshoData.Item(devil.Name)
                Dim sb As New StringBuilder
                ' Each stat that differs adds one tab-indented line in the form "label: dataset >
                ' Zensho". For example, Lv 20 against 21 gives "Lv: 20 > 21".
                If devil.Lv <> zdevil.Lv Then
                    sb.AppendLine(vbTab & "Lv: " & devil.Lv & " > " & zdevil.Lv)
                End If
                If devil.STR <> zdevil.STR Then
                    sb.AppendLine(vbTab & "力: " & devil.STR & " > " & zdevil.STR)
                End If
                If devil.DEX <> zdevil.DEX Then
                    sb.AppendLine(vbTab & "技: " & devil.DEX & " > " & zdevil.DEX)
                End If
                If devil.INT <> zdevil.INT Then
                    sb.AppendLine(vbTab & "魔: " & devil.INT & " > " & zdevil.INT)
                End If
                If devil.AGI <> zdevil.AGI Then
                    sb.AppendLine(vbTab & "速: " & devil.AGI & " > " & zdevil.AGI)
                End If
                If devil.LUC <> zdevil.LUC Then
                    sb.AppendLine(vbTab & "運: " & devil.LUC & " > " & zdevil.LUC)
                End If
                'スキル
                Dim sk As DataRow() = MainDataSet.DevilSkill.Select("Name = '" & devil.Name & "' AND Lv = 0")
                ' Only Lv 0 rows are compared. The Zensho skill array is treated as a list in the
                ' same order as the rows returned by Select.
                Dim skdif As Boolean = False
                ' Differing counts mark a mismatch without a pairwise check. With equal counts,
                ' skills are compared position by position, so the same skills in another order
                ' still count as different.
                If sk.Length <> zdevil.Skill.Length Then
                    skdif = True
                Else
                    For i As Integer = 0 To sk.Length - 1
                        Dim skr As DDS4DataSet.DevilSkillRow = DirectCast(sk(i), DDS4DataSet.DevilSkillRow)
                        If skr.Skill <> zdevil.Skill(i) Then
                            skdif = True
                        End If
                    Next
                End If
                If skdif Then
                    ' The whole dataset list is printed once anything differs, not just the
                    ' differing entries. Extra skills on the Zensho side beyond the dataset's
                    ' count are not printed.
                    For i As Integer = 0 To sk.Length - 1
                        Dim skr As DDS4DataSet.DevilSkillRow = DirectCast(sk(i), DDS4DataSet.DevilSkillRow)
                        ' Past the end of the compendium's shorter list the right side stays empty.
                        sb.AppendLine(vbTab & skr.Skill & " > " & If(i < zdevil.Skill.Length, zdevil.Skill(i), ""))
                    Next
                End If
                ' Only devils with at least one difference get a block. sb already ends in a
                ' newline, so WriteLine leaves a blank line between blocks.
                If sb.Length > 0 Then
                    sw.WriteLine(devil.Race & " " & devil.Name)
                    sw.WriteLine(sb.ToString)
                End If
            Next
        Finally
            sw.Close()
        End Try
    End Sub


    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A close from InitializeDB's cancel or error branch comes before the child forms exist.
        If Me.ResultForm Is Nothing Then Return
        ' FirstLoading is stored as True on every close that gets past the early return.
        My.Settings.FirstLoading = True
        My.Settings.MainFormSize = Me.Size
        My.Settings.ResultFormSize = Me.ResultForm.Size
        My.Settings.DetailFormLocation = Me.DetailForm.Location
        ' Each DLC and view menu item's Checked state is copied to its own setting, so a new menu
        ' item needs a matching setting added here.
        My.Settings.UnlockedDLCQuest1 = Me.DLCQuest1ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCQuest2 = Me.DLCQuest2ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCQuest3 = Me.DLCQuest3ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCQuest4 = Me.DLCQuest4ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCQuest5 = Me.DLCQuest5ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCItem1 = Me.DLCItem1ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCItem2 = Me.DLCItem2ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCItem3 = Me.DLCItem3ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCItem4 = Me.DLCItem4ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCItem5 = Me.DLCItem5ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCSpecial1 = Me.DLCSpecial1ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCSpecial2 = Me.DLCSpecial2ToolStripMenuItem.Checked
        My.Settings.UnlockedDLCSpecial3 = Me.DLCSpecial3ToolStripMenuItem.Checked
        My.Settings.ShowDevilRace = Me.ViewRaceToolStripMenuItem.Checked
        My.Settings.ShowDevilName = Me.ViewNameToolStripMenuItem.Checked
        My.Settings.ShowDevilLv = Me.ViewLvToolStripMenuItem.Checked
        My.Settings.ShowDevilHPMP = Me.ViewHPMPToolStripMenuItem.Checked
        My.Settings.ShowDevilParameter = Me.ViewParameterToolStripMenuItem.Checked
        My.Settings.ShowDevilResAttribute = Me.ViewResAttributeToolStripMenuItem.Checked
        My.Settings.ShowDevilResStatus = Me.ViewResStatusToolStripMenuItem.Checked
        My.Settings.ShowDevilAttack = Me.ViewAttackToolStripMenuItem.Checked
        ' Without Save the values assigned above would not outlast this run.
        My.Settings.Save()
    End Sub
    Private Sub FileExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 表示メニューチェック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ViewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewResAttributeToolStripMenuItem.Click, ViewResStatusToolStripMenuItem.Click, ViewRaceToolStripMenuItem.Click, ViewParameterToolStripMenuItem.Click, ViewNameToolStripMenuItem.Click, ViewLvToolStripMenuItem.Click, ViewAttackToolStripMenuItem.Click, ViewHPMPToolStripMenuItem.Click
        ' All eight view items share this handler and leave the column update to ResultForm.
        ' Adding a view item means adding it to this Handles list and to the settings saved on
        ' close.
        Me.ResultForm.DataGridView1VisibleColumnChange()
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it only runs for items it is attached to by other
    ''' code. It acts only when the sender has just become checked. Unchecking the current mode does
    ''' nothing, which can leave no mode checked.
    ''' </summary>
    Private Sub ModeToolStripMenuItem_Click(ByVal sender As ToolStripMenuItem, ByVal e As System.EventArgs)
        If sender.Checked = False Then
            Return
        End If
        For Each cmenu As ToolStripMenuItem In Me.ModeMenus.Keys
            If cmenu Is sender Then
                Continue For
            End If
            ' Setting Checked to False raises CheckedChanged on that item, which hides that item's
            ' forms.
            cmenu.Checked = False
        Next
    End Sub
    Private Sub ModeToolStripMenuItem_CheckedChanged(ByVal sender As ToolStripMenuItem, ByVal e As System.EventArgs)
        ' ModeMenus(sender) throws if the item is not a key, so every mode item attached to this
        ' handler must be registered in ModeMenus.
        For Each f As Form In Me.ModeMenus(sender)
            f.Visible = sender.Checked
        Next
    End Sub
    Private Sub HelpAboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpAboutToolStripMenuItem.Click
        Dim AboutBox1 As AboutForm = New AboutForm()
        AboutBox1.ShowDialog()
    End Sub
    Private Sub InitializeDB()
        ' The ProgressForm receives the loading routine as a delegate. ShowDialog blocks until it
        ' closes, and its DialogResult selects one of the branches below.
        Me.ProgressForm = New ProgressForm(My.Application.Info.ProductName, AddressOf InitializeDB_DoWork)
        Dim result As DialogResult = Me.ProgressForm.ShowDialog(Me)
        ' Both Cancel and Abort close the main form. Only Abort reads ProgressForm.Error, which
        ' InitializeDB_DoWork sets before rethrowing.
        If result = System.Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("キャンセルされました。", My.Application.Info.ProductName)
            Me.Close()
        ElseIf result = System.Windows.Forms.DialogResult.Abort Then
            MessageBox.Show(Me.ProgressForm.Error.Message, My.Application.Info.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        ElseIf result = System.Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub InitializeDB_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' The sender is assumed to be the BackgroundWorker running this method, so cancellation
        ' can be read from it.
        Dim bw As BackgroundWorker = CType(sender, BackgroundWorker)

        Try
            ' The lookup lists are filled before the CSV tables are loaded. Every path is relative
            ' to the application's directory, so a missing csv folder makes the first Set call
            ' fail.
            Me.SetRaceList()
            Me.SetCompatibilityList()
            Me.SetAttackList()
            Me.SetDevilsTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\devils.csv"))
            Me.SetSkillsTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\skills.csv"))
            Me.SetDevilSkillTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\dskill.csv"))
            Me.SetSkillChangeTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\cskill.csv"))
            Me.SetSkillPluginTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\pskill.csv"))
            Me.SetUnitErrorTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\error.csv"))
            Me.SetHpMpTable(Path.Combine(My.Application.Info.DirectoryPath, "csv\hpmp.csv"))
            ' Cancellation is checked only once, after all files have loaded, so a cancel request
            ' does not cut the loading short.
            e.Cancel = bw.CancellationPending
        Catch ex As Exception
            ' The exception is stored before it is rethrown so that InitializeDB can show its
            ' message after the dialog closes.
            Me.ProgressForm.Error = ex
            Throw
        End Try
    End Sub
    Private Sub SetRaceList()
        ' Each name's index in this array becomes its Race row ID and is what GetRaceIndex
        ' returns, so reordering the array changes those IDs.
        Me.RaceList = New String() {"サムライ", "大天使", "女神", "霊鳥", "神樹", "天使", "妖鳥", "妖魔", "天女", "邪神", "凶鳥", "妖樹", "魔神", "神獣", "聖獣", "幻魔", "妖精", "魔獣", "地霊", "龍王", "死神", "妖獣", "邪鬼", "妖虫", "破壊神", "地母神", "龍神", "鬼神", "堕天使", "妖鬼", "鬼女", "夜魔", "魔王", "邪龍", "悪霊", "外道", "幽鬼", "御魂", "精霊", "魔人", "秘神", "フード", "マシン", "狂神", "神霊", "威霊", "天津神", "国津神", "英傑", "混沌王", "人間", "屍鬼", "軍勢"}
        For i As Integer = 0 To Me.RaceList.Length - 1
            Dim row As DDS4DataSet.RaceRow = Me.MainDataSet.Race.NewRaceRow
            row.ID = i
            row.Name = Me.RaceList(i)
            Me.MainDataSet.Race.Rows.Add(row)
        Next
    End Sub
    ''' <summary>
    ''' Returns the first array position whose name compares equal, or -1 when there is no match.
    ''' </summary>
    Private Function GetRaceIndex(ByVal race As String) As Integer
        For i As Integer = 0 To Me.RaceList.Length - 1
            If String.Compare(race, Me.RaceList(i)) = 0 Then
                Return i
            End If
        Next
        Return -1
    End Function
    Private Sub SetCompatibilityList()
        ' Entries are kept in a fixed order, with an empty string at index 1, so a value's
        ' position in the list is significant.
        Me.CompatibilityList = New List(Of String)
        Me.CompatibilityList.Add("弱")
        Me.CompatibilityList.Add("")
        Me.CompatibilityList.Add("耐")
        Me.CompatibilityList.Add("無")
        Me.CompatibilityList.Add("反")
        Me.CompatibilityList.Add("吸")
    End Sub
    Private Sub SetAttackList()
        ' Every attribute and range key starts with a count of 0. AttackCountList starts empty and
        ' is kept sorted by its Double key.
        Me.AttackAttributeList = New Dictionary(Of String, Integer)
        Me.AttackAttributeList.Add("物理", 0)
        Me.AttackAttributeList.Add("銃", 0)
        Me.AttackAttributeList.Add("火炎", 0)
        Me.AttackAttributeList.Add("氷結", 0)
        Me.AttackAttributeList.Add("電撃", 0)
        Me.AttackAttributeList.Add("衝撃", 0)
        Me.AttackAttributeList.Add("万能", 0)
        Me.AttackAttributeList.Add("破魔", 0)
        Me.AttackAttributeList.Add("呪殺", 0)

        Me.AttackCountList = New SortedDictionary(Of Double, String)

        Me.AttackRangeList = New Dictionary(Of String, Integer)
        Me.AttackRangeList.Add("単体", 0)
        Me.AttackRangeList.Add("複数", 0)
        Me.AttackRangeList.Add("全体", 0)
    End Sub
    Private Sub SetSkillsTable(ByVal input As String)
        ' The table is emptied first, so a reload replaces rows instead of appending to them.
        Me.MainDataSet.Skills.Clear()
        Dim f As String = Path.GetFileName(input)
        Dim rows As String()() = ReadCSV(input)
        ' The keys of this dictionary are the only accepted values for the attribute column. The
        ' "" key holds a single empty name, since rows with an empty attribute are rejected
        ' further down.
        Dim attlist As New Dictionary(Of String, List(Of String))
        attlist.Add("", New List(Of String))
        attlist.Item("").Add("")
        attlist.Add("物理", New List(Of String))
        attlist.Add("銃", New List(Of String))
        attlist.Add("火炎", New List(Of String))
        attlist.Add("氷結", New List(Of String))
        attlist.Add("電撃", New List(Of String))
        attlist.Add("衝撃", New List(Of String))
        attlist.Add("万能", New List(Of String))
        attlist.Add("破魔", New List(Of String))
        attlist.Add("呪殺", New List(Of String))
        attlist.Add("回復", New List(Of String))
        attlist.Add("特殊", New List(Of String))
        attlist.Add("状態異常", New List(Of String))
        attlist.Add("補助・強化", New List(Of String))
        attlist.Add("補助・弱体化", New List(Of String))
        attlist.Add("補助・その他", New List(Of String))
        attlist.Add("自動効果・相性", New List(Of String))
        attlist.Add("自動効果・プレロマ", New List(Of String))
        attlist.Add("自動効果・活泉", New List(Of String))
        attlist.Add("自動効果・魔脈", New List(Of String))
        attlist.Add("自動効果・アイテム", New List(Of String))
        attlist.Add("自動効果・その他", New List(Of String))

        Dim costlist As New List(Of Integer)
        ' Seeding the list with -1 puts -1 at index 0 after sorting, as long as no cost is lower
        ' than -1.
        costlist.Add(-1)
        ' Row 0 is skipped as the header row. rno + 1 gives the 1-based line number used in error
        ' messages.
        For rno As Integer = 1 To rows.Length - 1
            Dim row As String() = rows(rno)
            Dim errinfo As String = f & " の" & rno + 1 & "行目の"
            ' A row must have exactly seven columns, so any extra column rejects the whole file.
            If row.Length <> 7 Then
                'エラー
                Throw New Exception(errinfo & "要素数が不正です。")
            End If
            Dim r As DDS4DataSet.SkillsRow = Me.MainDataSet.Skills.NewSkillsRow

            If row(0).Length = 0 Then
                'ID
                Throw New Exception(errinfo & "IDが未設定です。")
            ElseIf Not Regex.IsMatch(row(0), "^[0-9]+$") Then
                Throw New Exception(errinfo & "IDが不正な値です。")
            Else
                r.ID = Convert.ToInt32(row(0))
            End If
            If row(1).Length = 0 Then
                '名前
                Throw New Exception(errinfo & "名前が未設定です。")
            Else
                r.Name = row(1)
            End If
            ' From this point on, error messages also include the skill name.
            errinfo = f & " の" & rno + 1 & "行目(" & row(1) & ")の"
            If row(2).Length = 0 Then
                '費用
                Throw New Exception(errinfo & "費用が未設定です。")
            ElseIf Not Regex.IsMatch(row(2), "^\-?[0-9]+$") Then
                ' Unlike the ID, the cost may have a leading minus sign.
                Throw New Exception(errinfo & "費用が不正な値です。")
            Else
                r.Cost = Convert.ToInt32(row(2))
            End If
            If row(3).Length = 0 Then
                '型
                Throw New Exception(errinfo & "型が未設定です。")
            Else
                r.Type = row(3)
            End If
            If row(4).Length = 0 Then
                '種別
                Throw New Exception(errinfo & "種類が未設定です。")
            ElseIf Not attlist.ContainsKey(row(4)) Then
                Throw New Exception(errinfo & "種類が不正な値です。")
            Else
                r.Attribute = row(4)
            End If
            If row(5).Length = 0 Then
                '継承制限
                Throw New Exception(errinfo & "継承制限が未設定です。")
            ElseIf Not Regex.IsMatch(row(5), "^[0-9]+$") Then
                Throw New Exception(errinfo & "継承制限が不正な値です。")
            Else
                Dim v As Integer = Convert.ToInt32(row(5))
                ' Only 0 or 1 is accepted here, although a string such as "00" still passes as 0.
                If v <> 0 And v <> 1 Then
                    Throw New Exception(errinfo & "継承制限が有効範囲外の値です。")
                End If
                r.IsPrivate = v = 1
            End If
            If row(6).Length = 0 Then
                'DLC専用
                Throw New Exception(errinfo & "DLC専用が未設定です。")
            ElseIf Not Regex.IsMatch(row(6), "^[0-9]+$") Then
                Throw New Exception(errinfo & "DLC専用が不正な値です。")
            Else
                Dim v As Integer = Convert.ToInt32(row(6))
                If v <> 0 And v <> 1 Then
                    Throw New Exception(errinfo & "DLC専用が有効範囲外の値です。")
                End If
                r.IsDLC = v = 1
            End If

            Me.MainDataSet.Skills.Rows.Add(r)
            ' The name is appended to its attribute's list in file order. Duplicate names are not
            ' checked.
            attlist.Item(r.Attribute).Add(r.Name)
            If Not costlist.Contains(r.Cost) Then
                costlist.Add(r.Cost)
            End If
        Next
        ' SkillList is rebuilt from scratch each time, with each attribute's names frozen into an
        ' array.
        Me.SkillList = New Dictionary(Of String, String())
        For Each kvp As KeyValuePair(Of String, List(Of String)) In attlist
            Me.SkillList.Add(kvp.Key, kvp.Value.ToArray)
        Next
        ' The rank is the cost's index among the distinct sorted costs. For example, costs 10, 5,
        ' -1 and 5 give a list of [-1, 5, 10], so cost 5 gets rank 1, cost 10 gets rank 2 and cost
        ' -1 gets index 0, which is stored as -1. A cost of -3 would take index 0 instead and be
        ' stored as -1, pushing -1 to rank 1.
        costlist.Sort()
        For Each srow As DDS4DataSet.SkillsRow In Me.MainDataSet.Skills.Rows
            Dim rank As Integer = costlist.IndexOf(srow.Cost)
            If rank = 0 Then
                srow.Rank = -1
            Else
                srow.Rank = rank
            End If
        Next
    End Sub
End Class
