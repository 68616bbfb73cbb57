' Builds shipping summary tables from T100_Data joined to T110_区分換算, shows them in DataGridViews,
' and drives the EIQ data preparation. Two builder methods write lists of SQL: one for the case
' and piece T120 tables, one for the overall, daily and daily-per-unit T050 tables. Display
' methods then read those tables into grids through K1's shared MyDgv, MySQL and MyTable fields,
' which are overwritten before each grid. EIQデータ加工 checks that the required tables exist before
' showing anything. T200作成_EIQデータ加工 validates the rank shares and then runs the T150 to T200 build
' in a fixed order.
Imports System.Data.OleDb
Imports System.IO   'ファイル名等に使う
Imports Microsoft.VisualBasic
Partial Public Class Rennevik_出荷データ加工F
    Inherits System.Windows.Forms.Form

    ''============================================================================
    Sub ケース出荷バラ出荷区分()
        ' The T120* pattern matches every table this method creates, including the two final T120
        ' summaries, since Jet's SELECT INTO fails when its target table already exists.
        K1.DEL_table("T120*")

        ' The statements are collected here and passed together at the end. Their order matters
        ' because T120_A is a scratch name used four times, so each Drop table T120_A must fall
        ' between the summary that reads it and the next SELECT INTO that recreates it.
        Dim Sqlcommands As New List(Of String)
        'ケース出荷'ケース出荷基準の集計
        Sqlcommands.Add("SELECT T100_Data.出荷日, T100_Data.出荷先, Sum(T110_区分換算.C行) AS C行の合計, Sum(T110_区分換算.Cバ) AS Cバの合計, Sum(T110_区分換算.Cケ) AS Cケの合計, Sum(T110_区分換算.CPL) AS CPLの合計, Sum(T110_区分換算.C容) AS C容の合計, Sum(T110_区分換算.C重) AS C重の合計 INTO T120_A FROM T100_Data LEFT JOIN T110_区分換算 ON T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T100_Data.出荷先 HAVING (((Sum(T110_区分換算.C行))>0));")
        ' Second stage, giving one row per ship date. T120_A holds one row per date and
        ' destination, so Count(出荷先) is the number of destinations with case lines that day. For
        ' example, destinations A (C行 3) and B (C行 0) give 出荷先数 1, because the HAVING above
        ' dropped B.
        Sqlcommands.Add("SELECT T120_A.出荷日, Count(T120_A.出荷先) AS 出荷先数,  Sum(T120_A.C行の合計) AS 行数, Sum(T120_A.Cバの合計) AS バラ数, Sum(T120_A.Cケの合計) AS ケース換算, Sum(T120_A.CPLの合計) AS PL換算, Sum(T120_A.C容の合計) AS 容積換算, Sum(T120_A.C重の合計) AS 重量換算 INTO T120_Aケース出荷集計出荷先 FROM T120_A GROUP BY T120_A.出荷日;")
        Sqlcommands.Add("Drop table T120_A")

        Sqlcommands.Add("SELECT T100_Data.出荷日, T100_Data.アイテム, Sum(T110_区分換算.C行) AS C行の合計, Sum(T110_区分換算.Cバ) AS Cバの合計, Sum(T110_区分換算.Cケ) AS Cケの合計, Sum(T110_区分換算.CPL) AS CPLの合計, Sum(T110_区分換算.C容) AS C容の合計, Sum(T110_区分換算.C重) AS C重の合計 INTO T120_A FROM T100_Data LEFT JOIN T110_区分換算 ON T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T100_Data.アイテム HAVING (((Sum(T110_区分換算.C行))>0));")
        Sqlcommands.Add("SELECT T120_A.出荷日, Count(T120_A.アイテム) AS アイテム数,  Sum(T120_A.C行の合計) AS 行数, Sum(T120_A.Cバの合計) AS バラ数, Sum(T120_A.Cケの合計) AS ケース換算, Sum(T120_A.CPLの合計) AS PL換算, Sum(T120_A.C容の合計) AS 容積換算, Sum(T120_A.C重の合計) AS 重量換算 INTO T120_Aケース出荷集計アイテム FROM T120_A GROUP BY T120_A.出荷日;")
        Sqlcommands.Add("Drop table T120_A")

        ' Takes only 出荷先数 from the destination side and every quantity from the item side. With
        ' the item table on the left, a date found only in the destination table is dropped, and a
        ' date found only in the item table gets a Null 出荷先数.
        Sqlcommands.Add("SELECT T120_Aケース出荷集計出荷先.出荷日, T120_Aケース出荷集計出荷先.出荷先数, T120_Aケース出荷集計アイテム.[アイテム数], T120_Aケース出荷集計アイテム.行数, T120_Aケース出荷集計アイテム.[バラ数], T120_Aケース出荷集計アイテム.[ケース換算], T120_Aケース出荷集計アイテム.PL換算, T120_Aケース出荷集計アイテム.容積換算, T120_Aケース出荷集計アイテム.重量換算 INTO T120_ケース出荷集計 FROM T120_Aケース出荷集計アイテム LEFT JOIN T120_Aケース出荷集計出荷先 ON T120_Aケース出荷集計アイテム.出荷日 = T120_Aケース出荷集計出荷先.出荷日;")

        'バラ出荷'バラ出荷基準の集計
        Sqlcommands.Add("SELECT T100_Data.出荷日, T100_Data.出荷先, Sum(T110_区分換算.B行) AS B行の合計, Sum(T110_区分換算.Bバ) AS Bバの合計, Sum(T110_区分換算.Bケ) AS Bケの合計, Sum(T110_区分換算.BPL) AS BPLの合計, Sum(T110_区分換算.B容) AS B容の合計, Sum(T110_区分換算.B重) AS B重の合計 INTO T120_A FROM T100_Data LEFT JOIN T110_区分換算 ON T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T100_Data.出荷先 HAVING (((Sum(T110_区分換算.B行))>0));")
        ' Piece-shipment version of the case block: it sums the B columns and keeps groups with B行
        ' > 0. Its destination table is named with 発送先, and the join further down uses that same
        ' name.
        Sqlcommands.Add("SELECT T120_A.出荷日, Count(T120_A.出荷先) AS 出荷先数, Sum(T120_A.B行の合計) AS 行数, Sum(T120_A.Bバの合計) AS バラ数, Sum(T120_A.Bケの合計) AS ケース換算, Sum(T120_A.BPLの合計) AS PL換算, Sum(T120_A.B容の合計) AS 容積換算, Sum(T120_A.B重の合計) AS 重量換算 INTO T120_Aバラ出荷集計発送先 FROM T120_A GROUP BY T120_A.出荷日;")
        Sqlcommands.Add("Drop table T120_A")

        Sqlcommands.Add("SELECT T100_Data.出荷日, T100_Data.[アイテム], Sum(T110_区分換算.B行) AS B行の合計, Sum(T110_区分換算.Bバ) AS Bバの合計, Sum(T110_区分換算.Bケ) AS Bケの合計, Sum(T110_区分換算.BPL) AS BPLの合計, Sum(T110_区分換算.B容) AS B容の合計, Sum(T110_区分換算.B重) AS B重の合計 INTO T120_A FROM T100_Data LEFT JOIN T110_区分換算 ON T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T100_Data.[アイテム] HAVING (((Sum(T110_区分換算.B行))>0));")
        Sqlcommands.Add("SELECT T120_A.出荷日, Count(T120_A.[アイテム]) AS アイテム数, Sum(T120_A.B行の合計) AS 行数, Sum(T120_A.Bバの合計) AS バラ数, Sum(T120_A.Bケの合計) AS ケース換算, Sum(T120_A.BPLの合計) AS PL換算, Sum(T120_A.B容の合計) AS 容積換算, Sum(T120_A.B重の合計) AS 重量換算 INTO T120_Aバラ出荷集計アイテム FROM T120_A GROUP BY T120_A.出荷日;")
        Sqlcommands.Add("Drop table T120_A")

        Sqlcommands.Add("SELECT T120_Aバラ出荷集計発送先.出荷日, T120_Aバラ出荷集計発送先.出荷先数, T120_Aバラ出荷集計アイテム.[アイテム数], T120_Aバラ出荷集計アイテム.行数, T120_Aバラ出荷集計アイテム.[バラ数], T120_Aバラ出荷集計アイテム.[ケース換算], T120_Aバラ出荷集計アイテム.PL換算, T120_Aバラ出荷集計アイテム.容積換算, T120_Aバラ出荷集計アイテム.重量換算 INTO T120_バラ出荷集計 FROM T120_Aバラ出荷集計アイテム LEFT JOIN T120_Aバラ出荷集計発送先 ON T120_Aバラ出荷集計アイテム.出荷日 = T120_Aバラ出荷集計発送先.出荷日;")

        ' None of the SQL above runs before this call. The list is passed whole, so every
        ' statement must be valid in the order it was added.
        K1.Sqlcommands_Add(Sqlcommands)
        ' T120_A* matches the four intermediate daily tables (T120_Aケース… and T120_Aバラ…). It does
        ' not match T120_ケース出荷集計 or T120_バラ出荷集計, which the display methods read.
        K1.DEL_table("T120_A*")
    End Sub
    ''============================================================================
    Sub ケース出荷バラ出荷区分表示()
        'ケース出荷
        K1.MyDgv = ケース出荷Dgv
        ' These three shared fields are reassigned for each grid, so each group of assignments
        ' must come directly before the two calls that use it.
        K1.MySQL = "SELECT T120_ケース出荷集計.* FROM T120_ケース出荷集計;"             'SQL
        K1.MyTable = "T120_ケース出荷集計"

        ' Reads the table built by ケース出荷バラ出荷区分, so that method has to have run first.
        Call 作業Dgv読込(K1.MyTable, K1.MySQL)  'Call SQL_Dgv()からcsv表示用のDGVへ読込み
        Call 作業Dgvから画面Dgv表示(K1.MyDgv, "縦計")    '作業用DGVから画面(Myｄｇｖ)用にコピー

        'バラ出荷
        K1.MyDgv = バラ出荷Dgv
        K1.MySQL = "SELECT T120_バラ出荷集計.* FROM T120_バラ出荷集計;"             'SQL
        K1.MyTable = "T120_バラ出荷集計"
        Call 作業Dgv読込(K1.MyTable, K1.MySQL)  'Call SQL_Dgv()からcsv表示用のDGVへ読込み
        Call 作業Dgvから画面Dgv表示(K1.MyDgv, "縦計")    '作業用DGVから画面(Myｄｇｖ)用にコピー
    End Sub
    ''============================================================================
    Private Sub 全集計_日別集計()
        ' The view names Q001 and Q002 are reused by all three blocks. Each block's Drop view
        ' lines must therefore run before the next create view of the same name.
        Dim SQL As New List(Of String)
        ' Grouping by 出荷先 alone makes Q001 a list of distinct destinations, so the Count in the
        ' next view is a distinct count: rows for A, A and B give 出荷先数 2.
        SQL.Add("create view Q001 As Select T100_Data.出荷先 FROM T100_Data GROUP BY T100_Data.出荷先;")
        SQL.Add("create view Q101_全出荷発送先 As Select Count(Q001.出荷先) As 出荷先数 FROM Q001;")
        ' Count(行連番) counts every T100_Data row of an item, even one with no T110 match. The G
        ' sums come from T110 and are Null for unmatched rows, so 行数 and 出庫回数 can differ.
        SQL.Add("create view Q002 As Select T100_Data.[アイテム], Count(T100_Data.行連番) As 行連番のカウント, Sum(T110_区分換算.G行) As G行の合計, Sum(T110_区分換算.Gバ) As Gバの合計, Sum(T110_区分換算.Gケ) As Gケの合計, Sum(T110_区分換算.GPL) As GPLの合計, Sum(T110_区分換算.G容) As G容の合計, Sum(T110_区分換算.G重) As G重の合計 FROM T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.[アイテム];")
        SQL.Add("create view Q102_全出荷アイテム集計 As Select Count(Q002.[アイテム]) As アイテム数, Sum(Q002.行連番のカウント) As 行数, Sum(Q002.G行の合計) As 出庫回数, Sum(Q002.Gバの合計) As バラ数, Sum(Q002.Gケの合計) As ケース換算, Sum(Q002.GPLの合計) As PL換算, Sum(Q002.G容の合計) As 容積換算, Sum(Q002.G重の合計) As 重量換算 FROM Q002;")
        ' Q101 and Q102 each return a single ungrouped row, so listing both in FROM without a join
        ' gives exactly one row of overall totals.
        SQL.Add("Select Q101_全出荷発送先.出荷先数, Q102_全出荷アイテム集計.[アイテム数], Q102_全出荷アイテム集計.行数, Q102_全出荷アイテム集計.出庫回数, Q102_全出荷アイテム集計.[バラ数], Q102_全出荷アイテム集計.[ケース換算], Q102_全出荷アイテム集計.PL換算, Q102_全出荷アイテム集計.容積換算, Q102_全出荷アイテム集計.重量換算 INTO T050_全出荷仮集計 FROM Q101_全出荷発送先, Q102_全出荷アイテム集計;")
        SQL.Add("Drop view Q001")
        SQL.Add("Drop view Q002")
        SQL.Add("Drop view Q101_全出荷発送先")
        SQL.Add("Drop view Q102_全出荷アイテム集計")

        SQL.Add("create view Q001 As Select T100_Data.出荷日, T100_Data.出荷先 FROM T100_Data GROUP BY T100_Data.出荷日, T100_Data.出荷先;")
        SQL.Add("create view Q121_日別発送先数 As Select Q001.出荷日, Count(Q001.出荷先) As 出荷先数 FROM Q001 GROUP BY Q001.出荷日;")
        SQL.Add("create view Q002 As Select T100_Data.出荷日, T100_Data.[アイテム], Count(T100_Data.行連番) As 行連番のカウント, Sum(T110_区分換算.G行) As G行の合計, Sum(T110_区分換算.Gバ) As Gバの合計, Sum(T110_区分換算.Gケ) As Gケの合計, Sum(T110_区分換算.GPL) As GPLの合計, Sum(T110_区分換算.G容) As G容の合計, Sum(T110_区分換算.G重) As G重の合計 FROM T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T100_Data.[アイテム];")
        SQL.Add("create view Q122_日別アイテム集計 As Select Q002.出荷日, Count(Q002.[アイテム]) As アイテム数, Sum(Q002.行連番のカウント) As 行数, Sum(Q002.G行の合計) As 出庫回数, Sum(Q002.Gバの合計) As バラ数, Sum(Q002.Gケの合計) As ケース換算, Sum(Q002.GPLの合計) As PL換算, Sum(Q002.G容の合計) As 容積換算, Sum(Q002.G重の合計) As 重量換算 FROM Q002 GROUP BY Q002.出荷日;")
        SQL.Add("Select Q121_日別発送先数.出荷日, Q121_日別発送先数.出荷先数, Q122_日別アイテム集計.[アイテム数], Q122_日別アイテム集計.行数, Q122_日別アイテム集計.出庫回数, Q122_日別アイテム集計.[バラ数], Q122_日別アイテム集計.[ケース換算], Q122_日別アイテム集計.PL換算, Q122_日別アイテム集計.容積換算, Q122_日別アイテム集計.重量換算 INTO T050_日別仮集計 FROM Q121_日別発送先数 LEFT JOIN Q122_日別アイテム集計 On Q121_日別発送先数.出荷日 = Q122_日別アイテム集計.出荷日;")
        SQL.Add("Drop view Q001")
        SQL.Add("Drop view Q002")
        SQL.Add("Drop view Q121_日別発送先数")
        SQL.Add("Drop view Q122_日別アイテム集計")

        ' Adds 出荷単位 from T110 as a grouping key. A T100_Data row with no T110 match gets a Null
        ' 出荷単位 and forms its own group.
        SQL.Add("create view Q001 As Select T100_Data.出荷日, T110_区分換算.出荷単位, T100_Data.出荷先 FROM T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T110_区分換算.出荷単位, T100_Data.出荷先;")
        SQL.Add("create view Q131_日別出荷単位別発送先数 As Select Q001.出荷日, Q001.出荷単位, Count(Q001.出荷先) As 出荷先数 FROM Q001 GROUP BY Q001.出荷日, Q001.出荷単位;")
        SQL.Add("create view Q002 As Select T100_Data.出荷日, T110_区分換算.出荷単位, T100_Data.[アイテム], Count(T100_Data.行連番) As 行連番のカウント, Sum(T110_区分換算.G行) As G行の合計, Sum(T110_区分換算.Gバ) As Gバの合計, Sum(T110_区分換算.Gケ) As Gケの合計, Sum(T110_区分換算.GPL) As GPLの合計, Sum(T110_区分換算.G容) As G容の合計, Sum(T110_区分換算.G重) As G重の合計 FROM T100_Data LEFT JOIN T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番 GROUP BY T100_Data.出荷日, T110_区分換算.出荷単位, T100_Data.[アイテム];")
        SQL.Add("create view Q132_日別出荷単位別アイテム集計 As Select Q002.出荷日, Q002.出荷単位, Count(Q002.[アイテム]) As アイテム数, Sum(Q002.行連番のカウント) As 行数, Sum(Q002.G行の合計) As 出庫回数, Sum(Q002.Gバの合計) As バラ数, Sum(Q002.Gケの合計) As ケース換算, Sum(Q002.GPLの合計) As PL換算, Sum(Q002.G容の合計) As 容積換算, Sum(Q002.G重の合計) As 重量換算 FROM Q002 GROUP BY Q002.出荷日, Q002.出荷単位;")
        ' Joins on both date and unit. Because Null never equals Null, a Null-unit group keeps its
        ' destination count but gets Null item columns.
        SQL.Add("Select Q131_日別出荷単位別発送先数.出荷日, Q131_日別出荷単位別発送先数.出荷単位, Q131_日別出荷単位別発送先数.出荷先数, Q132_日別出荷単位別アイテム集計.[アイテム数], Q132_日別出荷単位別アイテム集計.行数, Q132_日別出荷単位別アイテム集計.出庫回数, Q132_日別出荷単位別アイテム集計.[バラ数], Q132_日別出荷単位別アイテム集計.[ケース換算], Q132_日別出荷単位別アイテム集計.PL換算, Q132_日別出荷単位別アイテム集計.容積換算, Q132_日別出荷単位別アイテム集計.重量換算 INTO T050_日別出荷単位別仮集計 FROM Q131_日別出荷単位別発送先数 LEFT JOIN Q132_日別出荷単位別アイテム集計 On (Q131_日別出荷単位別発送先数.出荷日 = Q132_日別出荷単位別アイテム集計.出荷日) And (Q131_日別出荷単位別発送先数.出荷単位 = Q132_日別出荷単位別アイテム集計.出荷単位)")
        SQL.Add("Drop view Q001")
        SQL.Add("Drop view Q002")
        SQL.Add("Drop view Q131_日別出荷単位別発送先数")
        SQL.Add("Drop view Q132_日別出荷単位別アイテム集計")

        ' The three T050 tables are created by SELECT INTO, and nothing in this method removes
        ' them first, so they must not already exist.
        K1.Sqlcommands_Add(SQL)
        全テーブル削除許可Cb.Checked = False
    End Sub
    ''============================================================================
    Private Sub 仮集計表示()
        'EIQ分析表示
        Dim MyDgv As DataGridView = 出荷データ_全出荷EIQ加工データ確認Dgv
        ' Unlike the T120 display, the grid here is a local variable passed directly; only MySQL
        ' and MyTable go through K1's fields.
        K1.MySQL = "Select T050_全出荷仮集計.* FROM T050_全出荷仮集計;"            'SQL
        K1.MyTable = "T050_全出荷仮集計"
        Call Dgv表示1(MyDgv, K1.MySQL, K1.MyTable)      'SQL文へフィルター仮集計

        MyDgv = 出荷データ_全出荷集計2Dgv
        K1.MySQL = "Select T050_日別仮集計.* FROM T050_日別仮集計;"            'SQL
        K1.MyTable = "T050_日別仮集計"
        Call Dgv表示1(MyDgv, K1.MySQL, K1.MyTable)      'Call Dgv表示1（Dgv、SQL、Table）

        MyDgv = 出荷データ_ケース単位出荷集計Dgv
        ' Doubled quotes inside the VB string become literal quotes in the SQL, so each filter
        ' compares against the exact unit text. A unit with any other value, Null included,
        ' appears in none of these three grids.
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""ケース単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）

        MyDgv = 出荷データ_バラ単位出荷集計Dgv
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""バラ単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）

        MyDgv = 出荷データ_ケースバラ単位出荷集計Dgv
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""ケースバラ単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）
    End Sub
    ''============================================================================
    Private Sub EIQデータ加工()
        ' Starts at 1 and is set to 0 by any failed check. All six checks run even after one
        ' fails, and a single missing table blocks the step.
        Dim テーブル確認 As Integer = 1

        If K1.Table有無("T000_出荷データ") = False Then
            テーブル確認 = 0
        End If

        If K1.Table有無("T050_全出荷仮集計") = False Then
            テーブル確認 = 0
        End If

        If K1.Table有無("T050_日別仮集計") = False Then
            テーブル確認 = 0
        End If

        If K1.Table有無("T050_日別出荷単位別仮集計") = False Then
            テーブル確認 = 0
        End If

        If K1.Table有無("T100_Data") = False Then
            テーブル確認 = 0
        End If

        If K1.Table有無("T110_区分換算") = False Then
            テーブル確認 = 0
        End If

        If テーブル確認 = 0 Then
            ' Shows the message and switches to the load/classification tab, leaving the grids and
            ' the status box unchanged.
            Call MsgBox("EIQデータ加工を実行するために必要なテーブルが有りません " & vbCrLf & "出荷データ読込・出荷区分の画面から操作してください" & vbCrLf & vbCrLf & "Tera計算_メニュー画面戻ります")
            EIQデータ加工Tc.SelectTab("出荷データ読込出荷区分TP")
            Exit Sub
        End If

        ' Reached only when all six tables exist.
        Call ケースバラ別集計表示()
        進行状況2Tb.Text = "EIQデータ加工の準備が出来ました"
        進行状況2Tb.BackColor = Color.Pink
        Refresh()
        Exit Sub
    End Sub
    ''============================================================================
    Private Sub ケースバラ別集計表示()
        'ケース出荷各集計の表示
        K1.MyDgv = T120_ケース出荷集計Dgv
        K1.MySQL = "SELECT T120_ケース出荷集計.* FROM T120_ケース出荷集計;"             'SQL
        K1.MyTable = "T120_ケース出荷集計"
        Call Dgv表示1(K1.MyDgv, K1.MySQL, K1.MyTable)      'Call Dgv表示1（Dgv、SQL、Table）

        'バラ出荷各集計の表示
        K1.MyDgv = T120_バラ出荷集計Dgv
        K1.MySQL = "SELECT T120_バラ出荷集計.* FROM T120_バラ出荷集計;"             'SQL
        K1.MyTable = "T120_バラ出荷集計"
        Call Dgv表示1(K1.MyDgv, K1.MySQL, K1.MyTable)      'Call Dgv表示1（Dgv、SQL、Table）
    End Sub
    ''============================================================================
    Private Sub ケースバラ集計_順位表示()
        'ケース出荷集計_順位
        K1.MyDgv = EIQデータ加工_ケース単位出荷先集計Dgv
        ' Within each unit, the destination grid and the item grid receive the same unit-filtered
        ' rows of T050_日別出荷単位別仮集計.
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""ケース単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(K1.MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）

        K1.MyDgv = EIQデータ加工_バラ単位出荷先集計Dgv
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""バラ単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(K1.MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）

        K1.MyDgv = EIQデータ加工_ケース単位アイテム集計Dgv
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""ケース単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(K1.MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）

        K1.MyDgv = EIQデータ加工_バラ単位アイテム集計Dgv
        K1.MySQL = "Select T050_日別出荷単位別仮集計.* FROM T050_日別出荷単位別仮集計 WHERE (((T050_日別出荷単位別仮集計.出荷単位)=""バラ単位出荷""));"                       'SQL
        K1.MyTable = "T050_日別出荷単位別仮集計"
        Call Dgv表示1(K1.MyDgv, K1.MySQL, K1.MyTable)     'Call Dgv表示1（Dgv、SQL、Table）
    End Sub
    ''============================================================================
    Sub EIQ_tera推奨設定()
        'EIQ設定初期値
        EIQ_ケース出荷ケース数Rb.Checked = True
        EIQ_バラ出荷行数Rb.Checked = True

        'ABCDランク
        EIQ_A1ランクTb.Text = "50"
        EIQ_A2ランクTb.Text = "20"
        EIQ_BランクTb.Text = "15"
        EIQ_CランクTb.Text = "10"
        ' The defaults add up to 50 + 20 + 15 + 10 + 5 = 100, the only total T200作成_EIQデータ加工
        ' accepts.
        EIQ_DランクTb.Text = "5"
    End Sub
    ''============================================================================
    Private Sub T200作成_EIQデータ加工()
        '基本・標準的指標をの設定
        Dim A1値, A2値, B値, C値, D値 As Integer
        ' AndAlso short-circuits, so parsing stops at the first box that is not a whole number.
        ' Negative values still parse and are limited only by the sum check.
        If Not (Integer.TryParse(EIQ_A1ランクTb.Text, A1値) AndAlso Integer.TryParse(EIQ_A2ランクTb.Text, A2値) AndAlso Integer.TryParse(EIQ_BランクTb.Text, B値) AndAlso Integer.TryParse(EIQ_CランクTb.Text, C値) AndAlso Integer.TryParse(EIQ_DランクTb.Text, D値)) Then
            Call MsgBox("ランク比率を確認修正ください")
            Exit Sub
        End If
        Dim 合計 As Integer = A1値 + A2値 + B値 + C値 + D値
        ' A blank or non-numeric box shows the share-check message before any total is computed.
        ' The total is shown even when it fails the check below.
        EIQ_ランクTb合計Tb.Text = 合計

        ' Only an exact total of 100 proceeds: shares of 50, 20, 15, 10 and 4 add up to 99 and
        ' stop here, and so do 60, 20, 15, 10 and 5 at 110.
        If 合計 <> 100 Then
            Call MsgBox("ランク比率を確認修正ください")
            Exit Sub
        End If

        進行状況2Tb.Text = "EIQデータ加工を開始しました"
        進行状況2Tb.BackColor = Color.Yellow
        Refresh()

        ' The three builders run in this fixed order, and none returns a value that is checked
        ' before the next one starts.
        Call My_DATAテーブル作成()
        Call EIQ分析用データ作成()      'EIQ分析データ作成

        Call 配送センター規模計算データ作成()

        進行状況2Tb.BackColor = Color.GreenYellow
        進行状況2Tb.Text = "加工データの作成 完了  "
        Refresh()

        ' Runs only after the status box reports completion. The path is SoftDataPath followed by
        ' \設定.xlsx, with sheet 設定1.
        Call 出荷ランクキー設定の更新(K1.SoftDataPath & "\設定.xlsx", "設定1")

    End Sub
    ''============================================================================
    Private Sub EIQ分析用データ作成()
        進行状況2Tb.Text = "EIQデータ加工を開始しました"
        進行状況2Tb.BackColor = Color.Yellow
        ' Sets the same yellow start status as its caller, so a direct call shows it too.
        Refresh()

        Call My_DATA読込()

        '作業用T050_出荷ランクT100 Table初期設定 End
        K1.DEL_table("T150*")
        ' Together with T150*, these patterns cover every table prefix that is rebuilt below.
        K1.DEL_table("T160*")
        K1.DEL_table("T180*")
        K1.DEL_table("T190*")
        K1.DEL_table("T200*")

        '前処理-----------------------------------------------------------------
        'T150_ケース単位出荷先ランク,アイテムランク作成
        進行状況2Tb.Text = "T150 Table作成 前処理 ケース出荷 作成中"
        進行状況2Tb.BackColor = Color.Thistle
        ' Refresh after each status change repaints the form before the next long step runs on the
        ' same thread. Without it, the new text and colour may not appear until the whole method
        ' finishes.
        Refresh()

        ' 単位, ランクキー, テーブル and 集計軸 are reused by all four ランク作成 calls. Each call takes the values
        ' assigned just before it, so moving an assignment would build a table under the wrong
        ' name, unit or axis.
        Dim 単位 As String = "ケース単位出荷"
        Dim ランクキー As String = K1.ケース出荷ランクキー
        Dim テーブル As Object = "T150_C単位出荷E集計"
        Dim 集計軸 As String = "出荷先"
        K1.ランク記号 = K1.ケース出荷ランクキー & "E"
        Call ランク作成(単位, テーブル, 集計軸, K1.ランク記号, ランクキー)   ''''出荷先ランク作成
        テーブル = "T150_C単位出荷I集計"
        集計軸 = "アイテム"
        K1.ランク記号 = K1.ケース出荷ランクキー & "I"
        Call ランク作成(単位, テーブル, 集計軸, K1.ランク記号, ランクキー)  ''''アイテムランク作成

        'T150_バラ単位出荷先ランク,アイテムランク作成
        進行状況2Tb.Text = "T150 Table作成 前処理 バラ出荷 作成中"
        進行状況2Tb.BackColor = Color.LightSteelBlue
        Refresh()

        単位 = "バラ単位出荷"
        ランクキー = K1.バラ出荷ランクキー
        テーブル = "T150_B単位出荷E集計"
        集計軸 = "出荷先"
        K1.ランク記号 = K1.バラ出荷ランクキー & "E"
        Call ランク作成(単位, テーブル, 集計軸, K1.ランク記号, ランクキー)   ''''出荷先ランク作成
        テーブル = "T150_B単位出荷I集計"
        集計軸 = "アイテム"
        K1.ランク記号 = K1.バラ出荷ランクキー & "I"
        Call ランク作成(単位, テーブル, 集計軸, K1.ランク記号, ランクキー)  ''''アイテムランク作成

        'EIQデータの分析 T200_出荷データ統合及び,アイテムランクの挿入
        進行状況2Tb.Text = "40% T200 Table作成 前処理 ランク 作成中"
        進行状況2Tb.BackColor = Color.Thistle
        Refresh()
        ' T180_EIQランク_テーブル作成 runs before T180_EIQランク組込, and both run after all four ランク作成 calls.
        Call T180_EIQランク_テーブル作成()
        Call T180_EIQランク組込()

        進行状況2Tb.Text = "60% T200Table 作成中"
        進行状況2Tb.BackColor = Color.Aquamarine
        ' The 40% and 60% labels are fixed text set between steps, not measured progress.
        Refresh()
        Call T200Table作成()

        進行状況2Tb.BackColor = Color.Yellow
        進行状況2Tb.Text = "各種集計2"
        Refresh()

        Call 各種集計2()       'テーブルの作成が終了してから実行する

    End Sub
    ''============================================================================

End Class
