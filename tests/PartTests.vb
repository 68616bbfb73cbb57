Imports Xunit
Imports Mono.Data.Sqlite
Imports 配送センター規模計算

Public Class PartTests

    Private Function 表(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "C:\Tera計算Data\Tera計算.accdb"))
            cn.Open()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    <Fact>
    Public Sub 試し()
        実行フォルダー準備()
        Dim r As New Rennevik.Rennevik_出荷データ加工F()
        表示(r)
        r.全テーブル削除許可Cb.Checked = True
        押す(r.データ加工一括処理Bt)
        r = New Rennevik.Rennevik_出荷データ加工F()
        表示(r)
        押す(r.tera推奨設定リセットBt)
        押す(r.EIQデータ加工Bt)
        r.Dispose()
        Console.WriteLine("MSG1: " & String.Join(" | ", メッセージ))
        メッセージ.Clear()
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Using f As New Tera計算2用データ作成F()
            表示(f)
            Console.WriteLine("days: " & f.出荷日ComB.Items.Count)
            押す(f.Tera計算2データ作成Bt)
            Console.WriteLine("proc: " & f.処理経過Tb.Text & " " & sw.ElapsedMilliseconds)
        End Using
        For Each row As DataRow In 表("SELECT name FROM sqlite_master ORDER BY name").Rows
            Console.Write(row(0) & " ")
        Next
        Console.WriteLine()
        Console.WriteLine("MSG2: " & String.Join(" | ", メッセージ))
        For Each t In {"T610_全出荷集計", "T612_全出荷日別集計", "T620_稼働時間日別集計", "TA10_ケースバラデータEIQ", "TA20_ケースデータIQ", "TA30_バラデータEQ", "T050_日別仮集計"}
            Dim dt = 表("SELECT * FROM " & t)
            Console.WriteLine(t & " rows=" & dt.Rows.Count & " cols=" & String.Join(",", dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
            For i = 0 To Math.Min(2, dt.Rows.Count - 1)
                Console.WriteLine("   " & String.Join(",", dt.Rows(i).ItemArray))
            Next
        Next
        Using f As New Tera計算2用データ作成F()
            表示(f)
            f.出荷日ComB.Text = f.出荷日ComB.Items(2)
            Try
                押す(f.表示Bt)
            Catch ex As Exception
                Console.WriteLine("表示EX " & ex.Message & " sql=" & f.SQL1文Tb.Text)
                Dim g = f.EIQM_Dgv
                Console.WriteLine("cols " & String.Join(",", g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name)) & " rows " & g.RowCount)
            End Try
            Console.WriteLine("表示: " & f.処理経過Tb.Text & " EIQM " & f.EIQM_Dgv.RowCount & "x" & f.EIQM_Dgv.ColumnCount & " 発送先 " & f.従来計算発送先集計Dgv.RowCount)
        End Using
        Console.WriteLine("MSG3: " & String.Join(" | ", メッセージ))
        メッセージ.Clear()
        Using f As New 配送センター規模計算_改5From()
            Try
                表示(f)
            Catch ex As Exception
                Console.WriteLine("LOAD EX " & ex.ToString())
            End Try
            Console.WriteLine("MSG4: " & String.Join(" | ", メッセージ))
            Console.WriteLine("日 " & String.Join(",", f.出荷日ComB.Items.Cast(Of Object)) & " ピーク " & f.出荷ピーク物量比Tb.Text & " " & f.Label385.Text)
            f.出荷日ComB.Text = f.出荷日ComB.Items(2)
            Try
                押す(f.全計算開始Tb)
            Catch ex As Exception
                Console.WriteLine("CALC EX " & ex.InnerException.ToString())
                Dim g = f.出荷梱包計算データDgv
                Console.WriteLine("rows " & g.RowCount & " add " & g.AllowUserToAddRows & " cols " & String.Join(",", g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name)))
                For i = 0 To f.段ボールサイズ表Dgv.RowCount - 1
                    Console.Write(f.段ボールサイズ表Dgv.Item(1, i).Value & "/" & f.段ボールサイズ表Dgv.Item(8, i).Value & " ")
                Next
                Console.WriteLine()
            End Try
            Console.WriteLine("MSG5: " & String.Join(" | ", メッセージ))
            Console.WriteLine("結果 " & " 入荷バース " & f.入荷バース計Tb.Text & " 入荷面積 " & f.入荷スペース面積Tb.Text & " 出荷面積 " & f.出荷スペース面積Tb.Text & " 出荷バース " & f.出荷バース数Tb.Text & " ケース出荷 " & f.ケース単位出荷スペース面積Tb.Text)
            For Each n In {"全出荷アイテム数Tb", "全在庫アイテム数Tb", "出荷無しアイテム数Tb", "出荷ピーク物量比Tb", "出荷作業時間Tb", "ケース単位入荷物量比Tb", "出荷スペース面積Tb", "出荷バース数Tb", "ケース単位出荷スペース面積Tb", "バラ単位出荷フロー棚面積Tb", "バラ単位出荷中量棚面積Tb", "バラ単位出荷検品梱包面積Tb", "固定PL棚スペース面積Tb", "PL自動倉庫スペース面積Tb", "保管スペース面積計Tb", "段ボール数計L", "段ボール容積計L"}
                Dim c = f.Controls.Find(n, True)
                Console.WriteLine(n & " = " & If(c.Length > 0, c(0).Text, "?"))
            Next
            For Each g In {f.在庫物量推定Dgv, f.入荷量計算Dgv, f.入荷スペース計算結果Dgv, f.出荷段ボール計算Dgv, f.出荷コンテナ計算Dgv, f.出荷梱包計算集計Dgv, f.出荷先別種まきスペース計算Dgv, f.出荷作業スペース_物量Dgv, f.固定PL棚スペース計算Dgv, f.出荷ランクと保管設備割当Dgv}
                Console.WriteLine("== " & g.Name & " " & g.RowCount & "x" & g.ColumnCount)
                For i = 0 To Math.Min(g.RowCount - 1, 25)
                    Dim cells As New List(Of String)
                    For j = 0 To g.ColumnCount - 1
                        cells.Add(CStr(If(g.Item(j, i).Value, "")))
                    Next
                    Console.WriteLine("  " & i & ": " & String.Join(" | ", cells))
                Next
            Next
        End Using
    End Sub

End Class
