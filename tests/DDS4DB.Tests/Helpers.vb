Imports System.Reflection

''' <summary>
''' Starts the program's main window as the program does, and runs one of its csv loaders on a
''' file written for the test.
''' </summary>
Friend Module Helpers
    Friend Function StartMainForm() As DDS4DB.MainForm
        Dim f As New DDS4DB.MainForm()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Runs the step; while it waits in a modal loop, each open form that the test picks is handed
    ''' to the test's action, once the loop is idle.
    ''' </summary>
    Friend Sub WhileModal(ByVal pick As Func(Of Form, Boolean), ByVal act As Action(Of Form), ByVal stepToRun As Action)
        Dim onIdle As EventHandler = Sub(s, e)
                                         For Each fo As Form In Application.OpenForms.Cast(Of Form)().Where(pick).ToArray()
                                             act(fo)
                                         Next
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            stepToRun()
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
    End Sub

    ''' <summary>Writes the lines as a Shift_JIS csv file and hands it to the named loader.</summary>
    Friend Sub RunLoader(ByVal f As DDS4DB.MainForm, ByVal loader As String, ByVal fileName As String, ByVal ParamArray lines As String())
        Dim dir As String = Path.Combine(Path.GetTempPath(), "dds4db-tests")
        Directory.CreateDirectory(dir)
        Dim file As String = Path.Combine(dir, fileName)
        IO.File.WriteAllLines(file, lines, Text.Encoding.GetEncoding("Shift_JIS"))
        Try
            GetType(DDS4DB.MainForm).GetMethod(loader, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {file})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>A devils.csv row: race, name, Lv, HP, MP, the five stats, and min/max attack counts.</summary>
    Friend Function DevilLine(ByVal race As String, ByVal name As String, ByVal lv As Integer, ByVal hp As Integer, ByVal mp As Integer, ByVal stats As String, ByVal minCount As Integer, ByVal maxCount As Integer) As String
        Return race & "," & name & ",0,0,0," & lv & "," & hp & "," & mp & "," & stats & ",,,,,,,,,,,,,," & "物理," & minCount & "," & maxCount & ",単体"
    End Function

    ''' <summary>One column's values, in row order.</summary>
    Friend Function Values(Of T)(ByVal table As DataTable, ByVal column As String) As T()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CType(r(column), T)).ToArray()
    End Function

    Friend Function Devils(ByVal f As DDS4DB.MainForm) As IEnumerable(Of DDS4DB.DDS4DataSet.DevilsRow)
        Return f.MainDataSet.Devils.Rows.Cast(Of DDS4DB.DDS4DataSet.DevilsRow)()
    End Function

    ''' <summary>The names a grid's binding source shows, sorted.</summary>
    Friend Function Shown(ByVal source As BindingSource) As String()
        Return source.Cast(Of DataRowView)().Select(Function(v) CStr(v("Name"))).OrderBy(Function(n) n).ToArray()
    End Function

    Friend Function Sorted(ByVal rows As IEnumerable(Of DDS4DB.DDS4DataSet.DevilsRow)) As String()
        Return rows.Select(Function(d) d.Name).OrderBy(Function(n) n).ToArray()
    End Function

    Friend Const DevilsHeader As String = "種族,名前,合体制限,特殊合体,合体エラー,Lv,HP,MP,力,技,魔,速,運,物理,銃,火炎,氷結,電撃,衝撃,破魔,呪殺,毒,混乱,睡眠,緊縛,風邪,属性,最低,最高,範囲"
End Module
