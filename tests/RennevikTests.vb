Imports Xunit
Imports Mono.Data.Sqlite
Imports OfficeOpenXml

Public Class RennevikTests

    ''' <summary>Tera計算.accdb (SQLite) の表を読む</summary>
    Private Function 表(ByVal sql As String) As DataTable
        ' Each call opens a fresh connection, so every query sees whatever the form has written so
        ' far; the adapter and connection are disposed before the table is returned.
        Dim dt As New DataTable
        ' Path.Combine returns its second argument unchanged when that argument is rooted, so the
        ' file read is always the one under C:\Tera計算Data and never one under the current
        ' directory.
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "C:\Tera計算Data\Tera計算.accdb"))
            cn.Open()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>N1 を済ませる (見本以外の出荷データなので、表を作った後にチェックが断り画面が閉じる)</summary>
    Private Sub 一括処理済み()
        ' The form is not disposed here; once the batch has built the tables, the refusal closes
        ' it.
        Dim f As New Rennevik.Rennevik_出荷データ加工F()
        表示(f)
        ' Ticking the delete-permission box must come before the click; N1_削除許可が無ければ取り込まない shows
        ' that the batch refuses without it.
        f.全テーブル削除許可Cb.Checked = True
        押す(f.データ加工一括処理Bt)
        メッセージ.Clear()
    End Sub

    ''' <summary>N1 の後に EIQ データ加工を推奨設定 (50/20/15/10/5) で行う</summary>
    Private Function EIQデータ加工済み() As Rennevik.Rennevik_出荷データ加工F
        一括処理済み()
        ' A second instance is needed because the first one was closed by the refusal. It starts
        ' from the tables that N1 left in the database.
        Dim f As New Rennevik.Rennevik_出荷データ加工F()
        表示(f)
        押す(f.tera推奨設定リセットBt)
        押す(f.EIQデータ加工Bt)
        ' The caller owns the returned form and disposes it with Using.
        Return f
    End Function

    <Fact>
    Public Sub N1_一括処理で出荷データを取り込み集計し見本以外は断る()
        実行フォルダー準備()
        Dim f As New Rennevik.Rennevik_出荷データ加工F()
        表示(f)
        f.全テーブル削除許可Cb.Checked = True
        押す(f.データ加工一括処理Bt)
        ' 310 imported rows; the same count appears again in T200 after EIQ processing.
        Assert.Equal(310L, 表("SELECT COUNT(*) FROM T000_出荷データ").Rows(0)(0))
        ' 25 個を 12 入りで出すと ケース 2 (24 個) とバラ 1 個: C と B を足すと G になる
        Assert.Equal(0L, 表("SELECT COUNT(*) FROM T110_区分換算 WHERE abs(Cケ + Bケ - Gケ) > 1e-9 OR Cバ + Bバ <> Gバ").Rows(0)(0))
        ' The daily table T050 and the case table T120 have one row per shipping day, so the
        ' unchanged sample gives five of each; the twelve-day test below gives twelve.
        Assert.Equal(5, 表("SELECT * FROM T050_日別仮集計").Rows.Count)
        Assert.Equal(12076.0, 表("SELECT バラ数 FROM T050_全出荷仮集計").Rows(0)(0))
        Assert.Equal(5, 表("SELECT * FROM T120_ケース出荷集計").Rows.Count)
        Assert.Contains("添付「出荷データ.xlsx」以外の出荷データは不可です" & vbCrLf & "処理を中止します", メッセージ)
        ' The tables were built even though the message refuses the data, and the form then closes
        ' itself.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub N1_削除許可が無ければ取り込まない()
        実行フォルダー準備()
        ' Without permission the form stays open, so Using has to dispose it.
        Using f As New Rennevik.Rennevik_出荷データ加工F()
            表示(f)
            f.全テーブル削除許可Cb.Checked = False
            ' 断った後も 出荷データチェック が空の表を読んで例外になる (コードのまま)
            Record.Exception(Sub() 押す(f.データ加工一括処理Bt))
        End Using
        Assert.Contains("「全テーブル削除許可」を先に行ってください", メッセージ)
        ' sqlite_master is checked directly to show that T000 was never created.
        Assert.Equal(0, 表("SELECT name FROM sqlite_master WHERE name = 'T000_出荷データ'").Rows.Count)
    End Sub

    <Fact>
    Public Sub N1_出荷日が表の列数より多くても全ての日と縦計を出す()
        実行フォルダー準備()
        ' 見本の出荷日を 12 日に散らす
        Using p As New ExcelPackage(New IO.FileInfo("C:\Tera計算Data\出荷データ.xlsx"))
            Dim ws = p.Workbook.Worksheets(1)
            ' The column is found by its header text in row 1, so its position does not matter;
            ' First throws if no header reads 出荷日.
            Dim 列 = Enumerable.Range(1, ws.Dimension.End.Column).First(Function(c) CStr(ws.Cells(1, c).Value) = "出荷日")
            For r = 2 To ws.Dimension.End.Row
                ' r Mod 12 cycles through 0 to 11, so rows 2 to 13 already cover twelve distinct
                ' days from the base date, and later rows repeat them.
                ws.Cells(r, 列).Value = New DateTime(2024, 4, 1).AddDays(r Mod 12)
            Next
            ' The altered workbook must be saved before the batch reads it from disk.
            p.Save()
        End Using
        一括処理済み()
        Using f As New Rennevik.Rennevik_出荷データ加工F()
            表示(f)
            Assert.Equal(12, 表("SELECT * FROM T120_ケース出荷集計").Rows.Count)
            ' The grid has one leading row before the day rows, so with 12 days the total row sits
            ' at index 13, one past the last day.
            Assert.Equal("縦計", f.ケース出荷Dgv.Item(0, 13).Value)
            ' Column 3 of the total row must equal the SQL sum of 行数 over every day, not only the
            ' days that fit the grid.
            Assert.Equal(CDbl(表("SELECT Sum(行数) FROM T120_ケース出荷集計").Rows(0)(0)), CDbl(f.ケース出荷Dgv.Item(3, 13).Value))
        End Using
    End Sub

    <Fact>
    Public Sub N1_ケース出荷の縦計は全ての日を足す()
        実行フォルダー準備()
        一括処理済み()
        Using f As New Rennevik.Rennevik_出荷データ加工F()
            表示(f)
            ' The total row's position is derived from the day count instead of being hard-coded.
            Dim 日数 = 表("SELECT * FROM T120_ケース出荷集計").Rows.Count
            Assert.Equal("縦計", f.ケース出荷Dgv.Item(0, 日数 + 1).Value)
            Assert.Equal(CDbl(表("SELECT Sum(行数) FROM T120_ケース出荷集計").Rows(0)(0)), CDbl(f.ケース出荷Dgv.Item(3, 日数 + 1).Value))
        End Using
    End Sub

    <Fact>
    Public Sub N2_削除許可で全テーブルを消し表示を消す()
        実行フォルダー準備()
        一括処理済み()
        Using f As New Rennevik.Rennevik_出荷データ加工F()
            表示(f)
            ' A new form starts unticked, and its Load fills the grids from the tables that
            ' already exist.
            Assert.False(f.全テーブル削除許可Cb.Checked)
            Assert.True(f.出荷データDgv.Columns.Count > 0)
            ' Setting Checked alone, with no button click, drops the tables and clears both grids.
            f.全テーブル削除許可Cb.Checked = True
            Assert.Equal(0, f.出荷データDgv.Columns.Count)
            Assert.Equal(0, f.ケース出荷Dgv.Columns.Count)
            Assert.StartsWith("Accessの全データ（テーブル）削除しました", f.進行状況1Tb.Text)
        End Using
        ' The form has been disposed by now; no table whose name begins with T or My may remain.
        Assert.Equal(0, 表("SELECT name FROM sqlite_master WHERE name LIKE 'T%' OR name LIKE 'My%'").Rows.Count)
    End Sub

    <Fact>
    Public Sub N3_EIQデータ加工で累計比からランクを付けT200を作り設定にランクキーを書く()
        実行フォルダー準備()
        Using f = EIQデータ加工済み()
            Assert.Empty(メッセージ)
            ' The recommended split 50+20+15+10+5 gives 100.
            Assert.Equal("100", f.EIQ_ランクTb合計Tb.Text)
            Assert.True(f.EIQデータ加工_ケース単位出荷先集計Dgv.Rows.Count > 0)
        End Using
        For Each t In {"T150_C単位出荷E集計", "T150_C単位出荷I集計", "T150_B単位出荷E集計", "T150_B単位出荷I集計", "T160_全出荷E集計", "T160_全出荷I集計"}
            ' The same ranking rules are checked on all six E/I summary tables.
            Dim dt = 表("SELECT キー, 順位, 累計, 累計比, ランク FROM " & t & " ORDER BY 順位")
            Dim 累計 As Double = 0
            For i = 0 To dt.Rows.Count - 1
                Dim r = dt.Rows(i)
                ' 順位はキーの大きい順に 1 から、累計はそこまでのキーの和、累計比は累計 / 総計
                Assert.Equal(CLng(i + 1), CLng(r("順位")))
                ' Keys must never increase down the ranking.
                If i > 0 Then Assert.True(CDbl(r("キー")) <= CDbl(dt.Rows(i - 1)("キー")))
                累計 += CDbl(r("キー"))
                Assert.Equal(累計, CDbl(r("累計")), 6)
                Dim 比 As Double = CDbl(r("累計比"))
                ' The thresholds 0.5, 0.7, 0.85 and 0.95 are the running sums of the 50/20/15/10
                ' percent split; for example, a ratio of 0.6 is above 0.5 and below 0.7, so it is
                ' A2. EndsWith is used because stored ranks carry a prefix such as CケE_.
                Dim ランク As String = If(比 <= 0.5, "A1", If(比 <= 0.7, "A2", If(比 <= 0.85, "B", If(比 <= 0.95, "C", "D"))))
                Assert.EndsWith(ランク, CStr(r("ランク")))
            Next
            ' The last cumulative ratio must be 1 to nine places.
            Assert.Equal(1.0, CDbl(dt.Rows(dt.Rows.Count - 1)("累計比")), 9)
        Next
        ' 見本はどのランクにも出荷先が入る
        Assert.Equal(5, 表("SELECT DISTINCT ランク FROM T150_C単位出荷E集計").Rows.Count)
        ' Every one of the 310 rows must receive both ranks.
        Assert.Equal(310, 表("SELECT * FROM T200 WHERE GPLEランク IS NOT NULL AND GPLIランク IS NOT NULL").Rows.Count)
        Assert.Equal("CケE_A1", 表("SELECT CEランク FROM T180_EIQランク WHERE 出荷先 = '札幌北店' AND CEランク IS NOT NULL").Rows(0)(0))
        Using p As New ExcelPackage(New IO.FileInfo("C:\Tera計算Data\SoftData\設定.xlsx"))
            ' B6 and B7 of sheet 設定1 receive the rank keys.
            Assert.Equal("ケ", p.Workbook.Worksheets("設定1").Cells(6, 2).Value)
            Assert.Equal("行", p.Workbook.Worksheets("設定1").Cells(7, 2).Value)
        End Using
    End Sub

    <Fact>
    Public Sub N3_ランク比率の合計が100でなければ作らない()
        実行フォルダー準備()
        一括処理済み()
        Using f As New Rennevik.Rennevik_出荷データ加工F()
            表示(f)
            押す(f.tera推奨設定リセットBt)
            ' With A1 blank, the remaining fields sum to 50, not 100.
            f.EIQ_A1ランクTb.Text = ""
            Record.Exception(Sub() 押す(f.EIQデータ加工Bt))
            Assert.Contains("ランク比率を確認修正ください", メッセージ)
            ' 60+20+15+10+5 = 110, which is also not 100, so processing is refused again.
            f.EIQ_A1ランクTb.Text = "60"
            ' 断った後も順位ランク表示が無い T150 を読んで例外になる (コードのまま)
            Record.Exception(Sub() 押す(f.EIQデータ加工Bt))
            Assert.Equal("110", f.EIQ_ランクTb合計Tb.Text)
        End Using
        Assert.Contains("ランク比率を確認修正ください", メッセージ)
        ' After both refusals, neither T200 nor any T150 table exists.
        Assert.Equal(0, 表("SELECT name FROM sqlite_master WHERE name = 'T200' OR name LIKE 'T150%'").Rows.Count)
    End Sub

    <Fact>
    Public Sub N4_選んだ加工データを表示する()
        実行フォルダー準備()
        Using f = EIQデータ加工済み()
            f.T200_EIQ加工データRb.Checked = True
            押す(f.EIQ加工データ表示開始Bt)
            Assert.Equal("T200", f.テーブル名1Tb.Text)
            ' The new-row placeholder is excluded, so the count equals the 310 data rows.
            Assert.Equal(310, f.EIQ加工データ確認Dgv.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.True(f.EIQ加工データ確認Dgv.Columns.Contains("GPLEランク"))
            ' Choosing another table and clicking again replaces both the columns and the rows of
            ' the grid.
            f.T110_区分換算Rb.Checked = True
            押す(f.EIQ加工データ表示開始Bt)
            Assert.Equal("T110_区分換算", f.テーブル名1Tb.Text)
            Assert.True(f.EIQ加工データ確認Dgv.Columns.Contains("出荷単位"))
            Assert.False(f.EIQ加工データ確認Dgv.Columns.Contains("GPLEランク"))
        End Using
    End Sub

End Class
