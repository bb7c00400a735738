' Writes the 合体エラー page of the wiki log to a text file built from MainDataSet, and supplies a
' fixed list of devil names for wiki log analysis. The menu click handler lists the devils flagged
' IsError, then classifies every UnitError row into one of four categories while tallying rates
' and collecting consistency messages. Next it prints those rows sorted by a composed string key,
' in collapsible regions per category, and finally tallies the results of one particular fusion
' pair. Every material and result name in UnitError must match a row in Devils, because each
' lookup takes element 0 of the Select result. Both passes over UnitError classify rows by the
' same tests, since the first builds the sort key and the second re-derives the category for
' region headers.
Option Explicit On
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>Wikiログに解析させる悪魔。</summary>
    Private Function WikiGetAnalyzeList() As String()
        ' Names go into the list in the order written here, and ToArray at the end keeps that
        ' order; nothing filters or deduplicates them.
        Dim AList As New List(Of String)

        AList.Add("タイホウ")
        AList.Add("ルフ")
        AList.Add("タクヒ")
        AList.Add("カラドリウス")
        AList.Add("コカクチョウ")
        AList.Add("ハーピー")
        AList.Add("タンガタ・マヌ")
        AList.Add("マスターテリオン")
        AList.Add("シウテクトリ")
        AList.Add("ヴァルキリー")
        AList.Add("シワンナ")
        AList.Add("ディース")
        AList.Add("カラステング")
        AList.Add("コッパテング")
        AList.Add("アガシオン")
        AList.Add("ヴォジャノーイ")
        AList.Add("ケンタウロス")
        AList.Add("ペリ")
        AList.Add("サラスヴァティ")
        AList.Add("キクリヒメ")
        AList.Add("センリ")
        AList.Add("アプサラス")
        AList.Add("トウテツ")
        AList.Add("パチャカマク")
        AList.Add("ミシャグジさま")
        AList.Add("バフォメット")
        AList.Add("カウ")
        AList.Add("アンズー")
        AList.Add("グルル")
        AList.Add("チン")
        AList.Add("イツマデ")
        AList.Add("モー・ショボー")
        AList.Add("カマソッソ")
        AList.Add("フケイ")
        AList.Add("アールキング")
        AList.Add("アルラウネ")
        AList.Add("ザックーム")
        AList.Add("スクーグスロー")
        AList.Add("マンドレイク")
        AList.Add("サンショウ")
        AList.Add("ティターニア")
        AList.Add("オベロン")
        AList.Add("ヴィヴィアン")
        AList.Add("ローレライ")
        AList.Add("ナジャ")
        AList.Add("シルキー")
        AList.Add("ケルピー")
        AList.Add("セタンタ")
        AList.Add("ゴブリン")
        AList.Add("ジャックランタン")
        AList.Add("ジャックフロスト")
        AList.Add("スプリガン")
        AList.Add("ピクシー")
        AList.Add("ナパイア")
        AList.Add("ケルベロス")
        AList.Add("アーマーン")
        AList.Add("オルトロス")
        AList.Add("ドアマース")
        AList.Add("ショウジョウ")
        AList.Add("ネコマタ")
        AList.Add("ヘアリージャック")
        AList.Add("イヌガミ")
        AList.Add("カブソ")
        AList.Add("カソ")
        AList.Add("ストーンカ")
        AList.Add("グリフォン")
        AList.Add("ゴグマゴグ")
        AList.Add("トラルテクトリ")
        AList.Add("ティターン")
        AList.Add("ツチグモ")
        AList.Add("カワンチャ")
        AList.Add("スダマ")
        AList.Add("カハク")
        AList.Add("ノッカー")
        AList.Add("ドワーフ")
        AList.Add("ペンドラゴン")
        AList.Add("ヤマタノオロチ")
        AList.Add("ウロボロス")
        AList.Add("ゲンブ")
        AList.Add("ユルング")
        AList.Add("ヴィーヴル")
        AList.Add("ノズチ")
        AList.Add("ナーガ")
        AList.Add("ゲーデ")
        AList.Add("ペルセポネー")
        AList.Add("オルクス")
        AList.Add("ヘル")
        AList.Add("フェンリル")
        AList.Add("トウコツ")
        AList.Add("カブラカン")
        AList.Add("カトブレパス")
        AList.Add("マンティコア")
        AList.Add("フォービ")
        AList.Add("ヌエ")
        AList.Add("ライジュウ")
        AList.Add("カクエン")
        AList.Add("チャグリン")
        AList.Add("ヘカトンケイル")
        AList.Add("ギリメカラ")
        AList.Add("グレンデル")
        AList.Add("オーガ")
        AList.Add("ラクシャーサ")
        AList.Add("ウェンディゴ")
        AList.Add("イッポンダタラ")
        AList.Add("グレムリン")
        AList.Add("ラームジェルグ")
        AList.Add("アルケニー")
        AList.Add("オキクムシ")
        AList.Add("ウブ")
        AList.Add("モスマン")
        AList.Add("ミルメコレオ")
        AList.Add("サマエル")
        AList.Add("ボティス")
        AList.Add("バルバトス")
        AList.Add("シャックス")
        AList.Add("ムールムール")
        AList.Add("ミスラ")
        AList.Add("デカラビア")
        AList.Add("ネビロス")
        AList.Add("オセ")
        AList.Add("ダンタリアン")
        AList.Add("オリアス")
        AList.Add("ハルパス")
        AList.Add("ビフロンス")
        AList.Add("メルコム")
        AList.Add("ベルセルク")
        AList.Add("スイキ")
        AList.Add("フウキ")
        AList.Add("キンキ")
        AList.Add("ヨモツイクサ")
        AList.Add("ヤマワロ")
        AList.Add("モムノフ")
        AList.Add("アズミ")
        AList.Add("オニ")
        AList.Add("ビルヴィス")
        AList.Add("ランダ")
        AList.Add("ダーキニー")
        AList.Add("アトロポス")
        AList.Add("ラケシス")
        AList.Add("クロト")
        AList.Add("ユキジョロウ")
        AList.Add("ヨモツシコメ")
        AList.Add("ストリゲス")
        AList.Add("リャナンシー")
        AList.Add("マーヤー")
        AList.Add("クイーンメイブ")
        AList.Add("ワイルド・ハント")
        AList.Add("サキュバス")
        AList.Add("キウン")
        AList.Add("インキュバス")
        AList.Add("キキーモラ")
        AList.Add("ザントマン")
        AList.Add("フォーモリア")
        AList.Add("モコイ")
        AList.Add("シュウ")
        AList.Add("スルト")
        AList.Add("ツィツィミトル")
        AList.Add("アバドン")
        AList.Add("ロキ")
        AList.Add("バロール")
        AList.Add("シェムハザ")
        AList.Add("オーカス")
        AList.Add("ヴァスキ")
        AList.Add("ファフニール")
        AList.Add("ヤム")
        AList.Add("ニーズホッグ")
        AList.Add("ティアマト")
        AList.Add("ムシュフシュ")
        AList.Add("キングー")
        AList.Add("バジリスク")
        AList.Add("ハクジョウシ")
        AList.Add("トウビョウ")
        AList.Add("チョトンダ")
        AList.Add("ガロット")
        AList.Add("レギオン")
        AList.Add("ピシャーチャ")
        AList.Add("インフェルノ")
        AList.Add("マカーブル")
        AList.Add("クイックシルバー")
        AList.Add("ポルターガイスト")
        AList.Add("ウィッカーマン")
        AList.Add("ディブク")
        AList.Add("マッドガッサー")
        AList.Add("タトゥーマン")
        AList.Add("ナイトストーカー")
        AList.Add("フーリガン")
        AList.Add("ジャック・リパー")
        AList.Add("スライム")
        AList.Add("ヴェータラ")
        AList.Add("クドラク")
        AList.Add("グール")
        AList.Add("エンク")
        AList.Add("チュレル")
        AList.Add("モウリョウ")
        AList.Add("オバリヨン")
        AList.Add("ガキ")
        AList.Add("ストリゴイイ")
        AList.Add("イナバシロウサギ")
        AList.Add("クダ")
        AList.Add("チュパカブラ")
        AList.Add("マメダヌキ")
        AList.Add("カタキラウワ")
        AList.Add("オンモラキ")
        '2014/08/11
        AList.Add("パトリオット")
        AList.Add("ゾンビコップ")

        Return AList.ToArray
    End Function

    ''' <summary>
    ''' Wikiログの[合体エラー]部分を作成します。
    ''' </summary>
    Private Sub WikiErrorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WikiErrorToolStripMenuItem.Click
        ' The output path is a Wiki subfolder of the application directory; the folder is created
        ' when missing so that the StreamWriter constructor below has a directory to open the file
        ' in.
        Dim file As String = Path.Combine(My.Application.Info.DirectoryPath, _
                                             "Wiki\合体エラー.txt")
        If Not System.IO.Directory.Exists(IO.Path.GetDirectoryName(file)) Then
            My.Computer.FileSystem.CreateDirectory(IO.Path.GetDirectoryName(file))
        End If
        ' This StreamWriter overload overwrites any existing file and writes UTF-8. It is opened
        ' before Try, so if opening fails there is nothing for Finally to close.
        Dim sw As New System.IO.StreamWriter(file)
        Try

            'エラー専用悪魔
            Dim rows As DataRow() = MainDataSet.Devils.Select( _
                    "IsError = TRUE", _
                    "ID ASC")
            ' Only devils flagged IsError are listed, ordered by ID, so that runs of the same race
            ' are adjacent and can share one race cell.
            sw.WriteLine("【合体エラー専用悪魔】")
            sw.WriteLine("|~種族|~Lv|~名前|~スカウト|")
            ' Each row prints ~ instead of its race when that race equals the previous row's, and
            ' the final empty cell leaves the scout column blank.
            Dim beforeRace As String = ""
            For Each row As DDS4DataSet.DevilsRow In rows
                sw.WriteLine( _
                        "|" & IIf(row.Race <> beforeRace, row.Race, "~") & _
                        "|RIGHT:" & row.Lv & _
                        "|" & row.Name & _
                        "||")
                beforeRace = row.Race
            Next
            sw.WriteLine()

            'エラー
            Dim sorteds As New SortedDictionary(Of String, DDS4DataSet.UnitErrorRow)
            ' Counters for the report-rate line; each is later divided by the full UnitError row
            ' count.
            Dim successCount As Integer = 0
            Dim unknownCount As Integer = 0
            Dim slimeCount As Integer = 0
            Dim errorMessages As New List(Of String)
            ' Collects the error result of each row fusing ノルン with マッドガッサー whose normal result is
            ' ブラックマリア, for the last section.
            Dim normans As New List(Of DDS4DataSet.DevilsRow)
            For i As Integer = 0 To MainDataSet.UnitError.Rows.Count - 1
                Dim unit As DDS4DataSet.UnitErrorRow = DirectCast( _
                        MainDataSet.UnitError.Rows(i), _
                        DDS4DataSet.UnitErrorRow)
                ' Each lookup quotes the name into a DataTable filter and takes the first match; a
                ' name absent from Devils leaves an empty array and indexing it throws, which ends
                ' the export with Finally still closing the file.
                Dim a As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.MaterialA & "'")(0), _
                        DDS4DataSet.DevilsRow)
                Dim b As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.MaterialB & "'")(0), _
                        DDS4DataSet.DevilsRow)
                Dim normal As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.NResult & "'")(0), _
                        DDS4DataSet.DevilsRow)
                Dim entity As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.EResult & "'")(0), _
                        DDS4DataSet.DevilsRow)
                ' Category order matters: race 英傑 is tested first (0), then race 屍鬼 (1), then a
                ' スライム result or an error result below the normal result's level (3); everything
                ' else stays 2. Only 英傑 rows with IsRate set count toward successCount.
                Dim sortNum As Integer = 2
                If entity.Race = "英傑" Then
                    sortNum = 0
                    If unit.IsRate Then successCount += 1
                ElseIf entity.Race = "屍鬼" Then
                    sortNum = 1
                    unknownCount += 1
                ElseIf entity.Name = "スライム" Then
                    sortNum = 3
                    slimeCount += 1
                ElseIf normal.Lv > entity.Lv Then
                    sortNum = 3
                    slimeCount += 1
                ElseIf a.Name = "ノルン" And b.Name = "マッドガッサー" And normal.Name = "ブラックマリア" Then
                    normans.Add(entity)
                End If

                Dim unitErrorMessage As String = _
                        "error.csv の" & (i + 2) & "行目の"
                If normal.IsSpecial Then
                    errorMessages.Add(unitErrorMessage & "合体予定悪魔が特殊合体の悪魔(" & normal.Name & ")です。")
                ElseIf normal.IsError Then
                    errorMessages.Add(unitErrorMessage & "合体予定悪魔が合体エラーの悪魔(" & normal.Name & ")です。")
                ElseIf entity.IsSpecial Then
                    errorMessages.Add(unitErrorMessage & "合体エラー悪魔が特殊合体の悪魔(" & entity.Name & ")です。")
                End If

                ' Worked example: category 2, normal result Lv 45, error devil ID 123 and row 7
                ' give "2" & "55" & "0123" & "000007" = "2550123000007"; 100 - Lv makes higher
                ' levels sort earlier.
                Dim sortKey As String = _
                        sortNum.ToString & _
                        (100 - normal.Lv).ToString("00") & _
                        entity.ID.ToString("0000") & _
                        i.ToString("000000")
                sorteds.Add(sortKey, unit)
            Next
            ' beforeSort -1 means no region is open yet; these three trackers hold the values of
            ' the last printed row.
            Dim beforeSort As Integer = -1
            Dim beforeMergeKey As String = ""
            Dim beforeRowKey As String = ""
            sw.WriteLine("【合体エラーログ】")
            sw.Write("現在の''報告率''は")
            ' The 英傑 figure counts only IsRate rows, the other two every matching row; for example
            ' 30 counted rows out of 200 prints 15.0%.
            sw.Write("、英傑" & (successCount / MainDataSet.UnitError.Rows.Count * 100).ToString("0.0") & "%")
            sw.Write("、屍鬼" & (unknownCount / MainDataSet.UnitError.Rows.Count * 100).ToString("0.0") & "%")
            sw.Write("、スライム" & (slimeCount / MainDataSet.UnitError.Rows.Count * 100).ToString("0.0") & "%")
            sw.Write("です(英傑のみ報告された投稿は除外しています)。" & vbCrLf)
            ' Values come out in key order, so rows arrive grouped by category from 0 to 3, which
            ' the region handling below relies on.
            For Each unit As DDS4DataSet.UnitErrorRow In sorteds.Values
                ' Names are looked up again rather than carried over from the first pass, under
                ' the same rule that each must exist in Devils.
                Dim a As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.MaterialA & "'")(0), _
                        DDS4DataSet.DevilsRow)
                Dim b As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.MaterialB & "'")(0), _
                        DDS4DataSet.DevilsRow)
                Dim normal As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.NResult & "'")(0), _
                        DDS4DataSet.DevilsRow)
                Dim error_ As DDS4DataSet.DevilsRow = DirectCast( _
                        MainDataSet.Devils.Select("Name = '" & unit.EResult & "'")(0), _
                        DDS4DataSet.DevilsRow)
                ' A row is skipped only when the immediately previous printed row had the same two
                ' materials and error result; a skipped row leaves the trackers unchanged.
                Dim rowKey As String = a.Name & b.Name & error_.Name
                If rowKey = beforeRowKey Then
                    GoTo forContinue
                End If

                '色表示
                Dim sortNum As Integer = 2
                Dim color As String = ""
                If error_.Race = "英傑" Then
                    sortNum = 0
                    color = "BGCOLOR(#fee):"
                ElseIf error_.Race = "屍鬼" Then
                    sortNum = 1
                    color = "BGCOLOR(#eff):"
                ElseIf error_.Name = "スライム" Then
                    sortNum = 3
                    color = "BGCOLOR(#eee):"
                ElseIf normal.Lv > error_.Lv Then
                    sortNum = 3
                    color = "BGCOLOR(#eee):"
                End If
                color = ""
                ' 英傑 rows sort first, so case 0 opens a region without closing one. Every other case
                ' closes the previous region, if one is open, before opening its own, and the
                ' #endregion after the loop closes the last.
                If sortNum <> beforeSort Then
                    Select Case sortNum
                        Case 0
                            '英傑
                            sw.WriteLine("#region(close,英傑)")
                        Case 1
                            '屍鬼
                            If beforeSort <> -1 Then sw.WriteLine("#endregion")
                            sw.WriteLine("#region(close,屍鬼)")
                        Case 2
                            'ランダム
                            If beforeSort <> -1 Then sw.WriteLine("#endregion")
                            sw.WriteLine("#region(close,ランダム)")
                        Case 3
                            'ハズレ
                            If beforeSort <> -1 Then sw.WriteLine("#endregion")
                            sw.WriteLine("#region(close,ハズレ)")
                    End Select
                    ' The column header row is repeated at the top of each category region.
                    sw.WriteLine("|CENTER:~Lv|CENTER:~素材|CENTER:~平均|>|CENTER:~本来の合体結果|>|CENTER:~合体エラー結果|CENTER:~相対値|CENTER:~ストック状況|")
                End If

                ' When category, unit level and both materials match the previous printed row, the
                ' first five cells are written as ~ placeholders, the same marker the first table
                ' uses for a repeated race, so one fusion heads several error results.
                Dim mergeKey As String = _
                        sortNum & unit.Lv & _
                        unit.MaterialA & unit.MaterialB
                If mergeKey <> beforeMergeKey Then
                    sw.Write( _
                        "|" & color & "RIGHT:" & unit.Lv)

                    sw.Write( _
                        "|" & color & WikiErrorDevilName(a) & "&br()" & WikiErrorDevilName(b))

                    ' Average of the two material levels to one decimal; Lv 30 and Lv 45 give
                    ' 37.5.
                    sw.Write( _
                        "|" & color & "RIGHT:" & ((a.Lv + b.Lv) / 2).ToString("0.0"))

                    ' A special-fusion normal result is shown in red with a (特殊合体) note; the error
                    ' result below gets the same treatment.
                    If normal.IsSpecial Then
                        '特殊
                        sw.Write( _
                            "|" & color & "COLOR(red):" & _
                            normal.Race & " " & _
                            normal.Name & "&br()(特殊合体)")
                    Else
                        sw.Write( _
                            "|" & color & _
                            normal.Race & " " & _
                            normal.Name)
                    End If

                    sw.Write( _
                        "|" & color & "RIGHT:" & normal.Lv)
                Else
                    sw.Write("|~")
                    sw.Write("|~")
                    sw.Write("|~")
                    sw.Write("|~")
                    sw.Write("|~")
                End If

                If error_.IsSpecial Then
                    '特殊
                    sw.Write( _
                        "|" & color & "COLOR(red):" & _
                        error_.Race & " " & _
                        error_.Name & "&br()(特殊合体)")
                Else
                    sw.Write( _
                        "|" & color & _
                        error_.Race & " " & _
                        error_.Name)
                End If

                '大きさ
                If True Then
                    ' No sort expression is given, so bigger and smaller are the next and previous
                    ' non-special rows of the same race in the order Select returns them. A special
                    ' error_, or one alone in its race, has neither.
                    Dim stocks As DataRow() = MainDataSet.Devils.Select( _
                            "Race = '" & error_.Race & "' AND " & _
                            "IsSpecial = FALSE")
                    ' nowIndex stays -1 when error_ is not among the non-special rows of its race,
                    ' which the next branch treats like a race with one member.
                    Dim nowIndex As Integer = -1
                    For ii As Integer = 0 To stocks.Length - 1
                        If stocks(ii)("Name") = error_.Name Then
                            nowIndex = ii
                            Exit For
                        End If
                    Next
                    Dim bigger As DDS4DataSet.DevilsRow = Nothing
                    Dim smaller As DDS4DataSet.DevilsRow = Nothing
                    ' At the first position only the next row is a neighbour, at the last only the
                    ' previous one, and in between both are.
                    If nowIndex = -1 OrElse stocks.Length = 1 Then
                        '特殊合体、または種族に一体のみ
                    ElseIf nowIndex = 0 Then
                        '先頭
                        bigger = DirectCast(stocks(nowIndex + 1), DDS4DataSet.DevilsRow)
                    ElseIf nowIndex = stocks.Length - 1 Then
                        '最後
                        smaller = DirectCast(stocks(nowIndex - 1), DDS4DataSet.DevilsRow)
                    Else
                        '中間
                        bigger = DirectCast(stocks(nowIndex + 1), DDS4DataSet.DevilsRow)
                        smaller = DirectCast(stocks(nowIndex - 1), DDS4DataSet.DevilsRow)
                    End If

                    ' Each neighbour's level is written in gray on its side of error_'s level,
                    ' with × for a missing one; neighbours at Lv 52 and 33 around error_ at Lv 40
                    ' give gray 52<, then 40, then gray <33.
                    If bigger Is Nothing AndAlso smaller Is Nothing Then
                        sw.Write( _
                                    "|" & color & "CENTER:&color(gray){×<}" & _
                                    error_.Lv & _
                                    "&color(gray){<×}")
                    ElseIf bigger Is Nothing Then
                        sw.Write( _
                                    "|" & color & "CENTER:&color(gray){×<}" & _
                                    error_.Lv & _
                                    "&color(gray){<" & smaller.Lv & "}")
                    ElseIf smaller Is Nothing Then
                        sw.Write( _
                                    "|" & color & "CENTER:&color(gray){" & _
                                    bigger.Lv & "<}" & _
                                    error_.Lv & _
                                    "&color(gray){<×}")
                    Else
                        sw.Write( _
                                    "|" & color & "CENTER:&color(gray){" & _
                                    bigger.Lv & "<}" & _
                                    error_.Lv & _
                                    "&color(gray){<" & smaller.Lv & "}")
                    End If

                    ' The relative value is error level minus normal level, with + added only when
                    ' positive: 48 against 45 prints +3, 40 against 45 prints -5.
                    Dim val As Integer = error_.Lv - normal.Lv
                    Dim color2 As String = ""
                    ' Only category 2 rows can turn red. Example: error_ Lv 48 with a bigger
                    ' neighbour at Lv 52 and normal Lv 45 turns red because 45 <= 52; with no
                    ' bigger neighbour bvalue stays 0.
                    If sortNum = 2 Then
                        '色
                        Dim bvalue As Integer = 0
                        Dim nvalue As Integer = error_.Lv
                        If bigger IsNot Nothing Then
                            bvalue = bigger.Lv
                        End If
                        If (normal.Lv > nvalue) Or _
                                    (normal.Lv <= bvalue) Then
                            color2 = "COLOR(red):"
                        End If
                    End If
                    If val > 0 Then
                        sw.Write("|" & color & color2 & "CENTER:+" & val)
                    Else
                        sw.Write("|" & color & color2 & "CENTER:" & val)
                    End If
                End If

                ' The unit's Description fills the last column, after which the row is closed with
                ' a trailing bar and CRLF.
                sw.Write("|" & color & unit.Description)

                sw.Write("|" & vbCrLf)

                ' Trackers update only for printed rows, so the next row compares against this one
                ' for its region, merged cells and skipping.
                beforeSort = sortNum
                beforeMergeKey = mergeKey
                beforeRowKey = a.Name & b.Name & error_.Name
forContinue:
            Next
            ' Closes the region left open by the last printed row; when no row was printed, no
            ' region was opened.
            If beforeSort <> -1 Then sw.WriteLine("#endregion")

            ' Consistency messages are shown together in one dialog, one per line, after the log
            ' section is written; the export carries on once the dialog is dismissed.
            If errorMessages.Count > 0 Then
                Dim sb As New System.Text.StringBuilder
                For i As Integer = 0 To errorMessages.Count - 1
                    If i > 0 Then sb.Append(vbCrLf)
                    sb.Append(errorMessages(i))
                Next
                MessageBox.Show(sb.ToString, My.Application.Info.ProductName, _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            sw.WriteLine()

            'normans
            Dim normansSorteds As New SortedDictionary(Of Integer, DDS4DataSet.DevilsRow)
            Dim normanCounts As New Dictionary(Of String, Integer)
            Dim normanLvCounts As New SortedDictionary(Of Integer, Integer)
            For Each norman As DDS4DataSet.DevilsRow In normans
                ' The key falls as level and race index rise, so higher levels list first: Lv 45
                ' with race index 3 gives 9999 - 4500 - 3 = 5496. Only the first devil for a given
                ' key is listed, while normanCounts still counts every occurrence by name.
                Dim lv As Integer = 9999 - (norman.Lv * 100) - GetRaceIndex(norman.Race)
                If Not normansSorteds.ContainsKey(lv) Then
                    normansSorteds.Add(lv, norman)
                End If
                If Not normanCounts.ContainsKey(norman.Name) Then
                    normanCounts.Add(norman.Name, 1)
                Else
                    normanCounts(norman.Name) += 1
                End If
                If Not normanLvCounts.ContainsKey(norman.Lv) Then
                    normanLvCounts.Add(norman.Lv, 1)
                Else
                    normanLvCounts(norman.Lv) += 1
                End If
            Next
            sw.WriteLine("【ノルン+マッドガッサー=ブラックマリア】")
            For Each norman As DDS4DataSet.DevilsRow In normansSorteds.Values
                ' Each listed devil shows race, name and level, then a tab and how many collected
                ' rows had it as the error result.
                sw.WriteLine(norman.Race & " " & norman.Name & "(Lv." & norman.Lv & ")" & vbTab & normanCounts(norman.Name))
            Next
            sw.WriteLine()

            Dim normanLvSorts As New SortedDictionary(Of Integer, Integer)
            For Each lv As Integer In normanLvCounts.Keys
                ' 100 - lv reverses the order so higher levels print first; Lv 45 gets key 55.
                ' normanLvCounts keys are distinct, so Add cannot collide.
                normanLvSorts.Add(100 - lv, lv)
            Next
            ' Prints each level with how many collected results had that level, highest level
            ' first.
            For Each lv As Integer In normanLvSorts.Values
                sw.WriteLine("Lv." & lv & vbTab & normanLvCounts(lv))
            Next

        Finally
            ' Closing flushes buffered text. It runs even when a lookup throws, leaving whatever
            ' was written so far in the file.
            sw.Close()
        End Try
    End Sub

End Class
