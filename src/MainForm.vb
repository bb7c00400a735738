' MainForm is the designer-generated half of a partial Windows Forms window. Its constructor
' builds the controls, and Dispose releases them. The class declares WithEvents menu items grouped
' under DLC, View, Wiki, Mode and Help. It also holds references to the search, result, detail and
' hero child forms, a menu-to-forms lookup, and string-keyed lists such as races, attack
' attributes and skills. These members are shared state that other code on the form fills and
' reads.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so that the WithEvents menu fields are assigned before any
    ''' code after construction uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing = True), and only
            ' when it was created, because components can be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses attach to them, and assigning
    ''' a new item to a field moves its handlers to that item.
    ''' </summary>
    Friend WithEvents DLCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCQuest1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCQuest2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCQuest3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCQuest4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCQuest5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DLCItem1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCItem2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCItem3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCItem4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCItem5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DLCSpecial1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCSpecial2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLCSpecial3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpAboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a typed DataSet instance, separate from the child forms, that holds the form's
    ''' loaded tables.
    ''' </summary>
    Friend WithEvents MainDataSet As DDS4DB.DDS4DataSet
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHPMPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewParameterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewRaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewLvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewResAttributeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewResStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewAttackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WikiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikiErrorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikiPluginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikiChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeDevilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeHeroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkillHolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WikiHpMpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend SearchForm As SearchForm
    Friend ResultForm As ResultForm
    ''' <summary>
    ''' DetailForm and HeroDetailForm have the same type but are separate fields, so each one can
    ''' point to its own window.
    ''' </summary>
    Friend DetailForm As DetailForm
    Friend HeroSearchForm As HeroForm
    Friend HeroDetailForm As DetailForm

    ''' <summary>
    ''' Keys are ToolStripMenuItem objects compared by reference, so each mode menu item looks up
    ''' the array of forms tied to it.
    ''' </summary>
    Private ModeMenus As Dictionary(Of ToolStripMenuItem, Form())

    Private ProgressForm As ProgressForm

    Public RaceList As String()
    Private CompatibilityList As List(Of String)
    ''' <summary>
    ''' Dictionary.Add throws ArgumentException on a duplicate key, so each attribute name must
    ''' appear only once.
    ''' </summary>
    Public AttackAttributeList As Dictionary(Of String, Integer)
    ''' <summary>
    ''' SortedDictionary keeps entries in ascending order of their Double key, so a key of 1.5 comes
    ''' before 3.0 when enumerated, and a repeated key throws.
    ''' </summary>
    Public AttackCountList As SortedDictionary(Of Double, String)
    Public AttackRangeList As Dictionary(Of String, Integer)
    ''' <summary>
    ''' Each skill name maps to a string array, so one key can carry several values.
    ''' </summary>
    Public SkillList As Dictionary(Of String, String())
End Class
