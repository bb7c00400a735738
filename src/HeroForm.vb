''' <summary>
''' Finds devils whose level is near a chosen hero's level, then lists those with few "noise"
''' starting skills, meaning skills the hero lacks. On load the form takes the parent's data set and
''' fills the name list with rows whose Race is 英傑 and IsError is true. Selecting a name stores that
''' row in Current, sets the level-offset limits and clears the grid. The search reads Current,
''' groups candidates by noise count, and filters the grid to every group up to the chosen limit.
''' </summary>
Public Class HeroForm

    Private _parent As MainForm
    Private Current As DDS4DataSet.DevilsRow

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub HeroForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form must be shown as an MDI child of MainForm, because the data set and the detail
        ' form are both reached through _parent.
        _parent = Me.MdiParent
        Me.MainDataSet = _parent.MainDataSet
        DevilsBindingSource.DataSource = Me.MainDataSet

        DevilsBindingSource.DataMember = "Devils"
        DevilsBindingSource.Sort = "ID"

        Dim rows As DataRow() = Me.MainDataSet.Devils.Select("Race = '英傑' AND IsError = TRUE", "ID ASC")

        NameComboBox.BeginUpdate()
        For Each row As DDS4DataSet.DevilsRow In rows
            NameComboBox.Items.Add(row.Name)
        Next
        ' Selecting index 0 raises SelectedIndexChanged, so Current is filled before any search
        ' can run.
        NameComboBox.SelectedIndex = 0
        NameComboBox.EndUpdate()
    End Sub

    Private Sub MinRangeNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinRangeNumericUpDown.ValueChanged
        ' The two handlers push each other's bounds, so the minimum offset can never exceed the
        ' maximum.
        MaxRangeNumericUpDown.Minimum = MinRangeNumericUpDown.Value
    End Sub
    Private Sub MaxRangeNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxRangeNumericUpDown.ValueChanged
        MinRangeNumericUpDown.Maximum = MaxRangeNumericUpDown.Value
    End Sub

    Private Sub NameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameComboBox.SelectedIndexChanged
        ' Doubling single quotes keeps names that contain apostrophes valid inside the filter
        ' expression. The first row with that name is used.
        Current = Me.MainDataSet.Devils.Select("Name = '" & Replace(CStr(NameComboBox.SelectedItem), "'", "''") & "'")(0)

        ' For the first hero only the lower offset applies, and the search runs up to level 99.
        ' For the last hero only the upper offset applies, and the search starts at level 1.
        If NameComboBox.SelectedIndex = 0 Then
            MinRangeNumericUpDown.Enabled = True
            MaxRangeNumericUpDown.Enabled = False
        ElseIf NameComboBox.SelectedIndex = NameComboBox.Items.Count - 1 Then
            MinRangeNumericUpDown.Enabled = False
            MaxRangeNumericUpDown.Enabled = True
        Else
            MinRangeNumericUpDown.Enabled = True
            MaxRangeNumericUpDown.Enabled = True
        End If

        ' These bounds keep level plus offset within 1 to 99. For Lv 40 the offsets range from -39
        ' to 59.
        MinRangeNumericUpDown.Minimum = 1 - Current.Lv
        MaxRangeNumericUpDown.Maximum = 99 - Current.Lv

        _parent.HeroDetailForm.UpdateDetail(Current)
        ' The ID = -1 filter serves as the empty result, both here and when a search finds
        ' nothing.
        DevilsBindingSource.Filter = "ID = -1"
        Me.Text = "英傑素体検索"
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        ' For Lv 40 with offsets -5 and 3, the range is 35 to 43. For the first hero it becomes 35
        ' to 99.
        Dim MinRange As Integer = Current.Lv + MinRangeNumericUpDown.Value
        Dim MaxRange As Integer = Current.Lv + MaxRangeNumericUpDown.Value

        If NameComboBox.SelectedIndex = 0 Then
            MaxRange = 99
        ElseIf NameComboBox.SelectedIndex = NameComboBox.Items.Count - 1 Then
            MinRange = 1
        End If

        Dim rows As DataRow() = MainDataSet.Devils.Select( _
            "( " & _
                "Lv >= " & MinRange & " AND " & _
                "Lv <= " & MaxRange & _
            " ) AND ( " & _
                IIf(IsSpecialCheckBox.Checked, "", "IsSpecial = FALSE AND ") & _
                "IsError = FALSE " & _
            ")" _
        )

        Dim noiseGroups As New Dictionary(Of Integer, List(Of String))
        noiseGroups.Add(0, New List(Of String))
        noiseGroups.Add(1, New List(Of String))
        noiseGroups.Add(2, New List(Of String))
        noiseGroups.Add(3, New List(Of String))
        noiseGroups.Add(4, New List(Of String))

        ' When learning is not allowed, only skills the hero starts with (Lv = 0) count as shared.
        Dim add_filter As String = IIf(AllowLearningCheckBox.Checked, "", " AND Lv = 0")

        For i As Integer = 0 To rows.Length - 1
            Dim row As DDS4DataSet.DevilsRow = rows(i)
            Dim srows As DataRow() = MainDataSet.DevilSkill.Select( _
                "Name = '" & Replace(row.Name, "'", "''") & "' AND Lv = 0")
            Dim noiseCount As Integer = 0
            For Each srow As DDS4DataSet.DevilSkillRow In srows
                ' Private skills are ignored unless the checkbox is ticked.
                If (Not IsPrivateCheckBox.Checked) And (srow.SkillsRow.IsPrivate) Then
                    Continue For
                End If
                ' A candidate's starting skill (Lv = 0) that the hero lacks counts as one noise
                ' skill, so noiseCount is the number of such skills.
                If MainDataSet.DevilSkill.Select( _
                    "Name = '" & Replace(Current.Name, "'", "''") & "' AND Skill = '" & Replace(srow.Skill, "'", "''") & "'" & add_filter _
                    ).Length = 0 Then noiseCount += 1
            Next
            noiseGroups(noiseCount).Add(row.Name)
        Next

        Dim filter As New Text.StringBuilder
        ' The loop bound is inclusive, so a limit of 2 collects groups 0, 1 and 2.
        For i As Integer = 0 To NoiseNumericUpDown.Value
            For Each name As String In noiseGroups(i)
                If filter.Length > 0 Then filter.Append(" OR ")
                filter.Append("Name = '" & Replace(name, "'", "''") & "'")
            Next
        Next

        If filter.Length = 0 Then filter.Append("ID = -1")
        Try
            DevilsBindingSource.Filter = filter.ToString
        Catch ex As Exception
            MessageBox.Show( _
                "フィルターエラーが発生しました。" & vbCrLf & _
                "お手数ですが以下の文字列を作者までお願いします。" & vbCrLf & vbCrLf & _
                filter.ToString, _
                My.Application.Info.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error _
            )
            ' A filter error closes the parent window after the message.
            _parent.Close()
        End Try

        ' The result is "Lv.40" when both ends match and "Lv.35～43" otherwise.
        Dim lvstr As String = "Lv." & _
            IIf(MinRange = MaxRange, MinRange, MinRange & "～" & MaxRange)
        ' 以下 ("or fewer") is added only when the limit is above zero.
        Dim noisestr As String = "ノイズスキル" & NoiseNumericUpDown.Value & _
            "個" & IIf(NoiseNumericUpDown.Value = 0, "", "以下")

        Me.Text = "英傑素体検索：" & DevilsBindingSource.Count & "件 (" & lvstr & " " & noisestr & ")"
    End Sub
End Class
