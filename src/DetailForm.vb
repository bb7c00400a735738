''' <summary>
''' Shows one record's details from a DataRow in labels and progress bars, with that record's skills
''' in two groups of labels. The constructor sizes the form, gathers the skill labels into three
''' index-aligned arrays, then calls InitializeDetail to fill every field with blanks or dash
''' placeholders. UpdateDetail overwrites those fields from a row and looks up skill rows in the
''' DevilSkill table of the MDI parent MainForm, so the form must be an MDI child of a MainForm.
''' GetResAttribute turns empty resistance text into the same dash placeholder InitializeDetail
''' uses.
''' </summary>
Public Class DetailForm

#Region "初期化"

    ' フィールド

    Private _unlocked() As Label
    Private _locked() As Label
    ''' <summary>
    ''' Index-aligned with _locked: entry i shows the Lv of the skill in _locked(i). The loops index
    ''' this array using _locked.Length, so both must keep the same length.
    ''' </summary>
    Private _lockedLv() As Label

    ' コンストラクタ

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' The designed client area, 262x275 at the designer's 6x12 font, at the scale the
        ' controls were laid out with.
        Me.ClientSize = New Size(CInt(262 * Me.CurrentAutoScaleDimensions.Width / 6), CInt(275 * Me.CurrentAutoScaleDimensions.Height / 12))

        ' Built after InitializeComponent, because the labels are only created there.
        Me._unlocked = New Label() {Me.SkillA1Label, Me.SkillA2Label, Me.SkillA3Label, Me.SkillA4Label}
        Me._locked = New Label() {Me.SkillB1Label, Me.SkillB2Label, Me.SkillB3Label, Me.SkillB4Label}
        Me._lockedLv = New Label() {Me.LvB1Label, Me.LvB2Label, Me.LvB3Label, Me.LvB4Label}

        ' Must run after the arrays are built, since it loops over them.
        Me.InitializeDetail()

    End Sub

    ' コンテンツの初期化

    Private Sub InitializeDetail()

        Me.RaceLabel.Text = ""
        Me.NameLabel.Text = ""
        Me.LvLabel.Text = ""

        Me.HPLabel.Text = ""
        Me.MPLabel.Text = ""

        Me.ResPhysicLabel.Text = "－"
        Me.ResGunLabel.Text = "－"
        Me.ResFireLabel.Text = "－"
        Me.ResIceLabel.Text = "－"
        Me.ResElectricLabel.Text = "－"
        Me.ResImpactLabel.Text = "－"
        Me.ResHolyLabel.Text = "－"
        Me.ResGrudgeLabel.Text = "－"
        Me.ResPoisonLabel.Text = "－"
        Me.ResPanicLabel.Text = "－"
        Me.ResSleepLabel.Text = "－"
        Me.ResBindLabel.Text = "－"
        Me.ResColdLabel.Text = "－"

        Me.STRLabel.Text = ""
        Me.STRProgressBar.Value = 0
        Me.DEXLabel.Text = ""
        Me.DEXProgressBar.Value = 0
        Me.INTLabel.Text = ""
        Me.INTProgressBar.Value = 0
        Me.AGILabel.Text = ""
        Me.AGIProgressBar.Value = 0
        Me.LUCLabel.Text = ""
        Me.LUCProgressBar.Value = 0

        For i As Integer = 0 To Me._unlocked.Length - 1
            Me._unlocked(i).Text = "－ － －"
        Next

        For i As Integer = 0 To Me._locked.Length - 1
            Me._locked(i).Text = "－ － －"
            Me._lockedLv(i).Text = "－"
        Next

    End Sub

#End Region

    Public Sub UpdateDetail(ByVal row As DataRow)

        ' A Nothing row leaves the current contents and visibility as they are.
        If row Is Nothing Then
            Exit Sub
        End If

        Me.RaceLabel.Text = CStr(row("Race"))
        Me.NameLabel.Text = CStr(row("Name"))
        Me.LvLabel.Text = CStr(row("Lv"))

        Me.HPLabel.Text = CStr(row("HP"))
        Me.MPLabel.Text = CStr(row("MP"))

        Me.ResPhysicLabel.Text = Me.GetResAttribute(CStr(row("ResPhysic")))
        Me.ResGunLabel.Text = Me.GetResAttribute(CStr(row("ResGun")))
        Me.ResFireLabel.Text = Me.GetResAttribute(CStr(row("ResFire")))
        Me.ResIceLabel.Text = Me.GetResAttribute(CStr(row("ResIce")))
        Me.ResElectricLabel.Text = Me.GetResAttribute(CStr(row("ResElectric")))
        Me.ResImpactLabel.Text = Me.GetResAttribute(CStr(row("ResImpact")))
        Me.ResHolyLabel.Text = Me.GetResAttribute(CStr(row("ResHoly")))
        Me.ResGrudgeLabel.Text = Me.GetResAttribute(CStr(row("ResGrudge")))
        Me.ResPoisonLabel.Text = Me.GetResAttribute(CStr(row("ResPoison")))
        Me.ResPanicLabel.Text = Me.GetResAttribute(CStr(row("ResPanic")))
        Me.ResSleepLabel.Text = Me.GetResAttribute(CStr(row("ResSleep")))
        Me.ResBindLabel.Text = Me.GetResAttribute(CStr(row("ResBind")))
        Me.ResColdLabel.Text = Me.GetResAttribute(CStr(row("ResCold")))

        Me.STRLabel.Text = CStr(row("STR"))
        ' Clamps the bar to its Maximum while the label keeps the full value; with Maximum 100 and
        ' STR 120, the label reads 120 and the bar sits at 100.
        Me.STRProgressBar.Value = CInt(IIf(row("STR") > STRProgressBar.Maximum, STRProgressBar.Maximum, row("STR")))
        Me.DEXLabel.Text = CStr(row("DEX"))
        Me.DEXProgressBar.Value = CInt(IIf(row("DEX") > DEXProgressBar.Maximum, DEXProgressBar.Maximum, row("DEX")))
        Me.INTLabel.Text = CStr(row("INT"))
        Me.INTProgressBar.Value = CInt(IIf(row("INT") > INTProgressBar.Maximum, INTProgressBar.Maximum, row("INT")))
        Me.AGILabel.Text = CStr(row("AGI"))
        Me.AGIProgressBar.Value = CInt(IIf(row("AGI") > AGIProgressBar.Maximum, AGIProgressBar.Maximum, row("AGI")))
        Me.LUCLabel.Text = CStr(row("LUC"))
        Me.LUCProgressBar.Value = CInt(IIf(row("LUC") > LUCProgressBar.Maximum, LUCProgressBar.Maximum, row("LUC")))

        ' Casts the MDI parent, which only works when this form is a child of a MainForm.
        Dim parentForm As MainForm = CType(Me.MdiParent, MainForm)

        ' Single quotes are doubled so that a name such as A'B becomes 'A''B' in the filter
        ' expression. Rows with Lv 0 fill the first label group, and rows with Lv above 0 fill the
        ' second.
        Dim unlockedRows() As DataRow = parentForm.MainDataSet.DevilSkill.Select("Name = '" & row("Name").ToString().Replace("'", "''") & "' AND Lv = 0")
        Dim lockedRows() As DataRow = parentForm.MainDataSet.DevilSkill.Select("Name = '" & row("Name").ToString().Replace("'", "''") & "' AND Lv > 0")

        ' Shows at most four matches and ignores any extra rows. With two rows, labels 0 and 1 get
        ' skills and labels 2 and 3 get dashes.
        For i As Integer = 0 To Me._unlocked.Length - 1
            If i >= unlockedRows.Length Then
                Me._unlocked(i).Text = "－ － －"
            Else
                Me._unlocked(i).Text = CStr(unlockedRows(i)("Skill"))
            End If
        Next

        For i As Integer = 0 To Me._locked.Length - 1
            If i >= lockedRows.Length Then
                Me._locked(i).Text = "－ － －"
                Me._lockedLv(i).Text = "－"
            Else
                Me._locked(i).Text = CStr(lockedRows(i)("Skill"))
                Me._lockedLv(i).Text = CStr(lockedRows(i)("Lv"))
            End If
        Next

        ' Shown only after every field is filled.
        Me.Visible = True

    End Sub

    ''' <summary>
    ''' Non-empty text is passed through unchanged, and empty text becomes the dash.
    ''' </summary>
    Private Function GetResAttribute(ByVal value As String) As String

        If value.Length = 0 Then
            Return "－"
        Else
            Return value
        End If

    End Function

End Class
