''' <summary>
''' Builds aggregate tables from the shipment table T200 in the Access database at MyDB, then shows
''' one day's EIQ cross-tab and its EQ and IQ side tables. The create button runs a fixed chain, and
''' each stage reads the tables made by the ones before it: the day count, the T610–T620 summaries,
''' the T700 templates, the daily T710–T730 tables, zero-filling, the all-data T810–T830 tables, the
''' T910–T930 averages and finally the TA10/TA20/TA30 unions. The display button copies the combo
''' box choices into shared fields (出荷日, EIQ_T, EQ_T, IQ_T, 表示単位). It then fills the EQ and IQ grids
''' before the matrix, because the matrix step copies values out of those two grids. The delete
''' checkbox drops the T7/T8/T9/TA tables and resets the progress checkboxes and データ有無chk1. The loop
''' counters i and j are shared fields that several methods overwrite.
''' </summary>
Public Class Tera計算2用データ作成F
    Private Sub Tera計算2データ作成F_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The existence of T830_全バラデータEIQ is taken as the sign that generated data is present; the
        ' create button only rebuilds when this flag is 0.
        If Tera計算K4.Table有無("T830_全バラデータEIQ") = True Then
            データ有無chk1 = 1
        Else
            データ有無chk1 = 0
        End If
        ベースDataTb.Text = "Tera計算.accdb「TA10_ケースバラデータEIQ」"
        出荷日ConB作成()
    End Sub
    ''' <summary>
    ''' The order of calls below is required: T910–T930 parse the day count that 全データ日数 writes into
    ''' the textbox, T710–T730 join the T700 templates, Null修正 rewrites the T7xx tables, and
    ''' EIQテーブル結合 reads every T7/T8/T9 result. Each checkbox is ticked only after its stage returns,
    ''' so an exception partway through leaves the later boxes unticked.
    ''' </summary>
    Private Sub Tera計算2データ作成Bt_Click(sender As Object, e As EventArgs) Handles Tera計算2データ作成Bt.Click
        処理経過Tb.Text = ""
        If データ有無chk1 = 0 Then
            処理経過Tb.Text = "データ作成中！！"
            処理経過Tb.Update()

            全データ日数()

            処理経過Tb.Text = ""

            ' The T610–T620 summaries read only T200. Their position relative to the EIQ stages
            ' does not matter, but 全データ日数 must already have run.
            T610_全出荷集計作成()
            Tera計算2出荷集計ChkB.Checked = True
            T612_全出荷日別集計作成()
            T614_ケース出荷日別集計作成()
            T615_バラ出荷日別集計作成()
            T620_稼働時間日別集計作成()

            Tera計算2従来計算ChkB.Checked = True

            ' The T700 template tables must exist before T710–T730, which LEFT JOIN from them.
            T700_雛形EIQ()

            T710_日別ケースバラデータEIQ作成()
            Tera計算2日別ケースバラEIQChcB.Checked = True
            T720_日別ケースデータEIQ作成()
            Tera計算2日別ケースEIQChkB.Checked = True
            T730_日別バラデータEIQ作成()
            Tera計算2日別バラEIQChkB.Checked = True

            ' Runs after the daily tables are built and before they are copied into the TA tables,
            ' so day×rank rows with no shipments carry 0 instead of Null.
            Null修正()
            T810_全ケースバラデータEIQ作成()
            Tera計算2全ケースバラEIQChkB.Checked = True
            T820_全ケースデータEIQ作成()
            Tera計算2全ケースEIQChkB.Checked = True
            T830_全バラデータEIQ作成()
            Tera計算2全バラEIQChkB.Checked = True

            ' Each average divides the matching T8xx totals by the day count in Tera計算2全データ日数Tb,
            ' so the T8xx stage must finish first.
            T910_全平均ケースバラデータEIQ作成()
            Tera計算2全平均ケースバラEIQChkB.Checked = True
            T920_全平均ケースデータEIQ作成()
            Tera計算2全平均ケースEIQChkB.Checked = True
            T930_全平均バラデータEIQ作成()
            Tera計算2全平均バラEIQChkB.Checked = True

            ' Must come last, because it copies from every T7xx, T8xx and T9xx result table.
            EIQテーブル結合()
            Tera計算2EIQテーブル結合ChkB.Checked = True

            出荷日ConB作成()
            ' Unchecking raises CheckedChanged, but the delete handler only acts when the box is
            ' checked, so no data is dropped here.
            Tera計算2全データ削除ChkB.Checked = False
            処理経過Tb.Text = "データ作成 完了"
        Else
            処理経過Tb.Text = "データ作成は 完了してます"
        End If
    End Sub
    Private Sub Tera計算2データ作成()

    End Sub
    ''' <summary>
    ''' Grid columns are cleared first, so the grids stop showing data from the tables about to be
    ''' dropped. The patterns T7*, T8*, T9* and TA* leave T600–T620 in place. Setting this box to
    ''' True again at the end raises no new event, because the value does not change. Resetting
    ''' データ有無chk1 to 0 allows the create button to rebuild.
    ''' </summary>
    Private Sub 全データ削除ChkB_CheckedChanged(sender As Object, e As EventArgs) Handles Tera計算2全データ削除ChkB.CheckedChanged
        If Tera計算2全データ削除ChkB.Checked = True Then
            処理経過Tb.Text = "データ削除中！！"
            従来計算発送先集計Dgv.Columns.Clear()
            従来計算アイテム集計Dgv.Columns.Clear()
            EIQM_Dgv.Columns.Clear()
            I_Dgv.Columns.Clear()
            E_Dgv.Columns.Clear()

            DEL_table("T7*")
            DEL_table("T8*")
            DEL_table("T9*")
            DEL_table("TA*")

            Tera計算2出荷集計ChkB.Checked = False

            Tera計算2従来計算ChkB.Checked = False

            Tera計算2日別ケースバラEIQChcB.Checked = False
            Tera計算2日別ケースEIQChkB.Checked = False
            Tera計算2日別バラEIQChkB.Checked = False

            Tera計算2全ケースバラEIQChkB.Checked = False
            Tera計算2全ケースEIQChkB.Checked = False
            Tera計算2全バラEIQChkB.Checked = False

            Tera計算2全平均ケースバラEIQChkB.Checked = False
            Tera計算2全平均ケースEIQChkB.Checked = False
            Tera計算2全平均バラEIQChkB.Checked = False

            Tera計算2EIQテーブル結合ChkB.Checked = False

            Tera計算2全データ削除ChkB.Checked = True
            データ有無chk1 = 0
            処理経過Tb.Text = "データ削除 完了"
        End If
    End Sub
    ''' <summary>
    ''' The day count is recomputed from 作業Dgv1, which holds the distinct 出荷日 values of T050. The -1
    ''' removes the grid's trailing new-row line: for example, 20 dates give RowCount 21 and the
    ''' text 20.
    ''' </summary>
    Private Sub 表示Bt_Click(sender As Object, e As EventArgs) Handles 表示Bt.Click
        処理経過Tb.Text = "計算中"
        Tera計算2全データ日数Tb.Text = 作業Dgv1.RowCount - 1

        表示開始()
        処理経過Tb.Text = "計算完了"
    End Sub
    ''' <summary>
    ''' EIQ計算条件 must run first to set the table names and the date. Both 従来計算 grids must be filled
    ''' before EIQM_Dgv表示, because that method copies their column 2 into E_Dgv and I_Dgv.
    ''' </summary>
    Private Sub 表示開始()

        EIQ計算条件()

        従来計算発送先集計()
        従来計算アイテム集計()
        EIQM_Dgv表示()
    End Sub
    ''' <summary>
    ''' Rebuilds T600 as one row per distinct T200 出荷日, then counts those rows into the textbox. For
    ''' example, shipments on 3 different days give "3". The T910–T930 steps later parse this text
    ''' as the divisor.
    ''' </summary>
    Private Sub 全データ日数()
        DEL_table("T60*")
        Dim sqlcommands As New List(Of String) From {
            "SELECT T200.出荷日 INTO T600_全データ日数 FROM T200 GROUP BY T200.出荷日;"
        }
        Sqlcommands_Add(sqlcommands)

        ' The connection is never opened explicitly. OleDbDataAdapter.Fill opens a closed
        ' connection and closes it again after filling.
        Dim con As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim cmd As OleDb.OleDbCommand = con.CreateCommand()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim Dt As New DataTable()
        cmd.CommandText = "SELECT T600_全データ日数.出荷日 FROM T600_全データ日数;"
        da.Fill(Dt)
        Tera計算2全データ日数Tb.Text = Dt.Rows.Count
        Dt.Dispose()
        da.Dispose()
        cmd.Dispose()
        con.Dispose()
    End Sub
    ''' <summary>
    ''' The three table names chosen here are concatenated into SQL by 従来計算発送先集計, 従来計算アイテム集計 and
    ''' EIQM_Dgv表示. Because of this branch, those queries only ever name one of these nine tables.
    ''' </summary>
    Private Sub EIQ計算条件()

        出荷日 = 出荷日ComB.Text

        出荷単位 = 出荷単位ConB.Text
        ' Only these three texts map to tables. The combo box also accepts typed text, and
        ' anything else raises an error before any query is built.
        If 出荷単位 = "ケースバラ出荷" Then
            EIQ_T = "TA10_ケースバラデータEIQ"
            EQ_T = "TA10_ケースバラデータEQ"
            IQ_T = "TA10_ケースバラデータIQ"
        ElseIf 出荷単位 = "ケース出荷" Then
            EIQ_T = "TA20_ケースデータEIQ"
            EQ_T = "TA20_ケースデータEQ"
            IQ_T = "TA20_ケースデータIQ"
        ElseIf 出荷単位 = "バラ出荷" Then
            EIQ_T = "TA30_バラデータEIQ"
            EQ_T = "TA30_バラデータEQ"
            IQ_T = "TA30_バラデータIQ"
        Else
            Throw New ArgumentException("出荷単位: " & 出荷単位)
        End If

        表示単位 = 表示単位ConB.Text
    End Sub
    ''' <summary>
    ''' Views are dropped before they are created, so leftovers from an interrupted run do not
    ''' collide with the CREATE VIEW names. The final SELECT cross-joins three single-row views,
    ''' giving one summary row. For example, three T200 lines (destination A with items x and y,
    ''' destination B with item x) give 出荷先数 2, アイテム数 2 and 行数 3.
    ''' </summary>
    Private Sub T610_全出荷集計作成()
        DEL_Query("Q610*")
        DEL_table("T610*")
        Dim sqlcommands As New List(Of String) From {
            "create view Q610_1 As SELECT T200.[アイテム] FROM T200 GROUP BY T200.[アイテム];",
            "create view Q610_2 As SELECT Count(Q610_1.[アイテム]) AS アイテムのカウント FROM Q610_1;",
            "create view Q610_3 As SELECT T200.出荷先, Count(T200.行連番) AS 行連番のカウント, Sum(T200.G行) AS G行の合計, Sum(T200.Gバ) AS Gバの合計, Sum(T200.Gケ) AS Gケの合計, Sum(T200.GPL) AS GPLの合計, Sum(T200.G容) AS G容の合計, Sum(T200.G重) AS G重の合計 FROM T200 GROUP BY T200.出荷先;",
            "create view Q610_4 As SELECT Count(Q610_3.出荷先) AS 出荷先のカウント, Sum(Q610_3.行連番のカウント) AS 行連番のカウントの合計, Sum(Q610_3.G行の合計) AS G行の合計の合計, Sum(Q610_3.Gバの合計) AS Gバの合計の合計, Sum(Q610_3.Gケの合計) AS Gケの合計の合計, Sum(Q610_3.GPLの合計) AS GPLの合計の合計, Sum(Q610_3.G容の合計) AS G容の合計の合計, Sum(Q610_3.G重の合計) AS G重の合計の合計 FROM Q610_3;",
            "create view Q610_5 As SELECT T200.出荷日 FROM T200 GROUP BY T200.出荷日;",
            "create view Q610_6 As SELECT Count(Q610_5.出荷日) AS 出荷日数 FROM Q610_5;",
            "SELECT Q610_6.出荷日数, Q610_4.出荷先のカウント AS 出荷先数, Q610_2.[アイテムのカウント] AS アイテム数, Q610_4.行連番のカウントの合計 AS 行数, Q610_4.G行の合計の合計 AS 出庫回数, Q610_4.Gバの合計の合計 AS バラ数, Q610_4.Gケの合計の合計 AS ケース換算, Q610_4.GPLの合計の合計 AS Pl換算, Q610_4.G容の合計の合計 AS 容積換算, Q610_4.G重の合計の合計 AS 重量換算 INTO T610_全出荷集計 FROM Q610_2, Q610_4, Q610_6;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q610*")
    End Sub
    ''' <summary>
    ''' Same scheme per 出荷日. Q612_2 counts distinct items per day, and Q612_4 counts distinct (day,
    ''' destination) pairs and sums the G measures. The LEFT JOIN from Q612_4 keeps every day that
    ''' has a destination row.
    ''' </summary>
    Private Sub T612_全出荷日別集計作成()
        DEL_Query("Q612*")
        DEL_table("T612*")

        Dim sqlcommands As New List(Of String) From {
            "create view Q612_1 As SELECT T200.出荷日, T200.[アイテム] FROM T200 GROUP BY T200.出荷日, T200.[アイテム];",
            "create view Q612_2 As SELECT Q612_1.出荷日, Count(Q612_1.[アイテム]) AS アイテム数 FROM Q612_1 GROUP BY Q612_1.出荷日;",
            "create view Q612_3 As SELECT T200.出荷日, T200.出荷先, Count(T200.行連番) AS 行数, Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS ケース換算, Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 FROM T200 GROUP BY T200.出荷日, T200.出荷先;",
            "create view Q612_4 As SELECT Q612_3.出荷日, Count(Q612_3.出荷先) AS 出荷先数, Sum(Q612_3.行数) AS 行数, Sum(Q612_3.出庫回数) AS 出庫回数, Sum(Q612_3.[バラ数]) AS バラ数, Sum(Q612_3.[ケース換算]) AS ケース換算, Sum(Q612_3.PL換算) AS PL換算, Sum(Q612_3.容積換算) AS 容積換算, Sum(Q612_3.重量換算) AS 重量換算 FROM Q612_3 GROUP BY Q612_3.出荷日;",
            "SELECT Q612_4.出荷日, Q612_4.出荷先数, Q612_2.[アイテム数], Q612_4.行数, Q612_4.出庫回数, Q612_4.[バラ数], Q612_4.[ケース換算], Q612_4.PL換算, Q612_4.容積換算, Q612_4.重量換算 INTO T612_全出荷日別集計 FROM Q612_4 LEFT JOIN Q612_2 ON Q612_4.出荷日 = Q612_2.出荷日;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q612*")
    End Sub
    ''' <summary>
    ''' Only T200 lines with C行 &gt; 0 take part, for both the item count and the destination
    ''' totals. Days without such lines get no row. Unlike T612, there is no 行数 column.
    ''' </summary>
    Private Sub T614_ケース出荷日別集計作成()
        DEL_Query("Q614*")
        DEL_table("T614*")

        Dim sqlcommands As New List(Of String) From {
            "create view Q614_1 As SELECT T200.出荷日, T200.[アイテム] FROM T200 WHERE (((T200.C行)>0)) GROUP BY T200.出荷日, T200.[アイテム];",
            "create view Q614_2 As SELECT Q614_1.出荷日, Count(Q614_1.[アイテム]) AS アイテムのカウント FROM Q614_1 GROUP BY Q614_1.出荷日;",
            "create view Q614_3 As SELECT T200.出荷日, T200.出荷先, Sum(T200.C行) AS C行の合計, Sum(T200.Cバ) AS Cバの合計, Sum(T200.Cケ) AS Cケの合計, Sum(T200.CPL) AS CPLの合計, Sum(T200.C容) AS C容の合計, Sum(T200.C重) AS C重の合計 FROM T200 WHERE (((T200.C行)>0)) GROUP BY T200.出荷日, T200.出荷先;",
            "create view Q614_4 As SELECT Q614_3.出荷日, Count(Q614_3.出荷先) AS 出荷先のカウント, Sum(Q614_3.C行の合計) AS C行の合計の合計, Sum(Q614_3.Cバの合計) AS Cバの合計の合計, Sum(Q614_3.Cケの合計) AS Cケの合計の合計, Sum(Q614_3.CPLの合計) AS CPLの合計の合計, Sum(Q614_3.C容の合計) AS C容の合計の合計, Sum(Q614_3.C重の合計) AS C重の合計の合計 FROM Q614_3 GROUP BY Q614_3.出荷日;",
            "SELECT Q614_4.出荷日, Q614_4.出荷先のカウント AS 出荷先数, Q614_2.[アイテムのカウント] AS アイテム数, Q614_4.C行の合計の合計 AS 出庫回数, Q614_4.Cバの合計の合計 AS バラ数, Q614_4.Cケの合計の合計 AS ケース換算, Q614_4.CPLの合計の合計 AS PL換算, Q614_4.C容の合計の合計 AS 容積換算, Q614_4.C重の合計の合計 AS 重量換算 INTO T614_ケース出荷日別集計 FROM Q614_4 LEFT JOIN Q614_2 ON Q614_4.出荷日 = Q614_2.出荷日;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q614*")
    End Sub
    ''' <summary>
    ''' Mirror of T614 using the B columns and the filter B行 &gt; 0.
    ''' </summary>
    Private Sub T615_バラ出荷日別集計作成()
        DEL_Query("Q615*")
        DEL_table("T615*")

        Dim sqlcommands As New List(Of String) From {
            "create view Q615_1 As SELECT T200.出荷日, T200.[アイテム] FROM T200 WHERE (((T200.B行)>0)) GROUP BY T200.出荷日, T200.[アイテム];",
            "create view Q615_2 As SELECT Q615_1.出荷日, Count(Q615_1.[アイテム]) AS アイテム数 FROM Q615_1 GROUP BY Q615_1.出荷日;",
            "create view Q615_3 As SELECT T200.出荷日, T200.出荷先, Sum(T200.B行) AS B行の合計, Sum(T200.Bバ) AS Bバの合計, Sum(T200.Bケ) AS Bケの合計, Sum(T200.BPL) AS BPLの合計, Sum(T200.B容) AS B容の合計, Sum(T200.B重) AS B重の合計 FROM T200 WHERE (((T200.B行)>0)) GROUP BY T200.出荷日, T200.出荷先;",
            "create view Q615_4 As SELECT Q615_3.出荷日, Count(Q615_3.出荷先) AS 出荷先のカウント, Sum(Q615_3.B行の合計) AS B行の合計の合計, Sum(Q615_3.Bバの合計) AS Bバの合計の合計, Sum(Q615_3.Bケの合計) AS Bケの合計の合計, Sum(Q615_3.BPLの合計) AS BPLの合計の合計, Sum(Q615_3.B容の合計) AS B容の合計の合計, Sum(Q615_3.B重の合計) AS B重の合計の合計 FROM Q615_3 GROUP BY Q615_3.出荷日;",
            "SELECT Q615_4.出荷日, Q615_4.出荷先のカウント AS 出荷先数, Q615_2.[アイテム数], Q615_4.B行の合計の合計 AS 出庫回数, Q615_4.Bバの合計の合計 AS バラ数, Q615_4.Bケの合計の合計 AS ケース換算, Q615_4.BPLの合計の合計 AS PL換算, Q615_4.B容の合計の合計 AS 容積換算, Q615_4.B重の合計の合計 AS 重量換算 INTO T615_バラ出荷日別集計 FROM Q615_4 LEFT JOIN Q615_2 ON Q615_4.出荷日 = Q615_2.出荷日;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q615*")
    End Sub
    ''' <summary>
    ''' Groups by 出荷日 and 出荷時間. The item count only includes lines with G行 &gt; 0, while the
    ''' destination totals include all lines. A time slot with no such lines gets a Null アイテム数
    ''' through the LEFT JOIN.
    ''' </summary>
    Private Sub T620_稼働時間日別集計作成()
        DEL_Query("Q620*")
        DEL_table("T620*")

        Dim sqlcommands As New List(Of String) From {
            "create view Q620_1 As SELECT T200.出荷日, T200.出荷時間, T200.[アイテム] FROM T200 WHERE (((T200.G行)>0)) GROUP BY T200.出荷日, T200.出荷時間, T200.[アイテム];",
            "create view Q620_2 As SELECT Q620_1.出荷日, Q620_1.出荷時間, Count(Q620_1.[アイテム]) AS アイテム数 FROM Q620_1 GROUP BY Q620_1.出荷日, Q620_1.出荷時間;",
            "create view Q620_3 As SELECT T200.出荷日, T200.出荷時間, T200.出荷先, Count(T200.行連番) AS 行数, Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS ケース換算, Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 FROM T200 GROUP BY T200.出荷日, T200.出荷時間, T200.出荷先;",
            "create view Q620_4 As SELECT Q620_3.出荷日, Q620_3.出荷時間, Count(Q620_3.出荷先) AS 出荷先数, Sum(Q620_3.行数) AS 行数, Sum(Q620_3.出庫回数) AS 出庫回数, Sum(Q620_3.[バラ数]) AS バラ数, Sum(Q620_3.[ケース換算]) AS ケース換算, Sum(Q620_3.PL換算) AS PL換算, Sum(Q620_3.容積換算) AS 容積換算, Sum(Q620_3.重量換算) AS 重量換算 FROM Q620_3 GROUP BY Q620_3.出荷日, Q620_3.出荷時間;",
            "SELECT Q620_4.出荷日, Q620_4.出荷時間, Q620_4.出荷先数, Q620_2.[アイテム数], Q620_4.行数, Q620_4.出庫回数, Q620_4.[バラ数], Q620_4.[ケース換算], Q620_4.PL換算, Q620_4.容積換算, Q620_4.重量換算 INTO T620_稼働時間日別集計 FROM Q620_4 LEFT JOIN Q620_2 ON (Q620_4.出荷日 = Q620_2.出荷日) AND (Q620_4.出荷時間 = Q620_2.出荷時間);"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q620*")
    End Sub
    Private Sub T700_雛形EIQ()
        DEL_Query("Q700*")
        DEL_table("T700*")
        Dim sqlcommands As New List(Of String) From {
            "create view Q700_日テーブル As SELECT T200.出荷日 FROM T200 GROUP BY T200.出荷日;",
            "create view Q700_EIテーブル As SELECT T200.GPLEランク, T200.GPLIランク FROM T200 GROUP BY T200.GPLEランク, T200.GPLIランク;",
            "create view Q700_Eテーブル As SELECT T200.GPLEランク FROM T200 WHERE (((T200.G行)>0)) GROUP BY T200.GPLEランク;",
            "create view Q700_Iテーブル As SELECT T200.GPLIランク FROM T200 WHERE (((T200.G行)>0)) GROUP BY T200.GPLIランク;",
            "SELECT Q700_日テーブル.出荷日, Q700_EIテーブル.GPLEランク, Q700_EIテーブル.GPLIランク INTO T700_雛形EI数 FROM Q700_日テーブル, Q700_EIテーブル;",
            "SELECT Q700_日テーブル.出荷日, Q700_Eテーブル.GPLEランク INTO T700_雛形E数 FROM Q700_日テーブル, Q700_Eテーブル;",
            "SELECT Q700_日テーブル.出荷日, Q700_Iテーブル.GPLIランク INTO T700_雛形I数 FROM Q700_日テーブル, Q700_Iテーブル;",
            "SELECT ""全データ"" AS 出荷日, T700_雛形I数.GPLIランク INTO T700_雛形アイテム別I数 FROM T700_雛形I数 GROUP BY ""全データ"", T700_雛形I数.GPLIランク;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q700*")
    End Sub
    ''' <summary>
    ''' The measures are summed by LEFT JOINing T200 to each template row. Destinations are counted
    ''' in Q710_1a from distinct (day, rank, destination) rows, because counting the joined T200
    ''' lines would count lines instead of destinations. Template rows with no match get Null sums
    ''' and a count of 0. Grouping by Q710_1a.出荷先数 does not split groups, because the view has one
    ''' value per day-and-rank key.
    ''' </summary>
    Private Sub T710_日別ケースバラデータEIQ作成()
        DEL_Query("Q71*")
        DEL_table("T71*")
        Dim sqlcommands As New List(Of String) From {
            "create view Q710_1 as SELECT T200.出荷日, T200.GPLEランク, T200.出荷先 FROM T200 WHERE (((T200.G行)>0)) GROUP BY T200.出荷日, T200.GPLEランク, T200.出荷先;",
            "create view Q710_1a as SELECT T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Count(Q710_1.出荷先) AS 出荷先数 FROM T700_雛形E数 LEFT JOIN Q710_1 ON (T700_雛形E数.GPLEランク = Q710_1.GPLEランク) AND (T700_雛形E数.出荷日 = Q710_1.出荷日) GROUP BY T700_雛形E数.出荷日, T700_雛形E数.GPLEランク;",
            "SELECT T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Q710_1a.出荷先数, Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS [ケース換算], Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 INTO T710_日別ケースバラデータEQ FROM (T700_雛形E数 LEFT JOIN T200 ON (T700_雛形E数.GPLEランク = T200.GPLEランク) AND (T700_雛形E数.出荷日 = T200.出荷日)) LEFT JOIN Q710_1a ON (T700_雛形E数.出荷日 = Q710_1a.出荷日) AND (T700_雛形E数.GPLEランク = Q710_1a.GPLEランク) GROUP BY T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Q710_1a.出荷先数;",
            "create view Q710_2 as SELECT T200.出荷日, T200.GPLIランク, T200.[アイテム] FROM T200 WHERE (((T200.G行)>0)) GROUP BY T200.出荷日, T200.GPLIランク, T200.[アイテム];",
            "create view Q710_2a as SELECT T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Count(Q710_2.[アイテム]) AS アイテム数 FROM T700_雛形I数 LEFT JOIN Q710_2 ON (T700_雛形I数.GPLIランク = Q710_2.GPLIランク) AND (T700_雛形I数.出荷日 = Q710_2.出荷日) GROUP BY T700_雛形I数.出荷日, T700_雛形I数.GPLIランク;",
            "SELECT T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Q710_2a.[アイテム数], Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS [ケース換算], Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 INTO T710_日別ケースバラデータIQ FROM (T700_雛形I数 LEFT JOIN T200 ON (T700_雛形I数.出荷日 = T200.出荷日) AND (T700_雛形I数.GPLIランク = T200.GPLIランク)) LEFT JOIN Q710_2a ON (T700_雛形I数.GPLIランク = Q710_2a.GPLIランク) AND (T700_雛形I数.出荷日 = Q710_2a.出荷日) GROUP BY T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Q710_2a.[アイテム数];",
            "SELECT T700_雛形EI数.出荷日, T700_雛形EI数.GPLEランク, T700_雛形EI数.GPLIランク, Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS ケース換算, Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 INTO T710_日別ケースバラデータEIQ FROM T700_雛形EI数 LEFT JOIN T200 ON (T700_雛形EI数.GPLIランク = T200.GPLIランク) AND (T700_雛形EI数.GPLEランク = T200.GPLEランク) AND (T700_雛形EI数.出荷日 = T200.出荷日) GROUP BY T700_雛形EI数.出荷日, T700_雛形EI数.GPLEランク, T700_雛形EI数.GPLIランク;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q71*")
    End Sub
    ''' <summary>
    ''' Same structure as T710, using the C columns. The C行 &gt; 0 filter applies only to the
    ''' destination and item counts; the sums join every T200 line for the key.
    ''' </summary>
    Private Sub T720_日別ケースデータEIQ作成()
        DEL_Query("Q72*")
        DEL_table("T72*")
        Dim sqlcommands As New List(Of String) From {
            "create view Q720_1 as SELECT T200.出荷日, T200.GPLEランク, T200.出荷先 FROM T200 WHERE (((T200.C行)>0)) GROUP BY T200.出荷日, T200.GPLEランク, T200.出荷先;",
            "create view Q720_1a as SELECT T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Count(Q720_1.出荷先) AS 出荷先数 FROM T700_雛形E数 LEFT JOIN Q720_1 ON (T700_雛形E数.GPLEランク = Q720_1.GPLEランク) AND (T700_雛形E数.出荷日 = Q720_1.出荷日) GROUP BY T700_雛形E数.出荷日, T700_雛形E数.GPLEランク;",
            "SELECT T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Q720_1a.出荷先数, Sum(T200.C行) AS 出庫回数, Sum(T200.Cバ) AS バラ数, Sum(T200.Cケ) AS ケース換算, Sum(T200.CPL) AS PL換算, Sum(T200.C容) AS 容積換算, Sum(T200.C重) AS 重量換算 INTO T720_日別ケースデータEQ FROM (T700_雛形E数 LEFT JOIN T200 ON (T700_雛形E数.出荷日 = T200.出荷日) AND (T700_雛形E数.GPLEランク = T200.GPLEランク)) LEFT JOIN Q720_1a ON (T700_雛形E数.GPLEランク = Q720_1a.GPLEランク) AND (T700_雛形E数.出荷日 = Q720_1a.出荷日) GROUP BY T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Q720_1a.出荷先数;",
            "create view Q720_2 as SELECT T200.出荷日, T200.GPLIランク, T200.[アイテム] FROM T200 WHERE (((T200.C行)>0)) GROUP BY T200.出荷日, T200.GPLIランク, T200.[アイテム];",
            "create view Q720_2a as SELECT T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Count(Q720_2.[アイテム]) AS アイテム数 FROM T700_雛形I数 LEFT JOIN Q720_2 ON (T700_雛形I数.出荷日 = Q720_2.出荷日) AND (T700_雛形I数.GPLIランク = Q720_2.GPLIランク) GROUP BY T700_雛形I数.出荷日, T700_雛形I数.GPLIランク;",
            "SELECT T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Q720_2a.[アイテム数], Sum(T200.C行) AS 出庫回数, Sum(T200.Cバ) AS バラ数, Sum(T200.Cケ) AS ケース換算, Sum(T200.CPL) AS PL換算, Sum(T200.C容) AS 容積換算, Sum(T200.C重) AS 重量換算 INTO T720_日別ケースデータIQ FROM (T700_雛形I数 LEFT JOIN Q720_2a ON (T700_雛形I数.GPLIランク = Q720_2a.GPLIランク) AND (T700_雛形I数.出荷日 = Q720_2a.出荷日)) LEFT JOIN T200 ON (T700_雛形I数.GPLIランク = T200.GPLIランク) AND (T700_雛形I数.出荷日 = T200.出荷日) GROUP BY T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Q720_2a.[アイテム数];",
            "SELECT T700_雛形EI数.出荷日, T700_雛形EI数.GPLEランク, T700_雛形EI数.GPLIランク, Sum(T200.C行) AS 出庫回数, Sum(T200.Cバ) AS バラ数, Sum(T200.Cケ) AS ケース換算, Sum(T200.CPL) AS PL換算, Sum(T200.C容) AS 容積換算, Sum(T200.C重) AS 重量換算 INTO T720_日別ケースデータEIQ FROM T700_雛形EI数 LEFT JOIN T200 ON (T700_雛形EI数.出荷日 = T200.出荷日) AND (T700_雛形EI数.GPLEランク = T200.GPLEランク) AND (T700_雛形EI数.GPLIランク = T200.GPLIランク) GROUP BY T700_雛形EI数.出荷日, T700_雛形EI数.GPLEランク, T700_雛形EI数.GPLIランク;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q72*")
    End Sub
    ''' <summary>
    ''' Same structure as T710, using the B columns, with B行 &gt; 0 limiting only the destination
    ''' and item counts.
    ''' </summary>
    Private Sub T730_日別バラデータEIQ作成()
        DEL_Query("Q73*")
        DEL_table("T73*")
        Dim sqlcommands As New List(Of String) From {
            "create view Q730_1 as SELECT T200.出荷日, T200.GPLEランク, T200.出荷先 FROM T200 WHERE (((T200.B行)>0)) GROUP BY T200.出荷日, T200.GPLEランク, T200.出荷先;",
            "create view Q730_1a as SELECT T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Count(Q730_1.出荷先) AS 出荷先数 FROM T700_雛形E数 LEFT JOIN Q730_1 ON (T700_雛形E数.GPLEランク = Q730_1.GPLEランク) AND (T700_雛形E数.出荷日 = Q730_1.出荷日) GROUP BY T700_雛形E数.出荷日, T700_雛形E数.GPLEランク;",
            "SELECT T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Q730_1a.出荷先数, Sum(T200.B行) AS 出庫回数, Sum(T200.Bバ) AS バラ数, Sum(T200.Bケ) AS ケース換算, Sum(T200.BPL) AS PL換算, Sum(T200.B容) AS 容積換算, Sum(T200.B重) AS 重量換算 INTO T730_日別バラデータEQ FROM (T700_雛形E数 LEFT JOIN T200 ON (T700_雛形E数.GPLEランク = T200.GPLEランク) AND (T700_雛形E数.出荷日 = T200.出荷日)) LEFT JOIN Q730_1a ON (T700_雛形E数.GPLEランク = Q730_1a.GPLEランク) AND (T700_雛形E数.出荷日 = Q730_1a.出荷日) GROUP BY T700_雛形E数.出荷日, T700_雛形E数.GPLEランク, Q730_1a.出荷先数;",
            "create view Q730_2 as SELECT T200.出荷日, T200.GPLIランク, T200.[アイテム] FROM T200 WHERE (((T200.B行)>0)) GROUP BY T200.出荷日, T200.GPLIランク, T200.[アイテム];",
            "create view Q730_2a as SELECT T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Count(Q730_2.[アイテム]) AS アイテム数 FROM T700_雛形I数 LEFT JOIN Q730_2 ON (T700_雛形I数.GPLIランク = Q730_2.GPLIランク) AND (T700_雛形I数.出荷日 = Q730_2.出荷日) GROUP BY T700_雛形I数.出荷日, T700_雛形I数.GPLIランク;",
            "SELECT T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Q730_2a.[アイテム数], Sum(T200.B行) AS 出庫回数, Sum(T200.Bバ) AS バラ数, Sum(T200.Bケ) AS ケース換算, Sum(T200.BPL) AS PL換算, Sum(T200.B容) AS 容積換算, Sum(T200.B重) AS 重量換算 INTO T730_日別バラデータIQ FROM (T700_雛形I数 LEFT JOIN T200 ON (T700_雛形I数.出荷日 = T200.出荷日) AND (T700_雛形I数.GPLIランク = T200.GPLIランク)) LEFT JOIN Q730_2a ON (T700_雛形I数.出荷日 = Q730_2a.出荷日) AND (T700_雛形I数.GPLIランク = Q730_2a.GPLIランク) GROUP BY T700_雛形I数.出荷日, T700_雛形I数.GPLIランク, Q730_2a.[アイテム数];",
            "SELECT T700_雛形EI数.出荷日, T700_雛形EI数.GPLEランク, T700_雛形EI数.GPLIランク, Sum(T200.B行) AS 出庫回数, Sum(T200.Bバ) AS バラ数, Sum(T200.Bケ) AS ケース換算, Sum(T200.BPL) AS PL換算, Sum(T200.B容) AS 容積換算, Sum(T200.B重) AS 重量換算 INTO T730_日別バラデータEIQ FROM T700_雛形EI数 LEFT JOIN T200 ON (T700_雛形EI数.GPLIランク = T200.GPLIランク) AND (T700_雛形EI数.GPLEランク = T200.GPLEランク) AND (T700_雛形EI数.出荷日 = T200.出荷日) GROUP BY T700_雛形EI数.出荷日, T700_雛形EI数.GPLEランク, T700_雛形EI数.GPLIランク;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q73*")
    End Sub
    ''' <summary>
    ''' For each of the nine daily tables, a row whose 出庫回数 is Null or 0 has all six measures set to
    ''' 0. Rows with a positive 出庫回数 are left untouched. 出荷先数 and アイテム数 are not changed. For
    ''' example, a template day×rank with no T200 lines has Null sums and becomes six zeros.
    ''' </summary>
    Private Sub Null修正()


        Dim sqlcommands As New List(Of String) From {
        "UPDATE T710_日別ケースバラデータEIQ SET T710_日別ケースバラデータEIQ.出庫回数 = 0, T710_日別ケースバラデータEIQ.[バラ数] = 0, T710_日別ケースバラデータEIQ.[ケース換算] = 0, T710_日別ケースバラデータEIQ.PL換算 = 0, T710_日別ケースバラデータEIQ.容積換算 = 0, T710_日別ケースバラデータEIQ.重量換算 = 0 WHERE (((T710_日別ケースバラデータEIQ.出庫回数) Is Null Or (T710_日別ケースバラデータEIQ.出庫回数)=0));",
        "UPDATE T710_日別ケースバラデータEQ SET T710_日別ケースバラデータEQ.出庫回数 = 0, T710_日別ケースバラデータEQ.[バラ数] = 0, T710_日別ケースバラデータEQ.[ケース換算] = 0, T710_日別ケースバラデータEQ.PL換算 = 0, T710_日別ケースバラデータEQ.容積換算 = 0, T710_日別ケースバラデータEQ.重量換算 = 0 WHERE (((T710_日別ケースバラデータEQ.出庫回数) Is Null Or (T710_日別ケースバラデータEQ.出庫回数)=0));",
        "UPDATE T710_日別ケースバラデータIQ SET T710_日別ケースバラデータIQ.出庫回数 = 0, T710_日別ケースバラデータIQ.[バラ数] = 0, T710_日別ケースバラデータIQ.[ケース換算] = 0, T710_日別ケースバラデータIQ.PL換算 = 0, T710_日別ケースバラデータIQ.容積換算 = 0, T710_日別ケースバラデータIQ.重量換算 = 0 WHERE (((T710_日別ケースバラデータIQ.出庫回数) Is Null Or (T710_日別ケースバラデータIQ.出庫回数)=0));",
        "UPDATE T720_日別ケースデータEIQ SET T720_日別ケースデータEIQ.出庫回数 = 0, T720_日別ケースデータEIQ.[バラ数] = 0, T720_日別ケースデータEIQ.[ケース換算] = 0, T720_日別ケースデータEIQ.PL換算 = 0, T720_日別ケースデータEIQ.容積換算 = 0, T720_日別ケースデータEIQ.重量換算 = 0 WHERE (((T720_日別ケースデータEIQ.出庫回数) Is Null Or (T720_日別ケースデータEIQ.出庫回数)=0));",
        "UPDATE T720_日別ケースデータEQ SET T720_日別ケースデータEQ.出庫回数 = 0, T720_日別ケースデータEQ.[バラ数] = 0, T720_日別ケースデータEQ.[ケース換算] = 0, T720_日別ケースデータEQ.PL換算 = 0, T720_日別ケースデータEQ.容積換算 = 0, T720_日別ケースデータEQ.重量換算 = 0 WHERE (((T720_日別ケースデータEQ.出庫回数) Is Null Or (T720_日別ケースデータEQ.出庫回数)=0));",
        "UPDATE T720_日別ケースデータIQ SET T720_日別ケースデータIQ.出庫回数 = 0, T720_日別ケースデータIQ.[バラ数] = 0, T720_日別ケースデータIQ.[ケース換算] = 0, T720_日別ケースデータIQ.PL換算 = 0, T720_日別ケースデータIQ.容積換算 = 0, T720_日別ケースデータIQ.重量換算 = 0 WHERE (((T720_日別ケースデータIQ.出庫回数) Is Null Or (T720_日別ケースデータIQ.出庫回数)=0));",
        "UPDATE T730_日別バラデータEIQ SET T730_日別バラデータEIQ.出庫回数 = 0, T730_日別バラデータEIQ.[バラ数] = 0, T730_日別バラデータEIQ.[ケース換算] = 0, T730_日別バラデータEIQ.PL換算 = 0, T730_日別バラデータEIQ.容積換算 = 0, T730_日別バラデータEIQ.重量換算 = 0 WHERE (((T730_日別バラデータEIQ.出庫回数) Is Null Or (T730_日別バラデータEIQ.出庫回数)=0));",
        "UPDATE T730_日別バラデータEQ SET T730_日別バラデータEQ.出庫回数 = 0, T730_日別バラデータEQ.[バラ数] = 0, T730_日別バラデータEQ.[ケース換算] = 0, T730_日別バラデータEQ.PL換算 = 0, T730_日別バラデータEQ.容積換算 = 0, T730_日別バラデータEQ.重量換算 = 0 WHERE (((T730_日別バラデータEQ.出庫回数) Is Null Or (T730_日別バラデータEQ.出庫回数)=0));",
        "UPDATE T730_日別バラデータIQ SET T730_日別バラデータIQ.出庫回数 = 0, T730_日別バラデータIQ.[バラ数] = 0, T730_日別バラデータIQ.[ケース換算] = 0, T730_日別バラデータIQ.PL換算 = 0, T730_日別バラデータIQ.容積換算 = 0, T730_日別バラデータIQ.重量換算 = 0 WHERE (((T730_日別バラデータIQ.出庫回数) Is Null Or (T730_日別バラデータIQ.出庫回数)=0));"
        }
        Sqlcommands_Add(sqlcommands)
    End Sub
    ''' <summary>
    ''' The constant "全データ" in 出荷日 lets these rows sit beside the daily rows in TA10, where the
    ''' combo item "全データ" selects them. The EQ and IQ counts go through per-destination and per-item
    ''' views, so 出荷先数 counts distinct destinations per GPLEランク. No template is used, so rank values
    ''' without T200 lines get no row.
    ''' </summary>
    Private Sub T810_全ケースバラデータEIQ作成()
        DEL_Query("Q81*")
        DEL_table("T81*")

        Dim sqlcommands As New List(Of String) From {
            "SELECT ""全データ"" AS 出荷日, T200.GPLEランク, T200.GPLIランク, Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS ケース換算, Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算  INTO T810_全ケースバラデータEIQ FROM T200 GROUP BY ""全データ"", T200.GPLEランク, T200.GPLIランク;",
            "create view Q810_1 as SELECT ""全データ"" AS 出荷日, T200.GPLEランク, T200.出荷先, Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS ケース換算, Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 FROM T200 GROUP BY ""全データ"", T200.GPLEランク, T200.出荷先;",
            "SELECT Q810_1.出荷日, Q810_1.GPLEランク, Count(Q810_1.出荷先) AS 出荷先数, Sum(Q810_1.出庫回数) AS 出庫回数, Sum(Q810_1.[バラ数]) AS バラ数, Sum(Q810_1.[ケース換算]) AS ケース換算, Sum(Q810_1.PL換算) AS PL換算, Sum(Q810_1.容積換算) AS 容積換算, Sum(Q810_1.重量換算) AS 重量換算 INTO T810_全ケースバラデータEQ FROM Q810_1 GROUP BY Q810_1.出荷日, Q810_1.GPLEランク;",
            "create view Q810_2 as SELECT ""全データ"" AS 出荷日, T200.GPLIランク, T200.[アイテム], Sum(T200.G行) AS 出庫回数, Sum(T200.Gバ) AS バラ数, Sum(T200.Gケ) AS ケース換算, Sum(T200.GPL) AS PL換算, Sum(T200.G容) AS 容積換算, Sum(T200.G重) AS 重量換算 FROM T200 GROUP BY ""全データ"", T200.GPLIランク, T200.[アイテム];",
            "SELECT Q810_2.出荷日, Q810_2.GPLIランク, Count(Q810_2.[アイテム]) AS アイテム数, Sum(Q810_2.出庫回数) AS 出庫回数, Sum(Q810_2.[バラ数]) AS バラ数, Sum(Q810_2.[ケース換算]) AS ケース換算, Sum(Q810_2.PL換算) AS PL換算, Sum(Q810_2.容積換算) AS 容積換算, Sum(Q810_2.重量換算) AS 重量換算 INTO T810_全ケースバラデータIQ FROM Q810_2 GROUP BY Q810_2.出荷日, Q810_2.GPLIランク;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q81*")
    End Sub
    ''' <summary>
    ''' Same as T810 with the C columns, keeping only T200 lines with C行 &gt; 0.
    ''' </summary>
    Private Sub T820_全ケースデータEIQ作成()
        DEL_Query("Q82*")
        DEL_table("T82*")

        Dim sqlcommands As New List(Of String) From {
            "SELECT ""全データ"" AS 出荷日, T200.GPLEランク, T200.GPLIランク, Sum(T200.C行) AS 出庫回数, Sum(T200.Cバ) AS バラ数, Sum(T200.Cケ) AS ケース換算, Sum(T200.CPL) AS PL換算, Sum(T200.C容) AS 容積換算, Sum(T200.C重) AS 重量換算 INTO T820_全ケースデータEIQ FROM T200 WHERE (((T200.C行)>0)) GROUP BY ""全データ"", T200.GPLEランク, T200.GPLIランク;",
            "create view Q820_1 as SELECT ""全データ"" AS 出荷日, T200.GPLEランク, T200.出荷先, Sum(T200.C行) AS 出庫回数, Sum(T200.Cバ) AS バラ数, Sum(T200.Cケ) AS ケース換算, Sum(T200.CPL) AS PL換算, Sum(T200.C容) AS 容積換算, Sum(T200.C重) AS 重量換算 FROM T200 WHERE (((T200.C行)>0)) GROUP BY ""全データ"", T200.GPLEランク, T200.出荷先;",
            "SELECT Q820_1.出荷日, Q820_1.GPLEランク, Count(Q820_1.出荷先) AS 出荷先数, Sum(Q820_1.出庫回数) AS 出庫回数, Sum(Q820_1.[バラ数]) AS バラ数, Sum(Q820_1.[ケース換算]) AS ケース換算, Sum(Q820_1.PL換算) AS PL換算, Sum(Q820_1.容積換算) AS 容積換算, Sum(Q820_1.重量換算) AS 重量換算 INTO T820_全ケースデータEQ FROM Q820_1 GROUP BY Q820_1.出荷日, Q820_1.GPLEランク;",
            "create view Q820_2 as SELECT ""全データ"" AS 出荷日, T200.GPLIランク, T200.[アイテム], Sum(T200.C行) AS 出庫回数, Sum(T200.Cバ) AS バラ数, Sum(T200.Cケ) AS ケース換算, Sum(T200.CPL) AS PL換算, Sum(T200.C容) AS 容積換算, Sum(T200.C重) AS 重量換算 FROM T200 WHERE (((T200.C行)>0)) GROUP BY ""全データ"", T200.GPLIランク, T200.[アイテム];",
            "SELECT Q820_2.出荷日, Q820_2.GPLIランク, Count(Q820_2.[アイテム]) AS アイテム数, Sum(Q820_2.出庫回数) AS 出庫回数, Sum(Q820_2.[バラ数]) AS バラ数, Sum(Q820_2.[ケース換算]) AS ケース換算, Sum(Q820_2.PL換算) AS PL換算, Sum(Q820_2.容積換算) AS 容積換算, Sum(Q820_2.重量換算) AS 重量換算 INTO T820_全ケースデータIQ FROM Q820_2 GROUP BY Q820_2.出荷日, Q820_2.GPLIランク;"
        }
        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q82*")
    End Sub
    ''' <summary>
    ''' Same as T810 with the B columns and B行 &gt; 0. The load handler checks for T830_全バラデータEIQ to
    ''' decide whether data exists.
    ''' </summary>
    Private Sub T830_全バラデータEIQ作成()
        DEL_Query("Q83*")
        DEL_table("T83*")
        Dim sqlcommands As New List(Of String) From {
            "SELECT ""全データ"" AS 出荷日, T200.GPLEランク, T200.GPLIランク, Sum(T200.B行) AS 出庫回数, Sum(T200.Bバ) AS バラ数, Sum(T200.Bケ) AS ケース換算, Sum(T200.BPL) AS PL換算, Sum(T200.B容) AS 容積換算, Sum(T200.B重) AS 重量換算 INTO T830_全バラデータEIQ FROM T200 WHERE (((T200.B行)>0)) GROUP BY ""全データ"", T200.GPLEランク, T200.GPLIランク;",
            "create view Q830_1 as SELECT ""全データ"" AS 出荷日, T200.GPLEランク, T200.出荷先, Sum(T200.B行) AS 出庫回数, Sum(T200.Bバ) AS バラ数, Sum(T200.Bケ) AS ケース換算, Sum(T200.BPL) AS PL換算, Sum(T200.B容) AS 容積換算, Sum(T200.B重) AS 重量換算 FROM T200 WHERE (((T200.B行)>0)) GROUP BY ""全データ"", T200.GPLEランク, T200.出荷先;",
            "SELECT Q830_1.出荷日, Q830_1.GPLEランク, Count(Q830_1.出荷先) AS 出荷先数, Sum(Q830_1.出庫回数) AS 出庫回数, Sum(Q830_1.[バラ数]) AS バラ数, Sum(Q830_1.[ケース換算]) AS ケース換算, Sum(Q830_1.PL換算) AS PL換算, Sum(Q830_1.容積換算) AS 容積換算, Sum(Q830_1.重量換算) AS 重量換算 INTO T830_全バラデータEQ FROM Q830_1 GROUP BY Q830_1.出荷日, Q830_1.GPLEランク;",
            "create view Q830_2 as SELECT ""全データ"" AS 出荷日, T200.GPLIランク, T200.[アイテム], Sum(T200.B行) AS 出庫回数, Sum(T200.Bバ) AS バラ数, Sum(T200.Bケ) AS ケース換算, Sum(T200.BPL) AS PL換算, Sum(T200.B容) AS 容積換算, Sum(T200.B重) AS 重量換算 FROM T200 WHERE (((T200.B行)>0)) GROUP BY ""全データ"", T200.GPLIランク, T200.[アイテム];",
            "SELECT Q830_2.出荷日, Q830_2.GPLIランク, Count(Q830_2.[アイテム]) AS アイテム数, Sum(Q830_2.出庫回数) AS 出庫回数, Sum(Q830_2.[バラ数]) AS バラ数, Sum(Q830_2.[ケース換算]) AS ケース換算, Sum(Q830_2.PL換算) AS PL換算, Sum(Q830_2.容積換算) AS 容積換算, Sum(Q830_2.重量換算) AS 重量換算 INTO T830_全バラデータIQ FROM Q830_2 GROUP BY Q830_2.出荷日, Q830_2.GPLIランク;"
        }

        Sqlcommands_Add(sqlcommands)
        DEL_Query("Q83*")
    End Sub
    ''' <summary>
    ''' D is parsed from the textbox text, so text that is not numeric throws before any SQL runs.
    ''' Each measure is divided by D, which is written into the SQL as a literal. For example, 出庫回数
    ''' 600 with D = 20 becomes 30. 出荷先数 and アイテム数 are copied as they are. The rows are labelled
    ''' "全データ平均" to match the first combo item.
    ''' </summary>
    Private Sub T910_全平均ケースバラデータEIQ作成()

        Dim D As Integer = Tera計算2全データ日数Tb.Text

        DEL_table("T91*")
        Dim sqlcommands As New List(Of String) From {
            "SELECT ""全データ平均"" AS 出荷日, T810_全ケースバラデータEIQ.GPLEランク, T810_全ケースバラデータEIQ.GPLIランク, [T810_全ケースバラデータEIQ]![出庫回数]/" & D & " AS 出庫回数, [T810_全ケースバラデータEIQ]![バラ数]/" & D & " AS バラ数, [T810_全ケースバラデータEIQ]![ケース換算]/" & D & " AS ケース換算, [T810_全ケースバラデータEIQ]![PL換算]/" & D & " AS PL換算, [T810_全ケースバラデータEIQ]![容積換算]/" & D & " AS 容積換算, [T810_全ケースバラデータEIQ]![重量換算]/" & D & " AS 重量換算 INTO T910_全平均ケースバラデータEIQ FROM T810_全ケースバラデータEIQ;",
            "SELECT ""全データ平均"" AS 出荷日, T810_全ケースバラデータEQ.GPLEランク, T810_全ケースバラデータEQ.出荷先数, [T810_全ケースバラデータEQ]![出庫回数]/" & D & " AS 出庫回数, [T810_全ケースバラデータEQ]![バラ数]/" & D & " AS バラ数, [T810_全ケースバラデータEQ]![ケース換算]/" & D & " AS ケース換算, [T810_全ケースバラデータEQ]![PL換算]/" & D & " AS PL換算, [T810_全ケースバラデータEQ]![容積換算]/" & D & " AS 容積換算, [T810_全ケースバラデータEQ]![重量換算]/" & D & " AS 重量換算 INTO T910_全平均ケースバラデータEQ FROM T810_全ケースバラデータEQ;",
            "SELECT ""全データ平均"" AS 出荷日, T810_全ケースバラデータIQ.GPLIランク, T810_全ケースバラデータIQ.[アイテム数], [T810_全ケースバラデータIQ]![出庫回数]/" & D & " AS 出庫回数, [T810_全ケースバラデータIQ]![バラ数]/" & D & " AS バラ数, [T810_全ケースバラデータIQ]![ケース換算]/" & D & " AS ケース換算, [T810_全ケースバラデータIQ]![PL換算]/" & D & " AS PL換算, [T810_全ケースバラデータIQ]![容積換算]/" & D & " AS 容積換算, [T810_全ケースバラデータIQ]![重量換算]/" & D & " AS 重量換算 INTO T910_全平均ケースバラデータIQ FROM T810_全ケースバラデータIQ;"
        }
        ' Clears the SQL display box, which T920 and EIQM_Dgv表示 later overwrite with their own SQL
        ' text.
        SQL1文Tb.Text = ""
        Sqlcommands_Add(sqlcommands)
    End Sub
    ''' <summary>
    ''' Same averaging over the T820 tables. The EIQ statement is also shown in SQL1文Tb, and the EQ
    ''' and IQ statements are appended to the list afterwards.
    ''' </summary>
    Private Sub T920_全平均ケースデータEIQ作成()
        Dim D As Integer = Tera計算2全データ日数Tb.Text

        DEL_table("T92*")
        Dim sqlcommands As New List(Of String) From {
            "SELECT ""全データ平均"" AS 出荷日, T820_全ケースデータEIQ.GPLEランク, T820_全ケースデータEIQ.GPLIランク, [T820_全ケースデータEIQ]![出庫回数]/" & D & " AS 出庫回数, [T820_全ケースデータEIQ]![バラ数]/" & D & " AS バラ数, [T820_全ケースデータEIQ]![ケース換算]/" & D & " AS ケース換算, [T820_全ケースデータEIQ]![PL換算]/" & D & " AS PL換算, [T820_全ケースデータEIQ]![容積換算]/" & D & " AS 容積換算, [T820_全ケースデータEIQ]![重量換算]/" & D & " AS 重量換算 INTO T920_全平均ケースデータEIQ FROM T820_全ケースデータEIQ;"
        }
        SQL1文Tb.Text = "SELECT ""全データ平均"" AS 出荷日, T820_全ケースデータEIQ.GPLEランク, T820_全ケースデータEIQ.GPLIランク, [T820_全ケースデータEIQ]![出庫回数]/" & D & " AS 出庫回数, [T820_全ケースデータEIQ]![バラ数]/" & D & " AS バラ数, [T820_全ケースデータEIQ]![ケース換算]/" & D & " AS ケース換算, [T820_全ケースデータEIQ]![PL換算]/" & D & " AS PL換算, [T820_全ケースデータEIQ]![容積換算]/" & D & " AS 容積換算, [T820_全ケースデータEIQ]![重量換算]/" & D & " AS 重量換算 INTO T920_全平均ケースデータEIQ FROM T820_全ケースデータEIQ;"
        sqlcommands.Add("SELECT ""全データ平均"" AS 出荷日, T820_全ケースデータEQ.GPLEランク, T820_全ケースデータEQ.出荷先数, [T820_全ケースデータEQ]![出庫回数]/" & D & " AS 出庫回数, [T820_全ケースデータEQ]![バラ数]/" & D & " AS バラ数, [T820_全ケースデータEQ]![ケース換算]/" & D & " AS ケース換算, [T820_全ケースデータEQ]![PL換算]/" & D & " AS PL換算, [T820_全ケースデータEQ]![容積換算]/" & D & " AS 容積換算, [T820_全ケースデータEQ]![重量換算]/" & D & " AS 重量換算 INTO T920_全平均ケースデータEQ FROM T820_全ケースデータEQ;")

        sqlcommands.Add("SELECT ""全データ平均"" AS 出荷日, T820_全ケースデータIQ.GPLIランク, T820_全ケースデータIQ.[アイテム数], [T820_全ケースデータIQ]![出庫回数]/" & D & " AS 出庫回数, [T820_全ケースデータIQ]![バラ数]/" & D & " AS バラ数, [T820_全ケースデータIQ]![ケース換算]/" & D & " AS ケース換算, [T820_全ケースデータIQ]![PL換算]/" & D & " AS PL換算, [T820_全ケースデータIQ]![容積換算]/" & D & " AS 容積換算, [T820_全ケースデータIQ]![重量換算]/" & D & " AS 重量換算 INTO T920_全平均ケースデータIQ FROM T820_全ケースデータIQ;")
        Sqlcommands_Add(sqlcommands)
    End Sub
    ''' <summary>
    ''' Same averaging over the T830 tables.
    ''' </summary>
    Private Sub T930_全平均バラデータEIQ作成()
        Dim D As Integer = Tera計算2全データ日数Tb.Text

        DEL_table("T93*")
        Dim sqlcommands As New List(Of String) From {
            "SELECT ""全データ平均"" AS 出荷日, T830_全バラデータEIQ.GPLEランク, T830_全バラデータEIQ.GPLIランク, [T830_全バラデータEIQ]![出庫回数]/" & D & " AS 出庫回数, [T830_全バラデータEIQ]![バラ数]/" & D & " AS バラ数, [T830_全バラデータEIQ]![ケース換算]/" & D & " AS ケース換算, [T830_全バラデータEIQ]![PL換算]/" & D & " AS PL換算, [T830_全バラデータEIQ]![容積換算]/" & D & " AS 容積換算, [T830_全バラデータEIQ]![重量換算]/" & D & " AS 重量換算 INTO T930_全平均バラデータEIQ FROM T830_全バラデータEIQ;",
            "SELECT ""全データ平均"" AS 出荷日, T830_全バラデータEQ.GPLEランク, T830_全バラデータEQ.出荷先数, [T830_全バラデータEQ]![出庫回数]/" & D & " AS 出庫回数, [T830_全バラデータEQ]![バラ数]/" & D & " AS バラ数, [T830_全バラデータEQ]![ケース換算]/" & D & " AS ケース換算, [T830_全バラデータEQ]![PL換算]/" & D & " AS PL換算, [T830_全バラデータEQ]![容積換算]/" & D & " AS 容積換算, [T830_全バラデータEQ]![重量換算]/" & D & " AS 重量換算 INTO T930_全平均バラデータEQ FROM T830_全バラデータEQ;",
            "SELECT ""全データ平均"" AS 出荷日, T830_全バラデータIQ.GPLIランク, T830_全バラデータIQ.[アイテム数], [T830_全バラデータIQ]![出庫回数]/" & D & " AS 出庫回数, [T830_全バラデータIQ]![バラ数]/" & D & " AS バラ数, [T830_全バラデータIQ]![ケース換算]/" & D & " AS ケース換算, [T830_全バラデータIQ]![PL換算]/" & D & " AS PL換算, [T830_全バラデータIQ]![容積換算]/" & D & " AS 容積換算, [T830_全バラデータIQ]![重量換算]/" & D & " AS 重量換算 INTO T930_全平均バラデータIQ FROM T830_全バラデータIQ;"
        }
        Sqlcommands_Add(sqlcommands)
    End Sub
    ''' <summary>
    ''' The TA tables are dropped first, because SELECT INTO creates its target table. Each TA table
    ''' is created from its first source, which fixes the column types, then filled from the other
    ''' two sources by INSERT without a column list. That insert matches columns by position, so all
    ''' three sources must keep the same column order: 出荷日, the rank or count columns, then the six
    ''' measures.
    ''' </summary>
    Private Sub EIQテーブル結合()


        DEL_table("TA*")
        Dim sqlcommands As New List(Of String) From {
            "SELECT T810_全ケースバラデータEIQ.* INTO TA10_ケースバラデータEIQ FROM T810_全ケースバラデータEIQ;",
            "INSERT INTO TA10_ケースバラデータEIQ SELECT T910_全平均ケースバラデータEIQ.* FROM T910_全平均ケースバラデータEIQ;",
            "INSERT INTO TA10_ケースバラデータEIQ SELECT T710_日別ケースバラデータEIQ.* FROM T710_日別ケースバラデータEIQ;",
            "SELECT T910_全平均ケースバラデータEQ.* INTO TA10_ケースバラデータEQ FROM T910_全平均ケースバラデータEQ;",
            "INSERT INTO TA10_ケースバラデータEQ SELECT T810_全ケースバラデータEQ.* FROM T810_全ケースバラデータEQ;",
            "INSERT INTO TA10_ケースバラデータEQ SELECT T710_日別ケースバラデータEQ.* FROM T710_日別ケースバラデータEQ;",
            "SELECT T910_全平均ケースバラデータIQ.* INTO TA10_ケースバラデータIQ FROM T910_全平均ケースバラデータIQ;",
            "INSERT INTO TA10_ケースバラデータIQ SELECT T810_全ケースバラデータIQ.* FROM T810_全ケースバラデータIQ;",
            "INSERT INTO TA10_ケースバラデータIQ SELECT T710_日別ケースバラデータIQ.* FROM T710_日別ケースバラデータIQ;",
            "SELECT T820_全ケースデータEIQ.* INTO TA20_ケースデータEIQ FROM T820_全ケースデータEIQ;",
            "INSERT INTO TA20_ケースデータEIQ SELECT T920_全平均ケースデータEIQ.* FROM T920_全平均ケースデータEIQ;",
            "INSERT INTO TA20_ケースデータEIQ SELECT T720_日別ケースデータEIQ.* FROM T720_日別ケースデータEIQ;",
            "SELECT T920_全平均ケースデータEQ.* INTO TA20_ケースデータEQ FROM T920_全平均ケースデータEQ;",
            "INSERT INTO TA20_ケースデータEQ SELECT T820_全ケースデータEQ.* FROM T820_全ケースデータEQ;",
            "INSERT INTO TA20_ケースデータEQ SELECT T720_日別ケースデータEQ.* FROM T720_日別ケースデータEQ;",
            "SELECT T920_全平均ケースデータIQ.* INTO TA20_ケースデータIQ FROM T920_全平均ケースデータIQ;",
            "INSERT INTO TA20_ケースデータIQ SELECT T820_全ケースデータIQ.* FROM T820_全ケースデータIQ;",
            "INSERT INTO TA20_ケースデータIQ SELECT T720_日別ケースデータIQ.* FROM T720_日別ケースデータIQ;",
            "SELECT T830_全バラデータEIQ.* INTO TA30_バラデータEIQ FROM T830_全バラデータEIQ;",
            "INSERT INTO TA30_バラデータEIQ SELECT T930_全平均バラデータEIQ.* FROM T930_全平均バラデータEIQ;",
            "INSERT INTO TA30_バラデータEIQ SELECT T730_日別バラデータEIQ.* FROM T730_日別バラデータEIQ;",
            "SELECT T930_全平均バラデータEQ.* INTO TA30_バラデータEQ FROM T930_全平均バラデータEQ;",
            "INSERT INTO TA30_バラデータEQ SELECT T830_全バラデータEQ.* FROM T830_全バラデータEQ;",
            "INSERT INTO TA30_バラデータEQ SELECT T730_日別バラデータEQ.* FROM T730_日別バラデータEQ;",
            "SELECT T930_全平均バラデータIQ.* INTO TA30_バラデータIQ FROM T930_全平均バラデータIQ;",
            "INSERT INTO TA30_バラデータIQ SELECT T830_全バラデータIQ.* FROM T830_全バラデータIQ;",
            "INSERT INTO TA30_バラデータIQ SELECT T730_日別バラデータIQ.* FROM T730_日別バラデータIQ;"
        }
        Sqlcommands_Add(sqlcommands)
    End Sub
    ''' <summary>
    ''' The OleDb provider binds "?" by position, so the parameter name is not used. One empty row
    ''' is added before binding. Rows 0–4 are expected to hold the data, so the added row lands at
    ''' index 5 and receives the column totals. For example, 出荷先数 values 10, 8, 5, 3 and 1 give 27.
    ''' </summary>
    Private Sub 従来計算発送先集計()

        Dim con As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim cmd As OleDb.OleDbCommand = con.CreateCommand()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim Dt As New DataTable()
        cmd.CommandText = "SELECT " & EQ_T & ".* FROM " & EQ_T & " WHERE (((" & EQ_T & ".出荷日)=?));"
        cmd.Parameters.AddWithValue("@出荷日", 出荷日)
        da.Fill(Dt)

        Dt.Rows.Add()
        従来計算発送先集計Dgv.DataSource = Dt
        '横集計
        j = 2
        ' Columns 2–8 are 出荷先数 and the six measures. Columns 0 and 1 of the totals row are labels
        ' written below.
        Do While (j <= 8)
            Dim 合計 As Double = 0
            i = 0
            Do While i <= 4
                合計 += 従来計算発送先集計Dgv.Rows(i).Cells(j).Value
                i += 1
            Loop
            従来計算発送先集計Dgv.Rows(5).Cells(j).Value = 合計
            j += 1
        Loop
        従来計算発送先集計Dgv.Rows(5).Cells(0).Value = "---"
        従来計算発送先集計Dgv.Rows(5).Cells(1).Value = "EQ計"
        従来計算発送先集計Dgv.RowHeadersVisible = False

        Dt.Dispose()
        da.Dispose()
        cmd.Dispose()
        con.Dispose()
    End Sub
    ''' <summary>
    ''' Same as the EQ grid, but reading IQ_T. Column 2 is アイテム数, and the totals row is labelled
    ''' "IQ計".
    ''' </summary>
    Private Sub 従来計算アイテム集計()
        Dim con As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim cmd As OleDb.OleDbCommand = con.CreateCommand()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim Dt As New DataTable()
        cmd.CommandText = "SELECT " & IQ_T & ".* FROM " & IQ_T & " WHERE (((" & IQ_T & ".出荷日)=?));"
        cmd.Parameters.AddWithValue("@出荷日", 出荷日)
        da.Fill(Dt)

        Dt.Rows.Add()
        従来計算アイテム集計Dgv.DataSource = Dt
        '横集計
        j = 2
        Do While (j <= 8)
            Dim 合計 As Double = 0
            i = 0
            Do While i <= 4
                合計 += 従来計算アイテム集計Dgv.Rows(i).Cells(j).Value
                i += 1
            Loop
            従来計算アイテム集計Dgv.Rows(5).Cells(j).Value = 合計
            j += 1
        Loop
        従来計算アイテム集計Dgv.Rows(5).Cells(0).Value = "---"
        従来計算アイテム集計Dgv.Rows(5).Cells(1).Value = "IQ計"
        従来計算アイテム集計Dgv.RowHeadersVisible = False

        Dt.Dispose()
        da.Dispose()
        cmd.Dispose()
        con.Dispose()
        Dgv書式(従来計算アイテム集計Dgv)
    End Sub
    Private Sub Dgv書式(Dgv As DataGridView)
        With Dgv
            Dim row As Integer = .RowCount

            Dim col As Integer = .ColumnCount

        End With
    End Sub
    ''' <summary>
    ''' Fills 作業Dgv1 with the distinct dates from T050, then rebuilds the combo box with the two
    ''' fixed labels before the dates. The labels match the 出荷日 constants written by the T8xx and
    ''' T9xx steps.
    ''' </summary>
    Private Sub 出荷日ConB作成()
        Dim con As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim cmd As OleDb.OleDbCommand = con.CreateCommand()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim Dt As New DataTable()
        cmd.CommandText = "SELECT T050_日別仮集計.出荷日 FROM T050_日別仮集計 GROUP BY T050_日別仮集計.出荷日;"
        da.Fill(Dt)
        作業Dgv1.DataSource = Dt
        出荷日ComB.Items.Clear()
        出荷日ComB.Items.Add("全データ平均")
        出荷日ComB.Items.Add("全データ")
        Dim 作業 As String = ""
        ' RowCount - 2 stops before the grid's trailing new-row line, so only real dates are
        ' added.
        For i = 0 To 作業Dgv1.RowCount - 2
            作業 = 作業Dgv1.Rows(i).Cells(0).Value
            出荷日ComB.Items.Add(作業)
        Next
        出荷日ComB.Text = "全データ平均"
    End Sub
    ''' <summary>
    ''' Runs after both 従来計算 grids are filled, because it copies their column 2.
    ''' </summary>
    Private Sub EIQM_Dgv表示()

        Dim con As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & MyDB & ";")
        Dim cmd As OleDb.OleDbCommand = con.CreateCommand()

        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Dim Dt As New DataTable()

        ' 表示単位 is concatenated into the SQL as a column name, so it must be one of the combo's own
        ' items.
        If Not 表示単位ConB.Items.Contains(表示単位) Then
            Throw New ArgumentException("表示単位: " & 表示単位)
        End If

        ' An Access crosstab: PARAMETERS declares a text parameter bound positionally from 出荷日,
        ' and TRANSFORM/PIVOT gives one row per GPLEランク and one column per GPLIランク value. Each
        ' cell holds the sum of the chosen measure. Cells with no data come back as DBNull.
        cmd.CommandText = "PARAMETERS [p出荷日] Text ( 255 ); TRANSFORM Sum(" & EIQ_T & "." & 表示単位 & ") AS " & 表示単位 & " SELECT " & EIQ_T & ".GPLEランク FROM " & EIQ_T & " WHERE (((" & EIQ_T & ".出荷日)=[p出荷日])) GROUP BY " & EIQ_T & ".出荷日, " & EIQ_T & ".GPLEランク PIVOT " & EIQ_T & ".GPLIランク;"
        cmd.Parameters.AddWithValue("@出荷日", 出荷日)

        SQL1文Tb.Text = cmd.CommandText
        da.Fill(Dt)
        ' 列は表示する前に足す (Mono の DataGridView は結び付けた後に足した列を表示しない)
        Dt.Columns.Add("EQ計")
        EIQM_Dgv.DataSource = Dt
        ' The row is added after binding and becomes index 5, assuming five GPLEランク rows. It
        ' receives the column totals.
        Dt.Rows.Add()
        i = 0
        ' Row totals: columns 1–5 of rows 0–4 are added up, skipping DBNull, into column 6 (EQ計).
        ' Int(x + 0.5) rounds half up. For example, 12.3 + 7.4 = 19.7 becomes Int(20.2) = 20.
        Do While (i <= 4)
            Dim 合計 As Double = 0
            j = 1
            Do While (j <= 5)
                If Not IsDBNull(EIQM_Dgv.Rows(i).Cells(j).Value) Then
                    合計 = 合計 + EIQM_Dgv.Rows(i).Cells(j).Value
                End If
                j += 1
            Loop

            EIQM_Dgv.Rows(i).Cells(6).Value = Int(合計 + 0.5)
            i += 1
        Loop

        ' Column totals for columns 1–6, including the EQ計 column just filled. The results go into
        ' the extra row 5, so its column 6 cell holds the grand total.
        j = 1
        Do While (j <= 6)
            Dim 合計 As Double = 0
            i = 0
            Do While (i <= 4)
                If Not IsDBNull(EIQM_Dgv.Rows(i).Cells(j).Value) Then
                    合計 = 合計 + EIQM_Dgv.Rows(i).Cells(j).Value
                End If
                i += 1
            Loop
            EIQM_Dgv.Rows(5).Cells(j).Value = Int(合計 + 0.5)
            j += 1
        Loop
        EIQM_Dgv.Rows(5).Cells(0).Value = "IQ計"

        ' E_Dgv gets six rows, each holding column 2 (出荷先数) of the EQ grid, including its total
        ' row 5. It is a vertical strip beside the matrix rows.
        E_Dgv.Columns.Clear()
        E_Dgv.Columns.Add("    ", "E数")
        i = 0
        Do While (i <= 5)
            E_Dgv.Rows.Add()
            E_Dgv.Rows(i).Cells(0).Value = 従来計算発送先集計Dgv.Rows(i).Cells(2).Value
            i += 1
        Loop

        ' I_Dgv becomes one row: a label cell followed by アイテム数 from rows 0–5 of the IQ grid, laid
        ' out across columns to sit under the matrix columns. The header text passed to
        ' Columns.Add is hidden by EIQM_Dgv書式.
        I_Dgv.Columns.Clear()
        I_Dgv.Columns.Add("", 0)
        I_Dgv.Rows(0).Cells(0).Value = "I_数"
        j = 0
        Do While (j <= 5)
            I_Dgv.Columns.Add("", i)
            I_Dgv.Rows(0).Cells(j + 1).Value = 従来計算アイテム集計Dgv.Rows(j).Cells(2).Value
            j += 1
        Loop
        ' Formatting runs after the grids are filled, because it addresses columns 0–6 and row 5
        ' by index.
        EIQM_Dgv書式()

        Dt.Dispose()
        da.Dispose()
        cmd.Dispose()
        con.Dispose()

    End Sub
    Sub 従来計算Dgv書式()

    End Sub

    ''' <summary>
    ''' Column 0 is the label column. Columns 1–6 are right-aligned numbers. The format "#,##0" is
    ''' set on the whole grid and shows thousands separators with no decimals, so 1234.4 shows as
    ''' "1,234". Row 5 and column 6 hold the totals and are shown in yellow. Turning off
    ''' AllowUserToAddRows removes the trailing blank line.
    ''' </summary>
    Sub EIQM_Dgv書式()
        With EIQM_Dgv
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .ColumnHeadersHeight = 25

            j = 0
            Do While j <= 6
                If j = 0 Then
                    .Columns(j).Width = 80
                Else
                    .Columns(j).Width = 60
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .DefaultCellStyle.Format = "#,##0"
                End If
                j += 1
            Loop

            .Rows(5).DefaultCellStyle.BackColor = Color.Yellow
            .Columns(6).DefaultCellStyle.BackColor = Color.Yellow

        End With

        ' E_Dgv uses the same number format, right-aligned in its single 50-pixel column.
        With E_Dgv
            .ColumnHeadersHeight = 20
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .Columns(0).Width = 50

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "#,##0"
        End With

        ' The column widths repeat those of EIQM_Dgv (80, then 60 each), so each アイテム数 lines up
        ' under the matching matrix column.
        With I_Dgv
            .ColumnHeadersVisible = False
            .RowHeadersVisible = False
            .ColumnHeadersHeight = 20
            j = 0
            Do While j <= 6
                If j = 0 Then
                    .Columns(j).Width = 80
                Else
                    .Columns(j).Width = 60
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .DefaultCellStyle.Format = "#,##0"
                End If
                j += 1
            Loop

        End With
    End Sub
    Sub T715_全データIランク別集計表示()

    End Sub

    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub メニュー画面へBt_Click(sender As Object, e As EventArgs) Handles メニュー画面へBt.Click
        Me.Close()
    End Sub
End Class
