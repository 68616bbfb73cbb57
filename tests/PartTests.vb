Imports Xunit
Imports Mono.Data.Sqlite
Imports 配送センター規模計算

''' <summary>
''' 001 配送センター規模計算の入力 (T200, T050_日別仮集計) を、Rennevik の画面 (N1 データ加工一括処理、N3 EIQデータ加工) で
''' 見本の 出荷データ.xlsx から一度だけ作り、データベースを写しておく。見本以外なので 出荷データチェック は表を作った後に断る。
''' </summary>
Public Class Part入力
    Implements IDisposable

    ''' <summary>Rennevik が作った後のデータベース</summary>
    Public ReadOnly Rennevik後 As String
    ''' <summary>更に Tera計算2用データ作成F で T600–T930, TA10–TA30 を作った後のデータベース</summary>
    Public ReadOnly データ作成後 As String

    ''' <summary>
    ''' Builds both snapshots in a fixed order. A first Rennevik form, with the delete-all-tables
    ''' box checked, runs the batch processing. A second instance resets the recommended settings
    ''' and then runs the EIQ step. Only then is the database copied out. The data creation form
    ''' then works on that same database, so データ作成後 holds everything in Rennevik後 plus its own
    ''' tables. Tests restore these copies instead of repeating the form runs.
    ''' </summary>
    Public Sub New()
        実行フォルダー準備()
        Dim r As New Rennevik.Rennevik_出荷データ加工F()
        表示(r)
        r.全テーブル削除許可Cb.Checked = True
        押す(r.データ加工一括処理Bt)
        ' r now refers to the new instance, so the Dispose below closes only this second form.
        r = New Rennevik.Rennevik_出荷データ加工F()
        表示(r)
        押す(r.tera推奨設定リセットBt)
        押す(r.EIQデータ加工Bt)
        r.Dispose()
        ' GetTempFileName already creates an empty file under that name, which is why both copies
        ' pass True to overwrite it.
        Rennevik後 = IO.Path.GetTempFileName()
        IO.File.Copy(PartTests.DB, Rennevik後, True)
        ' The Using block disposes the data creation form before the second snapshot is copied.
        Using f As New Tera計算2用データ作成F()
            表示(f)
            押す(f.Tera計算2データ作成Bt)
        End Using
        データ作成後 = IO.Path.GetTempFileName()
        IO.File.Copy(PartTests.DB, データ作成後, True)
    End Sub

    ''' <summary>
    ''' xUnit calls this once, after every test in the 001の入力 collection has finished, so the
    ''' temporary snapshots live as long as the tests that restore them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(Rennevik後)
        IO.File.Delete(データ作成後)
    End Sub
End Class

''' <summary>Part入力 を一度だけ作り、001 のテストとメニューのテストで共に使う</summary>
<CollectionDefinition("001の入力")>
Public Class Part入力コレクション
    Implements ICollectionFixture(Of Part入力)
End Class

''' <summary>
''' Membership in the 001の入力 collection makes xUnit build one Part入力 for all of these tests and run
''' them one after another rather than in parallel. They depend on that, because each one overwrites
''' and reads the single database path DB.
''' </summary>
<Collection("001の入力")>
Public Class PartTests

    ''' <summary>
    ''' Fixed path shared by the fixture and every test: the forms work on this file, 準備 overwrites
    ''' it and 表 queries it.
    ''' </summary>
    Public Const DB As String = "C:\Tera計算Data\Tera計算.accdb"
    Private ReadOnly 入力 As Part入力

    ''' <summary>
    ''' xUnit constructs a new PartTests for each test but hands each one the same fixture instance.
    ''' </summary>
    Public Sub New(ByVal 入力 As Part入力)
        Me.入力 = 入力
    End Sub

    ''' <summary>新しい実行フォルダーに、作っておいたデータベースを置く</summary>
    Private Sub 準備(ByVal DBファイル As String)
        実行フォルダー準備()
        ' Overwriting with a snapshot gives every test the same starting data, whatever earlier
        ' tests changed.
        IO.File.Copy(DBファイル, DB, True)
    End Sub

    ''' <summary>
    ''' Opens a fresh connection per query and closes it once Fill returns, so each call sees what
    ''' the forms have written so far. SQLite returns COUNT(*) as a 64-bit integer, which is why
    ''' count assertions compare with Long literals such as 175L.
    ''' </summary>
    Private Function 表(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        ' When DB is a rooted path, Path.Combine returns it unchanged; otherwise it resolves under
        ' the current directory, as File.Copy in 準備 does, so both name the same file.
        Using cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, DB))
            cn.Open()
            Using da As New SqliteDataAdapter(sql, cn)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Private Function 値(ByVal g As DataGridView, ByVal 列 As Integer, ByVal 行 As Integer) As Double
        ' CDbl throws if the cell is empty or not numeric, so a missing grid value fails at the
        ' read instead of passing as zero.
        Return CDbl(g.Item(列, 行).Value)
    End Function

    ''' <summary>規模計算の画面を開き (Load が集計表を読む)、出荷日を選ぶ</summary>
    Private Function 規模計算画面(ByVal 出荷日 As String) As 配送センター規模計算_改5From
        ' The caller owns the returned form and disposes it with Using.
        Dim f As New 配送センター規模計算_改5From()
        表示(f)
        f.出荷日ComB.Text = 出荷日
        Return f
    End Function

    ''' <summary>
    ''' Starts from the Rennevik snapshot, taken before the data creation form ran, so the create
    ''' button does the full build here.
    ''' </summary>
    <Fact>
    Public Sub P1_データ作成画面で出荷日を並べT600からTAまで作りEIQ表を表示する()
        準備(入力.Rennevik後)
        Using m As New Tera計算2メニュー画面F()
            表示(m)
            Assert.Contains("有効期限", m.著作権L.Text)
        End Using
        Using f As New Tera計算2用データ作成F()
            表示(f)
            ' The two aggregate entries come first, then the five sample shipping dates in order;
            ' P2 expects the same list from the scale calculation form.
            Assert.Equal({"全データ平均", "全データ", "2024/05/13", "2024/05/14", "2024/05/15", "2024/05/16", "2024/05/17"}, f.出荷日ComB.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
            押す(f.Tera計算2データ作成Bt)
            ' After creation the form reports completion, shows 5 days in total and has the EIQ
            ' table-join box checked.
            Assert.Equal("データ作成 完了", f.処理経過Tb.Text)
            Assert.Equal("5", f.Tera計算2全データ日数Tb.Text)
            Assert.True(f.Tera計算2EIQテーブル結合ChkB.Checked)
            ' T610 は 1 行: 日数 5、バラ数は 5 列目 (4 列目は出庫回数)
            Dim t610 = 表("SELECT * FROM T610_全出荷集計")
            ' P2 later reads the same 12076 back through EIQデータ読込Bt, which ties the two forms to
            ' this one row.
            Assert.Equal(5.0, CDbl(t610.Rows(0)("出荷日数")))
            Assert.Equal(12076.0, CDbl(t610.Rows(0)("バラ数")))
            ' TA10 は 全データ・全データ平均・5 日 の 7 通り × E 5 ランク × I 5 ランク
            Assert.Equal(175L, 表("SELECT COUNT(*) FROM TA10_ケースバラデータEIQ").Rows(0)(0))
            ' A non-zero count would mean some bara EIQ row was left without its PL換算 value.
            Assert.Equal(0L, 表("SELECT COUNT(*) FROM TA30_バラデータEIQ WHERE PL換算 IS NULL").Rows(0)(0))

            ' The date and both units are set before pressing 表示Bt, so the grid shows PL換算 for
            ' case and bara shipments on 2024/05/13.
            f.出荷日ComB.Text = "2024/05/13"
            f.出荷単位ConB.Text = "ケースバラ出荷"
            f.表示単位ConB.Text = "PL換算"
            押す(f.表示Bt)
            Assert.Equal("計算完了", f.処理経過Tb.Text)
            Dim eiq = 表("SELECT GPLEランク, GPLIランク, PL換算 FROM TA10_ケースバラデータEIQ WHERE 出荷日 = '2024/05/13' ORDER BY GPLEランク, GPLIランク")
            Dim g = f.EIQM_Dgv
            Assert.Equal("GPLE_A1", g.Item(0, 0).Value)
            Assert.Equal(CDbl(eiq.Rows(1)("PL換算")), 値(g, 2, 0), 9)        ' E_A1 × I_A2
            Dim 行計 = Enumerable.Range(0, 5).Sum(Function(k) CDbl(eiq.Rows(k)("PL換算")))
            ' Int(x+0.5) rounds the positive total half up, e.g. 12.5 becomes 13. Column 6 follows
            ' the five rank columns 1–5.
            Assert.Equal(Int(行計 + 0.5), 値(g, 6, 0))                        ' EQ計
            ' Row 5, after the five E rank rows, is the I-direction total row.
            Assert.Equal("IQ計", g.Item(0, 5).Value)
            ' 従来計算: 出荷先数の EQ計 は E ランクの和
            Dim eq = 表("SELECT Sum(出荷先数) FROM TA10_ケースバラデータEQ WHERE 出荷日 = '2024/05/13'")
            ' Row 5, column 2 of the conventional grid is the total, and the E grid's first column
            ' at row 5 must show the same figure.
            Assert.Equal(CDbl(eq.Rows(0)(0)), 値(f.従来計算発送先集計Dgv, 2, 5))
            Assert.Equal(値(f.従来計算発送先集計Dgv, 2, 5), CDbl(f.E_Dgv.Item(0, 5).Value))
        End Using
        ' Nothing may have been gathered in メッセージ over the whole run of both forms.
        Assert.Empty(メッセージ)
    End Sub

    ''' <summary>
    ''' Starts from the post-creation snapshot, so the first press only reports that creation is
    ''' already done.
    ''' </summary>
    <Fact>
    Public Sub P1_作成済みなら作らず全データ削除でT7からTAを消して作り直せる()
        準備(入力.データ作成後)
        Using f As New Tera計算2用データ作成F()
            表示(f)
            押す(f.Tera計算2データ作成Bt)
            Assert.Equal("データ作成は 完了してます", f.処理経過Tb.Text)
            ' Checking the box alone performs the deletion; the status text changes without any
            ' button press.
            f.Tera計算2全データ削除ChkB.Checked = True
            Assert.Equal("データ削除 完了", f.処理経過Tb.Text)
            ' sqlite_master lists every table, so zero matches means no T7, T8, T9 or TA table
            ' remains.
            Assert.Equal(0L, 表("SELECT COUNT(*) FROM sqlite_master WHERE name LIKE 'T7%' OR name LIKE 'T8%' OR name LIKE 'T9%' OR name LIKE 'TA%'").Rows(0)(0))
            ' T610 survives the deletion, so the tables below T7 are kept.
            Assert.Equal(1L, 表("SELECT COUNT(*) FROM sqlite_master WHERE name = 'T610_全出荷集計'").Rows(0)(0))
            押す(f.Tera計算2データ作成Bt)
            Assert.Equal("データ作成 完了", f.処理経過Tb.Text)
            Assert.False(f.Tera計算2全データ削除ChkB.Checked)
        End Using
        ' Checked after the form is disposed: the rebuilt TA10 has the same 175 rows the fixture
        ' built.
        Assert.Equal(175L, 表("SELECT COUNT(*) FROM TA10_ケースバラデータEIQ").Rows(0)(0))
    End Sub

    ''' <summary>
    ''' Opening the form alone must load the summary grids without any message.
    ''' </summary>
    <Fact>
    Public Sub P2_開くと集計表を読み全計算で在庫アイテム数と在庫量と入荷量を出す()
        準備(入力.データ作成後)
        Using f As New 配送センター規模計算_改5From()
            表示(f)
            Assert.Empty(メッセージ)
            ' Column 0 holds the 5 shipping days and column 2 the 38 shipped items, the base for
            ' every item count below.
            Assert.Equal(5.0, 値(f.出荷データ_全出荷集計1Dgv, 0, 0))
            Assert.Equal(38.0, 値(f.出荷データ_全出荷集計1Dgv, 2, 0))
            Assert.Equal(6, f.出荷データ_日別全出荷集計Dgv.RowCount)       ' 5 日 + 新しい行
            Assert.Equal({"全データ平均", "全データ", "2024/05/13", "2024/05/14", "2024/05/15", "2024/05/16", "2024/05/17"}, f.出荷日ComB.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
            ' One is subtracted for the grid's new-row line, as with the daily grid above.
            Assert.Equal(175, f.TA10_ケースバラデータEIQDgv.RowCount - 1)
            Assert.StartsWith("ピーク日時:", f.ピーク日時L.Text)

            f.出荷日ComB.Text = "2024/05/13"
            押す(f.全計算開始Tb)
            Assert.StartsWith("計算完了", f.計算開始説明Tb.Text)
            ' 在庫アイテム数 = Int(出荷アイテム数 38 × 増分比率 / 100)、差が出荷の無いアイテム
            Dim 在庫 = Int(38 * CDbl(f.アイテム増分比率Tb.Text) / 100)
            Assert.Equal(CStr(在庫), f.全在庫アイテム数Tb.Text)
            Assert.Equal(CStr(在庫 - 38), f.出荷無しアイテム数Tb.Text)
            Dim g = f.在庫物量推定Dgv
            ' Column 6, row 1 of the stock estimate is the total item count.
            Assert.Equal(在庫, 値(g, 6, 1))
            Assert.Equal(値(g, 1, 2) * 値(g, 1, 9), 値(g, 1, 12), 9)        ' 在庫数 = 出荷数(日) × 設定在庫(日)
            Assert.Equal(値(f.出荷Iランク別集計Dgv, 5, 1) + 在庫 - 38, 値(g, 5, 1))   ' D ランクに出荷の無いアイテムを足す
            ' 設定在庫日数 = (安全 + Frz) と最大の中間 × 倍率
            Assert.Equal(Int((2 + 0 + (11 - 2) / 2) * CDbl(f.安定運用時在庫の倍率Tb.Text) / 100 * 10) / 10, CDbl(f.I_A1設定在庫日数Tb.Text), 9)
            ' 入荷量: PL 単位とケース単位の容積の和
            Dim 入荷 = f.入荷量計算Dgv
            Assert.Equal("容積換算", 入荷.Item(0, 5).Value)
            Assert.True(値(入荷, 1, 5) + 値(入荷, 2, 5) > 0)
            ' Math.Round uses banker's rounding by default, so a sum ending in exactly .5 goes to
            ' the even neighbour. Column 4 holds the rounded sum of the PL and case columns.
            Assert.Equal(Math.Round(値(入荷, 1, 5) + 値(入荷, 2, 5)), 値(入荷, 4, 5))

            押す(f.EIQデータ読込Bt)
            ' Same value P1 asserts for T610's バラ数.
            Assert.Equal("12076", f.出荷バラ数tb.Text)               ' T610 のバラ数 (出庫回数ではない)
        End Using
        Assert.Empty(メッセージ)
    End Sub

    <Fact>
    Public Sub P2_全計算は全データを断り在庫アイテム数設定は増分比率100以下を断る()
        準備(入力.データ作成後)
        Using f = 規模計算画面("全データ")
            押す(f.全計算開始Tb)
            ' The 全データ entry is refused with this message before any calculation, which leaves the
            ' label and the stock grid untouched.
            Assert.Contains("全データは選択不可、全データを見るときは「Tera計算２データ加工」で", メッセージ)
            Assert.Equal("全計算開始ボタンを押して下さい！！", f.Label385.Text)
            Assert.Equal(0, f.在庫物量推定Dgv.RowCount)

            ' 増分比率 100 では在庫アイテム数だけ改め (38)、在庫量は計算しない
            f.出荷日ComB.Text = "2024/05/13"
            ' 38 is Int(38×100/100): the count is still updated from the ratio, even though the
            ' stock calculation is refused.
            f.アイテム増分比率Tb.Text = "100"
            押す(f.全在庫アイテム数設定Bt)
            Assert.Contains("アイテム増分比率は100以上を設定してください", メッセージ)
            Assert.Equal("38", f.全在庫アイテム数Tb.Text)
            Assert.Equal(0, f.在庫物量推定Dgv.RowCount)
        End Using
    End Sub

    ''' <summary>
    ''' Each press builds on the previous one: stock first, then arrival quantities, then arrival
    ''' space.
    ''' </summary>
    <Fact>
    Public Sub P3_入荷バースと入荷スペース_出荷の梱包とバースとスペース()
        準備(入力.データ作成後)
        Using f = 規模計算画面("2024/05/13")
            押す(f.在庫量計算Bt)
            押す(f.入荷量計算Bt)
            押す(f.入荷スペース計算開始BT)
            Dim g = f.入荷スペース計算結果Dgv
            ' 入荷方法1 ケース直積み 10T スーパー (入荷スペース計算(旧).xlsx 9 行目): 荷台 2.4 × 9.6 × 2.5 m × 積載率 90%
            Assert.Equal("10T スーパー", g.Item(9, 2).Value)
            ' 2.4×9.6×2.5 = 57.6 m3, and ×0.9 gives 51.84 m3 per vehicle.
            Assert.Equal(2.4 * 9.6 * 2.5 * 0.9, 値(g, 12, 2), 6)
            Assert.Equal(100 * 0.9 + 10, 値(g, 14, 2), 6)               ' 着床時間 = ケース荷降し 100 分 × 90% + 10
            Assert.Equal(値(g, 16, 2) * 値(g, 14, 2) / 60, 値(g, 17, 2), 9)   ' バース = ピーク台数 × 着床時間 / 60
            ' 29.86 × 2 = 59.72 m2.
            Assert.Equal(29.86 * 2, 値(g, 19, 2), 6)                    ' 待機面積 = 車両面積 × 2
            ' Rows 2, 4 and 6 are the three arrival method rows. The area and berth boxes must
            ' equal the sums of their columns 23 and 17, shown to one decimal.
            Dim 面積 = 値(g, 23, 2) + 値(g, 23, 4) + 値(g, 23, 6)
            ' "n1" formats with one decimal and group separators in the current culture.
            Assert.Equal(面積.ToString("n1"), f.入荷スペース面積Tb.Text)
            Assert.Equal((値(g, 17, 2) + 値(g, 17, 4) + 値(g, 17, 6)).ToString("n1"), f.入荷バース計Tb.Text)

            押す(f.出荷スペース計算開始Btn)
            Dim d = f.出荷段ボール計算Dgv
            ' 出荷方法1 2T標準 + ドーリー台車 (段ボールではカゴ台車850*650): 6 台 × 内寸容積 0.7735 × 積載率
            Assert.Equal("カゴ台車850*650", d.Item(2, 1).Value)
            ' 6 × 0.7735 = 4.641 m3 before the load rate; at 90% this is 4.1769, the figure U3
            ' asserts.
            Assert.Equal(6 * 0.7735 * CDbl(f.出荷方法1輸送機器積載率Tb.Text) / 100, 値(d, 4, 1), 9)
            ' 6×0.7125 = 4.275 m2, and for the folded area below 6×0.19 = 1.14 m2.
            Assert.Equal(6 * 0.7125, 値(d, 6, 1), 9)                     ' 平面積
            Assert.Equal(6 * 0.19, 値(d, 7, 1), 9)                       ' 折りたたみ m2
            Dim c = f.出荷コンテナ計算Dgv
            Assert.Equal("ドーリー台車51型", c.Item(2, 1).Value)
            ' 16 dollies × 4 = 64 containers before the load rate.
            Assert.Equal(16 * 4 * CDbl(f.出荷方法1輸送機器積載率Tb.Text) / 100, 値(c, 5, 1), 9)
            Assert.True(CDbl(f.段ボール数計L.Text) > 0)
            ' 出荷方法1 ケース単位: 車台数 = 容積 / 積載容積、面積 = ピーク時台数 × (仮置 + 空輸送機器 + 空コンテナ) × 倍率
            Dim r = f.出荷スペース計算結果Dgv
            ' Column 13 is the case volume in column 7 divided by the per-vehicle volume from the
            ' carton grid.
            Assert.Equal(値(r, 7, 1) / 値(d, 4, 1), 値(r, 13, 1), 9)
            Assert.Equal(値(r, 14, 1) * (値(d, 6, 1) + 値(d, 7, 1)) * CDbl(f.出荷面積倍率Tb.Text) / 100, 値(r, 23, 1), 9)
            Assert.True(値(r, 23, 10) > 0)
            ' Int(x+0.99999) rounds up any fraction of at least 0.00001, e.g. 0.4 gives 1 and 2.0
            ' stays 2.
            Assert.Equal(CStr(Int(値(r, 23, 10) + 0.99999)), f.出荷スペース面積Tb.Text)
            Assert.Equal(CStr(Int(値(r, 16, 10) + 0.99999)), f.出荷バース数Tb.Text)
            ' 全データ平均の B容 は出荷日数 (見本は 5 日) で割る
            Dim 平均 = 表("SELECT Sum(B容計) AS 計, Sum(B容の平均) AS 平均 FROM TB04_バラ出荷全データ平均容積")
            ' Each average is its total divided by the day count, so the sums keep that ratio;
            ' with 5 days, a total of 10 gives 2.
            Assert.Equal(CDbl(平均.Rows(0)("計")) / CDbl(f.全出荷日数Tb.Text), CDbl(平均.Rows(0)("平均")), 6)
            ' 出荷方法3 4Tアルミバン 直積み輸送: 仮置面積はそのトラックの行 (出荷コンテナ直積数 の 出荷仮置面積m2)
            Assert.Equal(13.27, 値(c, 6, 3), 9)

            ' 全計算を二度、二度目は出荷面積倍率 130 → 400 (見本では 1 m2 未満なので切上げが変わるまで): 出荷スペースから後のタブが新しい値になる
            押す(f.全計算開始Tb)
            ' Captures the results of a full run at the default multiplier so the second run can
            ' be compared.
            Dim 一度目 = 値(r, 23, 10)
            Dim 一度目の集計 = 値(f.スペース面積集計Dgv, 1, 15)
            Dim 一度目の敷地 = CDbl(f.敷地面積Tb.Text)
            f.出荷面積倍率Tb.Text = "400"
            押す(f.全計算開始Tb)
            ' The area scales linearly with the multiplier. For example, 0.5 m2 at 130 becomes
            ' about 1.54 m2 at 400, which lifts the rounded-up area from 1 to 2.
            Assert.Equal(一度目 * 400 / 130, 値(r, 23, 10), 9)
            Assert.Equal(CStr(Int(値(r, 23, 10) + 0.99999)), f.出荷スペース面積Tb.Text)
            ' Row 15 of the space summary and the site area must both grow, which shows the later
            ' tabs were recomputed rather than left from the first run.
            Assert.True(値(f.スペース面積集計Dgv, 1, 15) > 一度目の集計)
            Assert.True(CDbl(f.敷地面積Tb.Text) > 一度目の敷地)

            ' 大きい箱に入りきらない残りは、その容積が入る一番小さい箱に入れる
            ' (充填率 50%: 0.16585 m3 = 200サイズ 0.144 × 1 + 残り 0.02185 → 120サイズ 0.0315)
            f.脱ボール充填率Tb.Text = "50"
            押す(f.出荷スペース計算開始Btn)
            Dim p = f.出荷梱包計算データDgv
            ' Reads the first packing row by column name; 0.16585 m3 is its bara volume at the
            ' lowered fill rate.
            Assert.Equal(0.16585, CDbl(p.Item("B容計", 0).Value), 9)
            Assert.Equal({1.0, 1.0}, {CDbl(p.Item("200サイズ", 0).Value), CDbl(p.Item("120サイズ", 0).Value)})
        End Using
        Assert.Empty(メッセージ)
    End Sub

    <Fact>
    Public Sub P3_パレット輸送はPL化積載容量の各列を読む()
        準備(入力.データ作成後)
        Using f = 規模計算画面("2024/05/13")
            押す(f.在庫量計算Bt)
            f.出荷方法3輸送機器Cb.Text = "パレット1100*1100"
            押す(f.出荷スペース計算開始Btn)
            Dim d = f.出荷段ボール計算Dgv
            ' 4Tアルミバン: PL数 5、計算積付容積 10.35、実PL面積 6.05、空PL面積 1.21、積付時間 15
            Assert.Equal("4Tアルミバン", d.Item(1, 3).Value)
            Assert.Equal(5.0, 値(d, 3, 3))
            Assert.Equal(10.35 * CDbl(f.出荷方法3輸送機器積載率Tb.Text) / 100, 値(d, 4, 3), 9)
            Assert.Equal(6.05, 値(d, 6, 3))
            Assert.Equal(1.21, 値(d, 7, 3))
            ' 15 + 10 = 25, in the same way the U3 pallet test expects 12 + 10 = 22.
            Assert.Equal(25.0, 値(d, 9, 3))
        End Using
    End Sub

    <Fact>
    Public Sub P4_出荷作業スペースと保管設備の面積()
        準備(入力.データ作成後)
        Using f = 規模計算画面("2024/05/13")
            押す(f.全計算開始Tb)
            押す(f.出荷作業スペース計算Tb)
            Dim s = f.出荷先別種まきスペース計算Dgv
            ' The form shows column 22, row 8 rounded half up with Int(x+0.5), e.g. 12.5 shows as
            ' 13.
            Assert.Equal(CStr(Int(値(s, 22, 8) + 0.5)), f.ケース単位出荷スペース面積Tb.Text)
            Assert.True(値(s, 22, 8) > 0)
            Assert.True(CDbl(f.バラ単位出荷中量棚面積Tb.Text) > 0)

            押す(f.保管設備と平面積計算開始B)
            Dim a = f.出荷ランクと保管設備割当Dgv
            Assert.Equal("PL自動倉庫", a.Item(1, 1).Value)
            ' The PL count assigned in column 6, row 17 must be the one the fixed PL shelf
            ' calculation stores.
            Assert.Equal(値(a, 6, 17), 値(f.固定PL棚スペース計算Dgv, 1, 1))      ' 固定PL棚の保管PL数
            ' The total box must equal the sum of the five equipment area boxes, each parsed from
            ' its text.
            Dim 計 = {f.固定PL棚スペース面積Tb, f.PL電動棚1スペース面積Tb, f.PL電動棚2スペース面積Tb, f.プッシュバック棚スペース面積Tb, f.PL自動倉庫スペース面積Tb}.Sum(Function(t) CDbl(t.Text))
            Assert.True(計 > 0)
            Assert.Equal(計, CDbl(f.保管スペース面積計Tb.Text))
        End Using
        Assert.Empty(メッセージ)
    End Sub

    <Fact>
    Public Sub P4_バラのタブはバラのEIQを表示する()
        準備(入力.データ作成後)
        Using f = 規模計算画面("2024/05/13")
            押す(f.全計算開始Tb)
            ' Selects PL換算 and the bara tab, index 1, before calculating.
            f.出荷作業スペース_PL換算数RB.Checked = True
            f.スペース区分_ケースバラ区分Tc.SelectedIndex = 1
            押す(f.出荷作業スペース計算Tb)
            Dim eiq = 表("SELECT PL換算 FROM TA30_バラデータEIQ WHERE 出荷日 = '2024/05/13' ORDER BY GPLEランク, GPLIランク")
            Assert.Equal("バラ単位出荷分物量", f.出荷作業スペース_物量区分Label.Text)
            Assert.Equal(CDbl(eiq.Rows(0)(0)), 値(f.出荷作業スペース_物量Dgv, 3, 3), 9)
            Assert.Equal(CDbl(eiq.Rows(6)(0)), 値(f.出荷作業スペース_物量Dgv, 4, 4), 9)
        End Using
    End Sub

    <Fact>
    Public Sub P4_Dランクの棚は自分の棚の面積を使いフロー棚の充填率を書き換えない()
        準備(入力.データ作成後)
        Using f = 規模計算画面("2024/05/13")
            押す(f.全計算開始Tb)
            ' 中量棚: D の幅を変えると D の棚当り平面積が変わる
            f.D中量棚幅Cb.Text = "900"
            押す(f.出荷作業スペース計算Tb)
            ' After D is widened to 900, the per-shelf areas of C and D must differ, and the bara
            ' summary takes D's own area and multiplier in column 7, rows 16 and 18.
            Assert.NotEqual(f.C中量棚_棚当り平面積Tb.Text, f.D中量棚_棚当り平面積Tb.Text)
            Assert.Equal(CDbl(f.D中量棚_棚当り平面積Tb.Text), 値(f.バラ棚集計1Dgv, 7, 16))
            Assert.Equal(CDbl(f.D中量棚_面積倍率Tb.Text), 値(f.バラ棚集計1Dgv, 7, 18))
            ' 900 × 600 mm = 540000 mm2, and dividing by 1000² gives 0.54 m2.
            Assert.Equal(900 * 600 / 1000 ^ 2, CDbl(f.D中量棚棚当りPic通路面積Tb.Text), 9)   ' Pic通路面積/棚 (m2)
            ' フロー棚 (C は中量棚のまま): 二度計算しても同じ、充填率 75 はそのまま
            f.Dフロー棚Rb.Checked = True
            押す(f.出荷作業スペース計算Tb)
            Dim 一度目 = f.Dフロー棚_棚当り計算容積Tb.Text
            押す(f.出荷作業スペース計算Tb)
            ' Running the calculation twice must leave the entered fill rate at 75 and give the
            ' same per-shelf volume, so the calculation does not write back into its own input.
            Assert.Equal("75", f.Dフロー棚_間口容積充填率Tb.Text)
            Assert.Equal(一度目, f.Dフロー棚_棚当り計算容積Tb.Text)
            Assert.Equal(CDbl(f.Dフロー棚_棚当り平面積Tb.Text), 値(f.バラ棚集計1Dgv, 7, 16))
        End Using
    End Sub

    <Fact>
    Public Sub P4_プッシュバック棚は割り当てたPL数を保管する()
        準備(入力.データ作成後)
        Using f = 規模計算画面("2024/05/13")
            押す(f.全計算開始Tb)
            f.保管スペース_I_B設備Cb.Text = "プッシュバック棚"
            押す(f.保管設備と平面積計算開始B)
            Dim a = f.出荷ランクと保管設備割当Dgv
            Dim p = f.プッシュバック棚スペース計算Dgv
            ' The item count comes from row 13 and the PL count from row 20 of column 6. Because
            ' the two differ, one value cannot be standing in for both.
            Assert.Equal(値(a, 6, 13), 値(p, 1, 0))      ' アイテム数
            Assert.Equal(値(a, 6, 20), 値(p, 1, 1))      ' PL数
            Assert.NotEqual(値(a, 6, 13), 値(a, 6, 20))
            Assert.True(CDbl(f.プッシュバック棚スペース面積Tb.Text) > 0)
        End Using
    End Sub

End Class
