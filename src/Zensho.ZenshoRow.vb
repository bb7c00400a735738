' Zensho gives read-only, string-keyed access to ZenshoRow entries held in the _item dictionary,
' and ZenshoRow stores one record's name, level, five stats and skill names. Skill names are
' looked up once, when the row is built, from numeric IDs in a SkillsDataTable, so later reads
' need no table.
Partial Public Class Zensho


    Default Public ReadOnly Property Item(ByVal key As String) As ZenshoRow
        Get
            ' A key that is not present throws KeyNotFoundException, so callers can check
            ' ContainsKey first.
            Return _item(key)
        End Get
    End Property
    Public Function ContainsKey(ByVal key As String) As Boolean
        Return _item.ContainsKey(key)
    End Function
    ''' <summary>
    ''' Keys and Values are live views of the dictionary, so they reflect entries added or removed
    ''' later.
    ''' </summary>
    Public ReadOnly Property Keys() As System.Collections.Generic.Dictionary(Of String, ZenshoRow).KeyCollection
        Get
            Return _item.Keys
        End Get
    End Property
    Public ReadOnly Property Values() As System.Collections.Generic.Dictionary(Of String, ZenshoRow).ValueCollection
        Get
            Return _item.Values
        End Get
    End Property


    Public Class ZenshoRow
        Private _name As String
        Private _lv As Integer
        Private _str As Integer
        Private _dex As Integer
        Private _int As Integer
        Private _agi As Integer
        Private _luc As Integer
        Private _skill() As String

        Public Sub New(ByVal list As DDS4DataSet.SkillsDataTable, ByVal name As String, ByVal lv As Integer, ByVal str As Integer, ByVal dex As Integer, ByVal int As Integer, ByVal agi As Integer, ByVal luc As Integer, ByVal skill() As Integer)
            _name = name
            _lv = lv
            _str = str
            _dex = dex
            _int = int
            _agi = agi
            _luc = luc

            ' An empty skill array gives ReDim _skill(-1), which leaves an empty array. Three IDs
            ' give indexes 0 to 2, in the same order as the input.
            ReDim _skill(skill.Length - 1)
            For i As Integer = 0 To skill.Length - 1
                ' FindByID returns Nothing for an unknown ID, so reading .Name then throws
                ' NullReferenceException and the row is never built.
                _skill(i) = list.FindByID(skill(i)).Name
            Next
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property
        Public ReadOnly Property Lv() As Integer
            Get
                Return _lv
            End Get
        End Property
        Public ReadOnly Property STR() As Integer
            Get
                Return _str
            End Get
        End Property
        Public ReadOnly Property DEX() As Integer
            Get
                Return _dex
            End Get
        End Property
        Public ReadOnly Property INT() As Integer
            Get
                Return _int
            End Get
        End Property
        Public ReadOnly Property AGI() As Integer
            Get
                Return _agi
            End Get
        End Property
        Public ReadOnly Property LUC() As Integer
            Get
                Return _luc
            End Get
        End Property
        Public ReadOnly Property Skill() As String()
            Get
                ' This returns the row's own array, not a copy, so any element a caller changes is
                ' seen by every later reader.
                Return _skill
            End Get
        End Property

    End Class

End Class
