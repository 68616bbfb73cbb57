Imports Xunit
Imports K1 = RalveDex.T3_UtilitySoft

''' <summary>
''' 002 EIQ参考 の Tera計算参考_従来計算F (E4)。見本の Tera計算.accdb (4 日, 出荷先 15, アイテム 40, 477 行) を読む。
''' </summary>
Public Class EIQ従来計算Tests

    ''' <summary>画面の一回目の読込だけが全データの合計と分析日の一覧を作る (chk1)。テストごとに最初からにする</summary>
    Private Shared Function 画面を開く() As EIQ参考.Tera計算参考_従来計算F
        実行フォルダー準備()
        K1.chk1 = 0
        K1.Chk2 = 0
        Dim f As New EIQ参考.Tera計算参考_従来計算F()
        表示(f)
        Return f
    End Function

    <Fact>
    Public Sub E4_日別集計と特性と出荷単位別集計とABC分析()
        Using f = 画面を開く()
            ' 読込: 日別集計と合計行、全体の出荷先数・アイテム数、行数最大の日
            With f.T230_日別集計Dgv
                ' Row 0 holds the headings, the days start at row 1, and the last row holds the
                ' totals. That row shows 477 lines and 60 customers, the sum of the daily counts,
                ' while the distinct count below is 15.
                Assert.Equal("行数", .Item(3, 0).Value)
                Assert.Equal("20240401", .Item(0, 1).Value)
                Assert.Equal("合計", .Item(0, .RowCount - 1).Value)
                Assert.Equal(477.0, CDbl(.Item(3, .RowCount - 1).Value))
                Assert.Equal(60.0, CDbl(.Item(1, .RowCount - 1).Value))
                Assert.True(.Columns(3).Width > 20)            ' 値を入れた後の列幅 (Mono)
            End With
            Assert.Equal("15", f.全発送先数Tb.Text)
            Assert.Equal("40", f.全アイテム数Tb.Text)
            Assert.Equal("20240401", f.詳細分析日指定Cb.Text)
            ' 特性: 平均ケース入数 = バラ数 / ケース換算、行数/出荷先 の最大と最小
            With f.全データ集計から見た特性Dgv
                ' 27001 pieces over 1440.8361 case equivalents is about 18.74 pieces per case,
                ' compared to three decimal places.
                Assert.Equal(27001 / 1440.8361, CDbl(.Item(1, 1).Value), 3)
                ' Row 5 holds lines per customer, with the maximum in column 2 and the minimum in
                ' column 3.
                Assert.Equal(20L, CLng(.Item(2, 5).Value))
                Assert.Equal(4L, CLng(.Item(3, 5).Value))
            End With
            ' ケース寸法推定: 平均容積 0.030 m3 → 5:4:3 の 400×320 で高さ 230
            Assert.Equal("W= 400", f.MidW_L.Text)
            ' The three sides, 400 × 320 × 230 mm, give 0.0294 m3, close to the 0.030 average.
            Assert.Equal("D= 320", f.MidD_L.Text)
            Assert.Equal("h= 230", f.MidH_L.Text)
            ' 日別グラフ: 出荷先・アイテム数・行数の 3 系列、4 日分
            Assert.Equal(3, f.日別集計Chart.Series.Count)
            ' The first day has 123 lines, the same figure the ratio test divides by 477.
            Assert.Equal(123.0, f.日別集計Chart.Series("行数").Points(0).YValue)
            Assert.Equal(4, f.日別集計Chart.Series("行数").Points.Count)

            押す(f.出荷単位別集計_表示開始Bt)
            With f.出荷単位別集計Dgv
                ' The unit table has 14 rows with the total in the last one, and the count cell
                ' carries padding, hence the Trim.
                Assert.Equal(14, .RowCount)
                Assert.Equal("合計", .Item(1, 13).Value)
                Assert.Equal("477", CStr(.Item(4, 13).Value).Trim())
            End With
            With f.出荷単位別集計2Dgv
                Assert.Equal("合計", .Item(0, 4).Value)
                Assert.Equal(477.0, CDbl(.Item(3, 4).Value))
            End With

            押す(f.ABC分析計算開始Rb)
            ' The label names the item aggregation and the line measure, which apply when no
            ' option has been changed.
            Assert.Equal("TABC010_アイテム集計 行数", f.ABC_テーブル名Tb.Text)
            With f.ABCデータDgv
                Assert.Equal(40, .RowCount)
                Assert.Equal("P1027", .Item(0, 0).Value)
                ' Column 2 of the last row equals the 477 total lines, so that column is a running
                ' total down the sorted items.
                Assert.Equal(477L, CLng(.Item(2, 39).Value))
                ' 40 番目のアイテムの行数を 300 にして描き直すと、原点から 40 画素目にその棒が立つ
                .Item(1, 39).Value = 300
            End With
            ' テーブル一覧削除 は名前が型に合う表を消す
            f.テーブル一覧削除("TABC0*")
            ' Counts the names matching LIKE 'TABC0%', which are the ones the * pattern above
            ' should have removed.
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "C:\Tera計算Data\Tera計算.accdb"))
                cn.Open()
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT Count(*) FROM sqlite_master WHERE name LIKE 'TABC0%'", cn)
                    Assert.Equal(0L, cmd.ExecuteScalar())
                End Using
            End Using
            ' The Pareto chart is redrawn from the grid, since the tables behind it are gone.
            f.ABCパレート図作成()
            Dim 図 As Bitmap = f.ABCパレートPb.Image
            ' The origin sits at 10% of the width and 90% of the height, and the 40th bar stands
            ' 40 pixels right of it. For a 500 × 400 image that gives x = 90 and y0 = 360, and
            ' rows 260 to 349 are scanned for black.
            Dim x = CInt(Int(図.Width * 0.1)) + 40, y0 = CInt(Int(図.Height * 0.9))
            Assert.Contains(Color.Black.ToArgb(), Enumerable.Range(y0 - 100, 90).Select(Function(y) 図.GetPixel(x, y).ToArgb()))
        End Using
    End Sub

    <Fact>
    Public Sub E4_比率表示は読込時の全体合計で割り出荷単位のグラフは選んだ単位だけ()
        Using f = 画面を開く()
            f.全データ集計_物量比Rb.Checked = True
            With f.T230_日別集計Dgv
                ' The first day's lines give 123 / 477 × 100 ≈ 25.79%, and the total row becomes
                ' 100.
                Assert.Equal(123 / 477 * 100, CDbl(.Item(3, 1).Value), 6)
                Assert.Equal(100.0, CDbl(.Item(3, .RowCount - 1).Value), 6)
            End With

            押す(f.出荷単位別集計_表示開始Bt)
            ' The second unit table also totals 100 in ratio mode.
            f.出荷単位別集計2_比率Rb.Checked = True
            Assert.Equal(100.0, CDbl(f.出荷単位別集計2Dgv.Item(3, 4).Value), 6)
            ' 出荷単位別の合計 (出荷先は単位ごとに数える) を出した後も、全データの比率は全体の合計で割る
            f.全データ集計_実数Rb.Checked = True
            f.全データ集計_物量比Rb.Checked = True
            Assert.Equal(100.0, CDbl(f.T230_日別集計Dgv.Item(1, f.T230_日別集計Dgv.RowCount - 1).Value), 6)

            f.出荷単位別集計_ケース単位出荷Rb.Checked = True
            ' Choosing the case unit leaves only the case lines per day in the chart: 26 + 28 + 31
            ' + 26 = 111 of the 477.
            Dim 行数 = f.出荷単位別集計Chart.Series("行数").Points.Select(Function(p) p.YValue).ToArray()
            Assert.Equal({26.0, 28.0, 31.0, 26.0}, 行数)
        End Using
    End Sub

    <Fact>
    Public Sub E4_ABC分析は出荷先とバラ数を選ぶとその順位順で全行を描く()
        Using f = 画面を開く()
            ' Choosing customers and pieces relabels the axes and ranks the 15 customers by
            ' pieces, with S006 first.
            f.TABC010_出荷先集計Rb.Checked = True
            f.ABC_バラ数Rb.Checked = True
            押す(f.ABC分析計算開始Rb)
            Assert.Equal("TABC010_出荷先集計 バラ数", f.ABC_テーブル名Tb.Text)
            Assert.Equal("バラ数", f.ABC_Y軸名L.Text)
            Assert.Equal("出荷先数", f.ABC_X軸名L.Text)
            With f.ABCデータDgv
                Assert.Equal(15, .RowCount)
                Assert.Equal("S006", .Item(0, 0).Value)
                ' The last row reaches rank 15 in column 4 and a cumulative share of 1.0 in column
                ' 3.
                Assert.Equal(15L, CLng(.Item(4, 14).Value))
                Assert.Equal(1.0, CDbl(.Item(3, 14).Value), 6)
            End With
            Assert.NotNull(f.ABCパレートPb.Image)
        End Using
    End Sub

    <Fact>
    Public Sub E4_特性の最大は降順に並べた先頭の値()
        実行フォルダー準備()
        ' 一行だけ、どの項目も他より大きい値にする
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "C:\Tera計算Data\Tera計算.accdb"))
            cn.Open()
            ' Raises the four case values of the first row above every other row, so each maximum
            ' must come out as exactly these numbers.
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("UPDATE T000_出荷データ SET ケース入数 = 999, ケース容積 = 9.9, ケース重量 = 99.9, PLケース積付数 = 888 WHERE 行連番 = (SELECT Min(行連番) FROM T000_出荷データ)", cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The data changed after the folder was prepared, so both flags are reset before this
        ' form's first load.
        K1.chk1 = 0
        K1.Chk2 = 0
        Using f As New EIQ参考.Tera計算参考_従来計算F()
            表示(f)
            With f.全データ集計から見た特性Dgv
                ' Column 2 of rows 1 to 4 holds each maximum: case quantity, volume, weight and
                ' cases per pallet.
                Assert.Equal(999.0, CDbl(.Item(2, 1).Value))
                Assert.Equal(9.9, CDbl(.Item(2, 2).Value))
                Assert.Equal(99.9, CDbl(.Item(2, 3).Value))
                Assert.Equal(888.0, CDbl(.Item(2, 4).Value))
            End With
        End Using
    End Sub

End Class
