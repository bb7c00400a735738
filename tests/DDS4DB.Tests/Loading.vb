<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts the program from the csv files beside the test assembly, and one test rewrites
''' such a file. The assembly-wide switch that turns off parallel runs keeps tests from seeing each
''' other's files and forms.
''' </summary>
Public Class Loading
    <Fact>
    Public Sub StartUpLoadFillsTablesFromShippedFiles()
        Using f As DDS4DB.MainForm = StartMainForm()
            ' Devils and devil skills get lower bounds rather than exact counts, so adding rows to
            ' the shipped files does not break this test; the skill count of 45 is exact.
            Assert.True(f.MainDataSet.Devils.Count > 200)
            Assert.Equal(45, f.MainDataSet.Skills.Count)
            Assert.True(f.MainDataSet.DevilSkill.Count > 200)
            ' And, not AndAlso: all three visibilities are read, and every one must be True.
            Assert.True(f.SearchForm.Visible And f.ResultForm.Visible And f.DetailForm.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BadRowEndsTheStartUpWithOneMessageNamingFileRowAndField()
        Dim file As String = Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location), "csv", "devils.csv")
        Dim original As Byte() = IO.File.ReadAllBytes(file)
        Dim sjis As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")
        Dim lines As String() = IO.File.ReadAllLines(file, sjis)
        ' lines(5) is the sixth line of the file, which the message below calls 6行目. Field 6 is
        ' the HP column, and abc cannot be read as a number.
        Dim fields As String() = lines(5).Split(","c)
        fields(6) = "abc"
        lines(5) = String.Join(",", fields)
        IO.File.WriteAllLines(file, lines, sjis)
        Dim messages As New List(Of String)
        Dim f As New DDS4DB.MainForm()
        Try
            ' The first lambda picks the message box out of the open forms. The second records its
            ' text and closes it so start-up can go on. The third shows the main form, which runs
            ' the load.
            WhileModal(Function(fo) fo.GetType().Name = "MessageBoxForm",
                       Sub(fo)
                           ' The text comes by reflection from the non-public field msgbox_text;
                           ' if that field is renamed, GetField gives Nothing and this line
                           ' throws.
                           messages.Add(CStr(fo.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(fo)))
                           fo.Close()
                       End Sub,
                       Sub() f.Show())
        Finally
            ' The exact original bytes go back even if the wait above throws, so later tests load
            ' the shipped file.
            IO.File.WriteAllBytes(file, original)
        End Try
        ' Exactly one message is expected, naming the file, the line number, the first two fields
        ' of the bad row and the HP field.
        Assert.Equal({"devils.csv の6行目(" & fields(0) & " " & fields(1) & ")のHPが不正な値です。"}, messages)
        ' The error closes and disposes the main form instead of leaving it open with partial
        ' data.
        Assert.True(f.IsDisposed)
        ' Rows before the bad one stay; the rest, and the loaders after it, are not read.
        Assert.Equal(4, f.MainDataSet.Devils.Count)
        Assert.Equal(0, f.MainDataSet.Skills.Count)
    End Sub

    <Fact>
    Public Sub HpMpTypeAndHp99FollowTheHpMpRatio()
        Using f As DDS4DB.MainForm = StartMainForm()
            RunLoader(f, "SetDevilsTable", "devils.csv", DevilsHeader,
                DevilLine("女神", "HP", 20, 300, 100, "10,10,10,10,10", 1, 1),
                DevilLine("女神", "BAL", 21, 150, 100, "10,10,10,10,10", 1, 1),
                DevilLine("女神", "MP", 22, 149, 100, "10,10,10,10,10", 1, 1))
            Dim devils As DDS4DB.DDS4DataSet.DevilsDataTable = f.MainDataSet.Devils
            ' The pairs 300:100, 150:100 and 149:100 give types 1, 2 and 3, so a ratio of exactly
            ' 1.5 is still type 2 and one just under it is type 3.
            Assert.Equal({1.0, 2.0, 3.0}, {devils(0).HPMPType, devils(1).HPMPType, devils(2).HPMPType})
            Assert.Equal({837, 685, 459}, {devils(0).HP99, devils(1).HP99, devils(2).HP99})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AverageAttackValueAndCountFollowStatsAndAttackCounts()
        Using f As DDS4DB.MainForm = StartMainForm()
            RunLoader(f, "SetDevilsTable", "devils.csv", DevilsHeader,
                DevilLine("女神", "S2", 10, 300, 100, "10,10,10,10,12", 1, 1),
                DevilLine("霊鳥", "S3", 10, 300, 100, "10,10,10,10,10", 1, 2),
                DevilLine("天使", "S4", 10, 300, 100, "10,10,10,10,10", 1, 3),
                DevilLine("妖鳥", "S5", 10, 300, 100, "10,10,10,10,10", 2, 3))
            Dim devils As DDS4DB.DDS4DataSet.DevilsDataTable = f.MainDataSet.Devils
            ' The five stats sum to 10+10+10+10+12 = 52, and 52 over five gives 10.4.
            Assert.Equal(10.4, devils(0).Average)
            Assert.Equal({92, 65, 49, 58}, Values(Of Integer)(devils, "AttackValue"))
            ' A pair of equal counts collapses to one number; different counts are written
            ' low-high.
            Assert.Equal({"1", "1-2", "1-3", "2-3"}, Values(Of String)(devils, "AttackCount"))
            ' A count pair outside the four known sums stops the load.
            Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() RunLoader(f, "SetDevilsTable", "devils.csv", DevilsHeader,
                DevilLine("女神", "S6", 10, 300, 100, "10,10,10,10,10", 3, 3)))
            Assert.Contains("未知のパターン", ex.Message)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub IdFollowsRaceOrderThenFallsWithLv()
        Using f As DDS4DB.MainForm = StartMainForm()
            RunLoader(f, "SetDevilsTable", "devils.csv", DevilsHeader,
                DevilLine("女神", "A", 20, 300, 100, "10,10,10,10,10", 1, 1),
                DevilLine("女神", "B", 99, 300, 100, "10,10,10,10,10", 1, 1),
                DevilLine("軍勢", "C", 1, 300, 100, "10,10,10,10,10", 1, 1))
            ' The three IDs fit a per-race base minus Lv: 300 − 20 = 280 and 300 − 99 = 201 for
            ' 女神, and 5300 − 1 = 5299 for 軍勢. The 軍勢 row therefore sorts after both 女神 rows
            ' despite its Lv of 1.
            Assert.Equal({280, 201, 5299}, Values(Of Integer)(f.MainDataSet.Devils, "ID"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SkillRankIsThePlaceOfItsCostAmongDistinctCosts()
        Using f As DDS4DB.MainForm = StartMainForm()
            RunLoader(f, "SetSkillsTable", "skills.csv", "ID,名前,費用,型,種類,継承制限,DLC専用",
                "1,a,10,魔法,火炎,0,0", "2,b,0,魔法,火炎,0,0", "3,c,5,魔法,氷結,0,0", "4,d,-1,自動,自動効果・その他,1,0", "5,e,5,魔法,電撃,0,1")
            ' The distinct non-negative costs are 0, 5 and 10, ranked 1, 2 and 3. Both cost-5
            ' skills share rank 2, and the cost of -1 keeps -1 as its rank.
            Assert.Equal({3, 1, 2, -1, 2}, Values(Of Integer)(f.MainDataSet.Skills, "Rank"))
            f.Close()
        End Using
    End Sub
End Class
