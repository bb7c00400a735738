' Keeps ZenshoRow entries keyed by string; the constructor passes a skills table to AddRows.
Partial Public Class Zensho
  Private _item As Dictionary(Of String, Zensho.ZenshoRow)

  Public Sub New(ByVal list As DDS4DataSet.SkillsDataTable)
    AddRows(list)
  End Sub
End Class
