Option Strict Off
Option Explicit On

Partial Public Class DDS4DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DDS4DataSet = New DDS4DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DevilsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRace As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnLocked As Global.System.Data.DataColumn
        
        Private columnIsSpecial As Global.System.Data.DataColumn
        
        Private columnIsError As Global.System.Data.DataColumn
        
        Private columnLv As Global.System.Data.DataColumn
        
        Private columnHP As Global.System.Data.DataColumn
        
        Private columnMP As Global.System.Data.DataColumn
        
        Private columnHP99 As Global.System.Data.DataColumn
        
        Private columnMP99 As Global.System.Data.DataColumn
        
        Private columnHPMPType As Global.System.Data.DataColumn
        
        Private columnSTR As Global.System.Data.DataColumn
        
        Private columnDEX As Global.System.Data.DataColumn
        
        Private columnINT As Global.System.Data.DataColumn
        
        Private columnAGI As Global.System.Data.DataColumn
        
        Private columnLUC As Global.System.Data.DataColumn
        
        Private columnAverage As Global.System.Data.DataColumn
        
        Private columnResPhysic As Global.System.Data.DataColumn
        
        Private columnResGun As Global.System.Data.DataColumn
        
        Private columnResFire As Global.System.Data.DataColumn
        
        Private columnResIce As Global.System.Data.DataColumn
        
        Private columnResElectric As Global.System.Data.DataColumn
        
        Private columnResImpact As Global.System.Data.DataColumn
        
        Private columnResHoly As Global.System.Data.DataColumn
        
        Private columnResGrudge As Global.System.Data.DataColumn
        
        Private columnResPoison As Global.System.Data.DataColumn
        
        Private columnResPanic As Global.System.Data.DataColumn
        
        Private columnResSleep As Global.System.Data.DataColumn
        
        Private columnResBind As Global.System.Data.DataColumn
        
        Private columnResCold As Global.System.Data.DataColumn
        
        Private columnAttackAttribute As Global.System.Data.DataColumn
        
        Private columnAttackValue As Global.System.Data.DataColumn
        
        Private columnMinAttackCount As Global.System.Data.DataColumn
        
        Private columnMaxAttackCount As Global.System.Data.DataColumn
        
        Private columnAttackCount As Global.System.Data.DataColumn
        
        Private columnAttackRange As Global.System.Data.DataColumn
        
        Private columnSkillA1 As Global.System.Data.DataColumn
        
        Private columnSkillA2 As Global.System.Data.DataColumn
        
        Private columnSkillA3 As Global.System.Data.DataColumn
        
        Private columnSkillA4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Devils"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSpecial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HP99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHP99
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MP99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMP99
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HPMPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPMPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResPhysicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResPhysic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResFireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResFire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResIceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResIce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResElectricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResElectric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResImpactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResImpact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResHolyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResHoly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResGrudgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResGrudge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResPoisonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResPoison
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResPanicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResPanic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResSleepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResSleep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResBindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResBind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResColdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResCold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttackAttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttackAttribute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttackValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttackValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAttackCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAttackCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAttackCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAttackCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttackCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttackCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttackRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttackRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkillA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkillA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkillA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SkillA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkillA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DevilsRow
            Get
                Return CType(Me.Rows(index),DevilsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public  Event DevilsRowChanging As DevilsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public  Event DevilsRowChanged As DevilsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public  Event DevilsRowDeleting As DevilsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public  Event DevilsRowDeleted As DevilsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDevilsRow(ByVal row As DevilsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDevilsRow( _
                    ByVal Race As String,  _
                    ByVal Name As String,  _
                    ByVal Locked As Boolean,  _
                    ByVal IsSpecial As Boolean,  _
                    ByVal IsError As Boolean,  _
                    ByVal Lv As Integer,  _
                    ByVal HP As Integer,  _
                    ByVal MP As Integer,  _
                    ByVal HP99 As Integer,  _
                    ByVal MP99 As Integer,  _
                    ByVal HPMPType As Double,  _
                    ByVal STR As Integer,  _
                    ByVal DEX As Integer,  _
                    ByVal INT As Integer,  _
                    ByVal AGI As Integer,  _
                    ByVal LUC As Integer,  _
                    ByVal Average As Double,  _
                    ByVal ResPhysic As String,  _
                    ByVal ResGun As String,  _
                    ByVal ResFire As String,  _
                    ByVal ResIce As String,  _
                    ByVal ResElectric As String,  _
                    ByVal ResImpact As String,  _
                    ByVal ResHoly As String,  _
                    ByVal ResGrudge As String,  _
                    ByVal ResPoison As String,  _
                    ByVal ResPanic As String,  _
                    ByVal ResSleep As String,  _
                    ByVal ResBind As String,  _
                    ByVal ResCold As String,  _
                    ByVal AttackAttribute As String,  _
                    ByVal AttackValue As Integer,  _
                    ByVal MinAttackCount As Integer,  _
                    ByVal MaxAttackCount As Integer,  _
                    ByVal AttackCount As String,  _
                    ByVal AttackRange As String,  _
                    ByVal SkillA1 As String,  _
                    ByVal SkillA2 As String,  _
                    ByVal SkillA3 As String,  _
                    ByVal SkillA4 As String) As DevilsRow
            Dim rowDevilsRow As DevilsRow = CType(Me.NewRow,DevilsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Race, Name, Locked, IsSpecial, IsError, Lv, HP, MP, HP99, MP99, HPMPType, STR, DEX, INT, AGI, LUC, Average, ResPhysic, ResGun, ResFire, ResIce, ResElectric, ResImpact, ResHoly, ResGrudge, ResPoison, ResPanic, ResSleep, ResBind, ResCold, AttackAttribute, AttackValue, MinAttackCount, MaxAttackCount, AttackCount, AttackRange, SkillA1, SkillA2, SkillA3, SkillA4}
            rowDevilsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDevilsRow)
            Return rowDevilsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal Name As String) As DevilsRow
            Return CType(Me.Rows.Find(New Object() {Name}),DevilsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DevilsDataTable = CType(MyBase.Clone,DevilsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DevilsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnName = MyBase.Columns("Name")
            Me.columnLocked = MyBase.Columns("Locked")
            Me.columnIsSpecial = MyBase.Columns("IsSpecial")
            Me.columnIsError = MyBase.Columns("IsError")
            Me.columnLv = MyBase.Columns("Lv")
            Me.columnHP = MyBase.Columns("HP")
            Me.columnMP = MyBase.Columns("MP")
            Me.columnHP99 = MyBase.Columns("HP99")
            Me.columnMP99 = MyBase.Columns("MP99")
            Me.columnHPMPType = MyBase.Columns("HPMPType")
            Me.columnSTR = MyBase.Columns("STR")
            Me.columnDEX = MyBase.Columns("DEX")
            Me.columnINT = MyBase.Columns("INT")
            Me.columnAGI = MyBase.Columns("AGI")
            Me.columnLUC = MyBase.Columns("LUC")
            Me.columnAverage = MyBase.Columns("Average")
            Me.columnResPhysic = MyBase.Columns("ResPhysic")
            Me.columnResGun = MyBase.Columns("ResGun")
            Me.columnResFire = MyBase.Columns("ResFire")
            Me.columnResIce = MyBase.Columns("ResIce")
            Me.columnResElectric = MyBase.Columns("ResElectric")
            Me.columnResImpact = MyBase.Columns("ResImpact")
            Me.columnResHoly = MyBase.Columns("ResHoly")
            Me.columnResGrudge = MyBase.Columns("ResGrudge")
            Me.columnResPoison = MyBase.Columns("ResPoison")
            Me.columnResPanic = MyBase.Columns("ResPanic")
            Me.columnResSleep = MyBase.Columns("ResSleep")
            Me.columnResBind = MyBase.Columns("ResBind")
            Me.columnResCold = MyBase.Columns("ResCold")
            Me.columnAttackAttribute = MyBase.Columns("AttackAttribute")
            Me.columnAttackValue = MyBase.Columns("AttackValue")
            Me.columnMinAttackCount = MyBase.Columns("MinAttackCount")
            Me.columnMaxAttackCount = MyBase.Columns("MaxAttackCount")
            Me.columnAttackCount = MyBase.Columns("AttackCount")
            Me.columnAttackRange = MyBase.Columns("AttackRange")
            Me.columnSkillA1 = MyBase.Columns("SkillA1")
            Me.columnSkillA2 = MyBase.Columns("SkillA2")
            Me.columnSkillA3 = MyBase.Columns("SkillA3")
            Me.columnSkillA4 = MyBase.Columns("SkillA4")
        End Sub
        
    End Class
    
End Class
