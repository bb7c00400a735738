Option Strict On
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub WikiHpMpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WikiHpMpToolStripMenuItem.Click
        ' Wiki用 HP/MPデータの作成
        Dim filePath = Path.Combine(My.Application.Info.DirectoryPath, "Wiki\HPMP.txt")
        ' Both files sit in a Wiki folder next to the executable and are overwritten on each run.
        Dim pathCsv = Path.Combine(My.Application.Info.DirectoryPath, "Wiki\HPMP.csv")
        If Not Directory.Exists(Path.GetDirectoryName(filePath)) Then
            My.Computer.FileSystem.CreateDirectory(Path.GetDirectoryName(filePath))
        End If
        ' This writer is opened before the Try with StreamWriter's default encoding, while the CSV
        ' writer is opened inside the Try with Shift_JIS.
        Dim writer As New StreamWriter(filePath)
        Dim csvWriter As StreamWriter = Nothing
        Try
            csvWriter = New StreamWriter(pathCsv, False, System.Text.Encoding.GetEncoding("Shift_JIS"))
            ' The header takes two table rows: HP and MP each span two columns, and the four "~"
            ' cells on the second row join with the cells above them.
            Dim tableHeader As String = "|BGCOLOR(black):COLOR(white):MIDDLE:CENTER:~種族"
            tableHeader &= "|BGCOLOR(black):COLOR(white):MIDDLE:CENTER:~名前"
            tableHeader &= "|BGCOLOR(black):COLOR(white):MIDDLE:CENTER:~Lv"
            tableHeader &= "|BGCOLOR(black):COLOR(white):MIDDLE:CENTER:~タイプ"
            tableHeader &= "|>|BGCOLOR(black):COLOR(yellow):MIDDLE:CENTER:~HP"
            tableHeader &= "|>|BGCOLOR(black):COLOR(springgreen):MIDDLE:CENTER:~MP"
            tableHeader &= "|" & vbCrLf & "|~|~|~|~"
            tableHeader &= "|BGCOLOR(black):COLOR(yellow):MIDDLE:CENTER:~初期"
            tableHeader &= "|BGCOLOR(black):COLOR(yellow):MIDDLE:CENTER:~Lv.99"
            tableHeader &= "|BGCOLOR(black):COLOR(springgreen):MIDDLE:CENTER:~初期"
            tableHeader &= "|BGCOLOR(black):COLOR(springgreen):MIDDLE:CENTER:~Lv.99"
            tableHeader &= "|"
            Dim HPBG As String = "BGCOLOR(#ffe):RIGHT:"
            Dim MPBG As String = "BGCOLOR(#efd):RIGHT:"
            ' The race cell is written only when the race changes; repeated races get "|~" so the
            ' cell merges with the row above, which relies on Devils being ordered by race.
            Dim oldRace As String = ""

            ' CSVヘッダー
            csvWriter.WriteLine("種族,名前,Lv,タイプ,HP,HP99,MP,MP99,")
            ' 報告された悪魔の数
            Dim devilCount As Integer = 0
            For Each devil As DDS4DataSet.DevilsRow In MainDataSet.Devils
                ' Four races each open a collapsible region with a fresh header, and every region
                ' after the first closes the previous one.
                If oldRace <> devil.Race Then
                    If devil.Race = "大天使" Then
                        writer.WriteLine("#region(close,大天使～妖樹)")
                        writer.WriteLine(tableHeader)
                    ElseIf devil.Race = "魔神" Then
                        writer.WriteLine("#endregion")
                        writer.WriteLine("#region(close,魔神～妖虫)")
                        writer.WriteLine(tableHeader)
                    ElseIf devil.Race = "破壊神" Then
                        writer.WriteLine("#endregion")
                        writer.WriteLine("#region(close,破壊神～幽鬼)")
                        writer.WriteLine(tableHeader)
                    ElseIf devil.Race = "精霊" Then
                        writer.WriteLine("#endregion")
                        writer.WriteLine("#region(close,精霊～屍鬼)")
                        writer.WriteLine(tableHeader)
                    End If
                    writer.Write("|CENTER:" & devil.Race)
                    csvWriter.Write(devil.Race & ",")
                Else
                    writer.Write("|~")
                    csvWriter.Write(devil.Race & ",")
                End If
                writer.Write("|" & devil.Name)
                csvWriter.Write(devil.Name & ",")
                writer.Write("|RIGHT:" & devil.Lv)
                csvWriter.Write(devil.Lv & ",")
                ' Type 1 is labelled HP型 and 3 is MP型; every other value falls through to バランス型.
                If devil.HPMPType = 1 Then
                    writer.Write("|CENTER:HP型")
                    csvWriter.Write("HP型,")
                ElseIf devil.HPMPType = 3 Then
                    writer.Write("|CENTER:MP型")
                    csvWriter.Write("MP型,")
                Else
                    writer.Write("|CENTER:バランス型")
                    csvWriter.Write("バランス型,")
                End If
                ' HP/MP強化とデータがあるなら表示する
                Dim hpHead As String = ""
                Dim mpHead As String = ""
                ' Single quotes in the name are doubled so the filter expression still parses.
                Dim updatedata() As DataRow = MainDataSet.HpMp.Select("Name = '" & Replace(devil.Name, "'", "''") & "'")
                Dim hpbuf As New StringBuilder
                Dim mpbuf As New StringBuilder
                If updatedata.Length > 0 Then
                    ' Counts devils that have at least one report, for the summary line.
                    devilCount += 1
                    Dim hplist As New List(Of Integer)
                    Dim mplist As New List(Of Integer)
                    Dim hpDerived As New List(Of Integer)
                    Dim mpDerived As New List(Of Integer)
                    For Each HpMp As DDS4DataSet.HpMpRow In updatedata
                        ' Reports with rate 0 are used directly, with duplicates dropped and
                        ' report order kept.
                        If HpMp.HPRate = 0 And Not hplist.Contains(HpMp.HP) Then
                            hplist.Add(HpMp.HP)
                        End If
                        If HpMp.MPRate = 0 And Not mplist.Contains(HpMp.MP) Then
                            mplist.Add(HpMp.MP)
                        End If
                    Next
                    ' This runs after all direct values are collected, so a derived value that
                    ' equals any direct report is dropped.
                    For Each HpMp As DDS4DataSet.HpMpRow In updatedata
                        If HpMp.HPRate > 0 Then
                            ' Turns a boosted report back into a base value: HP*100/(100+HPRate),
                            ' rounded up. For example, 331 at rate 10 gives 300.9, which becomes 301.
                            Dim hp As Integer = CInt(Math.Ceiling(HpMp.HP * 100 / (100 + HpMp.HPRate)))
                            ' Skips derived values that equal a direct value or an earlier derived
                            ' one.
                            If Not hplist.Contains(hp) And Not hpDerived.Contains(hp) Then
                                hpDerived.Add(hp)
                            End If
                        End If
                        If HpMp.MPRate > 0 Then
                            Dim mp As Integer = CInt(Math.Ceiling(HpMp.MP * 100 / (100 + HpMp.MPRate)))
                            If Not mplist.Contains(mp) And Not mpDerived.Contains(mp) Then
                                mpDerived.Add(mp)
                            End If
                        End If
                    Next
                    ' Red marks more than one distinct value; for example direct 300 plus derived
                    ' 301 gives two, so the cell turns red.
                    If hplist.Count + hpDerived.Count > 1 Then
                        hpHead = "COLOR(red):"
                    End If
                    ' Direct values are shown plain and derived ones in parentheses, joined by
                    ' &br() line breaks, such as "300&br()(301)".
                    For Each hp As Integer In hplist
                        If hpbuf.Length > 0 Then
                            hpbuf.Append("&br()")
                        End If
                        hpbuf.Append(hp)
                    Next
                    For Each hp As Integer In hpDerived
                        If hpbuf.Length > 0 Then
                            hpbuf.Append("&br()")
                        End If
                        hpbuf.Append("(" & hp & ")")
                    Next

                    If mplist.Count + mpDerived.Count > 1 Then
                        mpHead = "COLOR(red):"
                    End If
                    For Each mp As Integer In mplist
                        If mpbuf.Length > 0 Then
                            mpbuf.Append("&br()")
                        End If
                        mpbuf.Append(mp)
                    Next
                    For Each mp As Integer In mpDerived
                        If mpbuf.Length > 0 Then
                            mpbuf.Append("&br()")
                        End If
                        mpbuf.Append("(" & mp & ")")
                    Next
                End If
                ' The table's base value goes under 初期 and the reported values go under Lv.99.
                writer.Write("|" & HPBG & devil.HP)
                csvWriter.Write(devil.HP & ",")
                writer.Write("|" & HPBG & hpHead & hpbuf.ToString())
                ' Every parenthesis is stripped for the CSV, including the pair in &br(), so
                ' "300&br()(301)" becomes "300&br301".
                csvWriter.Write(Regex.Replace(hpbuf.ToString(), "[\(\)]", "") & ",")
                writer.Write("|" & MPBG & devil.MP)
                csvWriter.Write(devil.MP & ",")
                writer.Write("|" & MPBG & mpHead & mpbuf.ToString())
                csvWriter.Write(Regex.Replace(mpbuf.ToString(), "[\(\)]", "") & ",")
                ' The CSV line ends with a trailing comma, matching the header's trailing comma.
                writer.Write("|" & vbCrLf)
                csvWriter.Write(vbCrLf)
                oldRace = devil.Race
            Next
            ' Closes the region opened by the last race switch.
            writer.WriteLine("#endregion")
            ' Floating-point division gives the share: 150 of 300 prints 50.0%. With no devils,
            ' 0/0 prints NaN.
            writer.WriteLine("報告された悪魔は " & devilCount & "/" & MainDataSet.Devils.Count & "=" & (devilCount / MainDataSet.Devils.Count * 100).ToString("0.0") & "% です。")
        Finally
            writer.Close()
            ' csvWriter stays Nothing if its constructor threw, so it is checked before closing.
            If csvWriter IsNot Nothing Then csvWriter.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Formats a devil as race, a space, the name, and the level in parentheses, for example "魔神
    ''' Name(50)".
    ''' </summary>
    Private Function WikiErrorDevilName(ByVal row As DDS4DataSet.DevilsRow) As String
        Return row.Race & " " & row.Name & "(" & row.Lv & ")"
    End Function

    Private Sub ModeDevilsToolStripMenuItem_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ModeDevilsToolStripMenuItem.CheckedChanged
        ' The sender is cast to ToolStripMenuItem, which holds because Handles attaches only this
        ' menu item.
        ModeToolStripMenuItem_CheckedChanged(CType(sender, ToolStripMenuItem), e)
    End Sub

    ''' <summary>
    ''' Click is forwarded the same way, so each mode item shares one click handler and one
    ''' checked-change handler.
    ''' </summary>
    Private Sub ModeDevilsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModeDevilsToolStripMenuItem.Click
        ModeToolStripMenuItem_Click(CType(sender, ToolStripMenuItem), e)
    End Sub

    Private Sub ModeHeroToolStripMenuItem_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ModeHeroToolStripMenuItem.CheckedChanged
        ModeToolStripMenuItem_CheckedChanged(CType(sender, ToolStripMenuItem), e)
    End Sub

    Private Sub ModeHeroToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModeHeroToolStripMenuItem.Click
        ModeToolStripMenuItem_Click(CType(sender, ToolStripMenuItem), e)
    End Sub
End Class
