'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DDS4DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DDS4DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDevils As DevilsDataTable
    
    Private tableRace As RaceDataTable
    
    Private tableSkills As SkillsDataTable
    
    Private tableDevilSkill As DevilSkillDataTable
    
    Private tableUnitError As UnitErrorDataTable
    
    Private tableSkillPlugin As SkillPluginDataTable
    
    Private tableSkillChange As SkillChangeDataTable
    
    Private tableHpMp As HpMpDataTable
    
    Private relationDevils_DevilSkill As Global.System.Data.DataRelation
    
    Private relationSkills_DevilSkill As Global.System.Data.DataRelation
    
    Private relationDevils_SkillChange As Global.System.Data.DataRelation
    
    Private relationSkills_SkillChange As Global.System.Data.DataRelation
    
    Private relationSkills_SkillChange1 As Global.System.Data.DataRelation
    
    Private relationDevils_UnitError As Global.System.Data.DataRelation
    
    Private relationDevils_UnitError1 As Global.System.Data.DataRelation
    
    Private relationDevils_UnitError2 As Global.System.Data.DataRelation
    
    Private relationDevils_UnitError3 As Global.System.Data.DataRelation
    
    Private relationDevils_SkillPlugin As Global.System.Data.DataRelation
    
    Private relationSkills_SkillPlugin As Global.System.Data.DataRelation
    
    Private relationDevils_HpMp As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Devils")) Is Nothing) Then
                MyBase.Tables.Add(New DevilsDataTable(ds.Tables("Devils")))
            End If
            If (Not (ds.Tables("Race")) Is Nothing) Then
                MyBase.Tables.Add(New RaceDataTable(ds.Tables("Race")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("DevilSkill")) Is Nothing) Then
                MyBase.Tables.Add(New DevilSkillDataTable(ds.Tables("DevilSkill")))
            End If
            If (Not (ds.Tables("UnitError")) Is Nothing) Then
                MyBase.Tables.Add(New UnitErrorDataTable(ds.Tables("UnitError")))
            End If
            If (Not (ds.Tables("SkillPlugin")) Is Nothing) Then
                MyBase.Tables.Add(New SkillPluginDataTable(ds.Tables("SkillPlugin")))
            End If
            If (Not (ds.Tables("SkillChange")) Is Nothing) Then
                MyBase.Tables.Add(New SkillChangeDataTable(ds.Tables("SkillChange")))
            End If
            If (Not (ds.Tables("HpMp")) Is Nothing) Then
                MyBase.Tables.Add(New HpMpDataTable(ds.Tables("HpMp")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Devils() As DevilsDataTable
        Get
            Return Me.tableDevils
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Race() As RaceDataTable
        Get
            Return Me.tableRace
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Skills() As SkillsDataTable
        Get
            Return Me.tableSkills
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DevilSkill() As DevilSkillDataTable
        Get
            Return Me.tableDevilSkill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitError() As UnitErrorDataTable
        Get
            Return Me.tableUnitError
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkillPlugin() As SkillPluginDataTable
        Get
            Return Me.tableSkillPlugin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SkillChange() As SkillChangeDataTable
        Get
            Return Me.tableSkillChange
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HpMp() As HpMpDataTable
        Get
            Return Me.tableHpMp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DDS4DataSet = CType(MyBase.Clone,DDS4DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Devils")) Is Nothing) Then
                MyBase.Tables.Add(New DevilsDataTable(ds.Tables("Devils")))
            End If
            If (Not (ds.Tables("Race")) Is Nothing) Then
                MyBase.Tables.Add(New RaceDataTable(ds.Tables("Race")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("DevilSkill")) Is Nothing) Then
                MyBase.Tables.Add(New DevilSkillDataTable(ds.Tables("DevilSkill")))
            End If
            If (Not (ds.Tables("UnitError")) Is Nothing) Then
                MyBase.Tables.Add(New UnitErrorDataTable(ds.Tables("UnitError")))
            End If
            If (Not (ds.Tables("SkillPlugin")) Is Nothing) Then
                MyBase.Tables.Add(New SkillPluginDataTable(ds.Tables("SkillPlugin")))
            End If
            If (Not (ds.Tables("SkillChange")) Is Nothing) Then
                MyBase.Tables.Add(New SkillChangeDataTable(ds.Tables("SkillChange")))
            End If
            If (Not (ds.Tables("HpMp")) Is Nothing) Then
                MyBase.Tables.Add(New HpMpDataTable(ds.Tables("HpMp")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDevils = CType(MyBase.Tables("Devils"),DevilsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDevils) Is Nothing) Then
                Me.tableDevils.InitVars
            End If
        End If
        Me.tableRace = CType(MyBase.Tables("Race"),RaceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRace) Is Nothing) Then
                Me.tableRace.InitVars
            End If
        End If
        Me.tableSkills = CType(MyBase.Tables("Skills"),SkillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkills) Is Nothing) Then
                Me.tableSkills.InitVars
            End If
        End If
        Me.tableDevilSkill = CType(MyBase.Tables("DevilSkill"),DevilSkillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDevilSkill) Is Nothing) Then
                Me.tableDevilSkill.InitVars
            End If
        End If
        Me.tableUnitError = CType(MyBase.Tables("UnitError"),UnitErrorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitError) Is Nothing) Then
                Me.tableUnitError.InitVars
            End If
        End If
        Me.tableSkillPlugin = CType(MyBase.Tables("SkillPlugin"),SkillPluginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkillPlugin) Is Nothing) Then
                Me.tableSkillPlugin.InitVars
            End If
        End If
        Me.tableSkillChange = CType(MyBase.Tables("SkillChange"),SkillChangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkillChange) Is Nothing) Then
                Me.tableSkillChange.InitVars
            End If
        End If
        Me.tableHpMp = CType(MyBase.Tables("HpMp"),HpMpDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHpMp) Is Nothing) Then
                Me.tableHpMp.InitVars
            End If
        End If
        Me.relationDevils_DevilSkill = Me.Relations("Devils_DevilSkill")
        Me.relationSkills_DevilSkill = Me.Relations("Skills_DevilSkill")
        Me.relationDevils_SkillChange = Me.Relations("Devils_SkillChange")
        Me.relationSkills_SkillChange = Me.Relations("Skills_SkillChange")
        Me.relationSkills_SkillChange1 = Me.Relations("Skills_SkillChange1")
        Me.relationDevils_UnitError = Me.Relations("Devils_UnitError")
        Me.relationDevils_UnitError1 = Me.Relations("Devils_UnitError1")
        Me.relationDevils_UnitError2 = Me.Relations("Devils_UnitError2")
        Me.relationDevils_UnitError3 = Me.Relations("Devils_UnitError3")
        Me.relationDevils_SkillPlugin = Me.Relations("Devils_SkillPlugin")
        Me.relationSkills_SkillPlugin = Me.Relations("Skills_SkillPlugin")
        Me.relationDevils_HpMp = Me.Relations("Devils_HpMp")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DDS4DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDevils = New DevilsDataTable()
        MyBase.Tables.Add(Me.tableDevils)
        Me.tableRace = New RaceDataTable()
        MyBase.Tables.Add(Me.tableRace)
        Me.tableSkills = New SkillsDataTable()
        MyBase.Tables.Add(Me.tableSkills)
        Me.tableDevilSkill = New DevilSkillDataTable()
        MyBase.Tables.Add(Me.tableDevilSkill)
        Me.tableUnitError = New UnitErrorDataTable()
        MyBase.Tables.Add(Me.tableUnitError)
        Me.tableSkillPlugin = New SkillPluginDataTable()
        MyBase.Tables.Add(Me.tableSkillPlugin)
        Me.tableSkillChange = New SkillChangeDataTable()
        MyBase.Tables.Add(Me.tableSkillChange)
        Me.tableHpMp = New HpMpDataTable()
        MyBase.Tables.Add(Me.tableHpMp)
        Me.relationDevils_DevilSkill = New Global.System.Data.DataRelation("Devils_DevilSkill", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableDevilSkill.NameColumn}, false)
        Me.Relations.Add(Me.relationDevils_DevilSkill)
        Me.relationSkills_DevilSkill = New Global.System.Data.DataRelation("Skills_DevilSkill", New Global.System.Data.DataColumn() {Me.tableSkills.NameColumn}, New Global.System.Data.DataColumn() {Me.tableDevilSkill.SkillColumn}, false)
        Me.Relations.Add(Me.relationSkills_DevilSkill)
        Me.relationDevils_SkillChange = New Global.System.Data.DataRelation("Devils_SkillChange", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableSkillChange.NameColumn}, false)
        Me.Relations.Add(Me.relationDevils_SkillChange)
        Me.relationSkills_SkillChange = New Global.System.Data.DataRelation("Skills_SkillChange", New Global.System.Data.DataColumn() {Me.tableSkills.NameColumn}, New Global.System.Data.DataColumn() {Me.tableSkillChange.InputSkillColumn}, false)
        Me.Relations.Add(Me.relationSkills_SkillChange)
        Me.relationSkills_SkillChange1 = New Global.System.Data.DataRelation("Skills_SkillChange1", New Global.System.Data.DataColumn() {Me.tableSkills.NameColumn}, New Global.System.Data.DataColumn() {Me.tableSkillChange.OutputSkillColumn}, false)
        Me.Relations.Add(Me.relationSkills_SkillChange1)
        Me.relationDevils_UnitError = New Global.System.Data.DataRelation("Devils_UnitError", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableUnitError.MaterialAColumn}, false)
        Me.Relations.Add(Me.relationDevils_UnitError)
        Me.relationDevils_UnitError1 = New Global.System.Data.DataRelation("Devils_UnitError1", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableUnitError.MaterialBColumn}, false)
        Me.Relations.Add(Me.relationDevils_UnitError1)
        Me.relationDevils_UnitError2 = New Global.System.Data.DataRelation("Devils_UnitError2", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableUnitError.NResultColumn}, false)
        Me.Relations.Add(Me.relationDevils_UnitError2)
        Me.relationDevils_UnitError3 = New Global.System.Data.DataRelation("Devils_UnitError3", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableUnitError.EResultColumn}, false)
        Me.Relations.Add(Me.relationDevils_UnitError3)
        Me.relationDevils_SkillPlugin = New Global.System.Data.DataRelation("Devils_SkillPlugin", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableSkillPlugin.NameColumn}, false)
        Me.Relations.Add(Me.relationDevils_SkillPlugin)
        Me.relationSkills_SkillPlugin = New Global.System.Data.DataRelation("Skills_SkillPlugin", New Global.System.Data.DataColumn() {Me.tableSkills.NameColumn}, New Global.System.Data.DataColumn() {Me.tableSkillPlugin.SkillColumn}, false)
        Me.Relations.Add(Me.relationSkills_SkillPlugin)
        Me.relationDevils_HpMp = New Global.System.Data.DataRelation("Devils_HpMp", New Global.System.Data.DataColumn() {Me.tableDevils.NameColumn}, New Global.System.Data.DataColumn() {Me.tableHpMp.NameColumn}, false)
        Me.Relations.Add(Me.relationDevils_HpMp)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDevils() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRace() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDevilSkill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitError() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkillPlugin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkillChange() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHpMp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DevilsRowChangeEventHandler(ByVal sender As Object, ByVal e As DevilsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RaceRowChangeEventHandler(ByVal sender As Object, ByVal e As RaceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SkillsRowChangeEventHandler(ByVal sender As Object, ByVal e As SkillsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DevilSkillRowChangeEventHandler(ByVal sender As Object, ByVal e As DevilSkillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitErrorRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitErrorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SkillPluginRowChangeEventHandler(ByVal sender As Object, ByVal e As SkillPluginRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SkillChangeRowChangeEventHandler(ByVal sender As Object, ByVal e As SkillChangeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HpMpRowChangeEventHandler(ByVal sender As Object, ByVal e As HpMpRowChangeEvent)
    
End Class
