' Turns shipment lines into EIQ analysis tables in an Access database through SQL text, and shows
' the results in the form's grids. T200 joins per-line conversion values from T110_区分換算 and rank
' codes from T180_EIQランク onto T100_Data by 行連番, and the daily and overall case, piece and combined
' summaries read T200. Ranking sorts grouped totals, numbers them, adds running totals, their
' share of the grand total and a band letter. Most methods collect SQL strings in a list for
' Sqlcommands_Add, so list order matters: scratch tables made by SELECT ... INTO are dropped
' before the next statement reuses the name.
Partial Public Class Rennevik_出荷データ加工F
    Inherits System.Windows.Forms.Form

#Region "Sub 各種集計2"
    '加工データ集計
    Private Sub 各種集計2()
        ' Statements are only collected here, in order, and handed over together at the end, so
        ' each step may read tables that earlier entries in the same list create.
        Dim My_SqlcommandI As New List(Of String)
        ' The SELECT ... INTO statements below create new T220 tables, and Access rejects SELECT
        ' ... INTO onto a table that already exists, so earlier T220 tables must be gone before
        ' the list runs.
        DEL_table("T220*")

        ''****************T220_ケース集計**************************
        '①各店出荷点数（COUNT点）を求める  SeLeCT ,出荷日,出荷先
        My_SqlcommandI.Add(
        "SELECT T200.出荷日, T200.出荷先, Sum(T200.C行) AS C行の合計, Sum(T200.Cバ) AS Cバの合計, Sum(T200.Cケ) AS Cケの合計, Sum(T200.CPL) AS CPLの合計, " &
        "Sum(T200.C容) AS C容の合計, Sum(T200.C重) AS C重の合計 INTO T220_A FROM T200 GROUP BY T200.出荷日, T200.出荷先 HAVING " &
        "(((Sum(T200.C行))>0));")

        '②各店出荷(SUM'C行数計)を求める SeLeCT ,出荷日HAVING(出荷先COUNT),ILエリア
        My_SqlcommandI.Add("SELECT T220_A.出荷日, Count(T220_A.出荷先) AS 出荷先数, Sum(T220_A.C行の合計) AS 行数, Sum(T220_A.Cバの合計) AS バラ数, " &
            "Sum(T220_A.Cケの合計) AS ケース換算, Sum(T220_A.CPLの合計) AS PL換算, Sum(T220_A.C容の合計) AS 容積換算, Sum(T220_A.C重の合計) AS 重量換算 " &
            "INTO T220_ケース出荷日別出荷先 FROM T220_A GROUP BY T220_A.出荷日;")
        ' T220_A is scratch: dropping it lets the item step recreate it under the same name. The
        ' HAVING Sum(C行)>0 above means 出荷先数 counts only destinations with case lines that day;
        ' e.g. destinations X, Y, Z with case-line sums 5, 0, 3 give 出荷先数 2 and 行数 8.
        My_SqlcommandI.Add("drop table T220_A")

        '③日別アイテム数(COUNT点)ILを求める SeLeCT,出荷日,アイテム
        My_SqlcommandI.Add("SELECT T200.出荷日, T200.[アイテム], Sum(T200.C行) AS C行の合計, Sum(T200.Cバ) AS Cバの合計, Sum(T200.Cケ) AS Cケの合計, " &
            "Sum(T200.CPL) AS CPLの合計, Sum(T200.C容) AS C容の合計, Sum(T200.C重) AS C重の合計 INTO T220_A FROM T200 " &
            "GROUP BY T200.出荷日, T200.[アイテム] HAVING (((Sum(T200.C行))>0));")

        '④出荷件数(SUM'C行数の計)を求める SeLeCT,出荷日.アイテム数COUNT,ILエリア
        My_SqlcommandI.Add("SELECT T220_A.出荷日, Count(T220_A.[アイテム]) AS アイテム数, Sum(T220_A.C行の合計) AS 行数, Sum(T220_A.Cバの合計) AS バラ数, " &
            "Sum(T220_A.Cケの合計) AS ケース換算, Sum(T220_A.CPLの合計) AS PL換算, Sum(T220_A.C容の合計) AS 容積換算, Sum(T220_A.C重の合計) AS 重量換算 " &
            "INTO T220_ケース出荷日別アイテム FROM T220_A GROUP BY T220_A.出荷日;")
        ' Same scratch reuse; アイテム数 likewise counts only items with case lines on that date.
        My_SqlcommandI.Add("drop table T220_A")

        'Ｃ.ケース出荷日毎の集計 
        My_SqlcommandI.Add("SELECT T220_ケース出荷日別アイテム.出荷日, T220_ケース出荷日別出荷先.出荷先数, T220_ケース出荷日別アイテム.[アイテム数], " &
            "T220_ケース出荷日別アイテム.行数, T220_ケース出荷日別アイテム.[バラ数], T220_ケース出荷日別アイテム.[ケース換算], " &
            "T220_ケース出荷日別アイテム.PL換算, T220_ケース出荷日別アイテム.容積換算, T220_ケース出荷日別アイテム.重量換算 " &
            "INTO T220_ケース日別集計 FROM T220_ケース出荷日別アイテム LEFT JOIN T220_ケース出荷日別出荷先 ON T220_ケース出荷日別アイテム.出荷日 = T220_ケース出荷日別出荷先.出荷日;")
        ' The case day table takes the item table as the left side of the join on 出荷日, so each
        ' date with case items appears once; both inputs are dropped once it is written.
        My_SqlcommandI.Add("drop table T220_ケース出荷日別出荷先")
        My_SqlcommandI.Add("drop table T220_ケース出荷日別アイテム")

        ''*************************T220_バラ集計*******************************
        '①各店出荷点数（COUNT点）を求める  SeLeCT,出荷日,出荷先
        My_SqlcommandI.Add("SELECT T200.出荷日, T200.出荷先, Sum(T200.B行) AS B行の合計, Sum(T200.Bバ) AS Bバの合計, Sum(T200.Bケ) AS Bケの合計, " &
            "Sum(T200.BPL) AS BPLの合計, Sum(T200.B容) AS B容の合計, Sum(T200.B重) AS B重の合計 INTO T220_A FROM T200 GROUP BY T200.出荷日, T200.出荷先 HAVING " &
            "(((Sum(T200.B行))>0));")

        '②各店出荷(SUM'B行数の計)を求める SeLeCT,出荷日.出荷先COUNT,行,バラ数、Bケース換算,PL換算,容積,重量の列集計 ILエリア
        My_SqlcommandI.Add("SELECT T220_A.出荷日, Count(T220_A.出荷先) AS 出荷先数, Sum(T220_A.B行の合計) AS 行数, Sum(T220_A.Bバの合計) AS バラ数, " &
            "Sum(T220_A.Bケの合計) AS ケース換算, Sum(T220_A.BPLの合計) AS PL換算, Sum(T220_A.B容の合計) AS 容積換算, Sum(T220_A.B重の合計) AS 重量換算 " &
            "INTO T220_バラ出荷日別出荷先 FROM T220_A GROUP BY T220_A.出荷日;")
        ' The piece (B columns) steps mirror the case ones, filtering on Sum(B行)>0 instead.
        My_SqlcommandI.Add("drop table T220_A")

        '③日別アイテム数(COUNT点)ILを求める SeLeCT,出荷日,アイテム
        My_SqlcommandI.Add("SELECT T200.出荷日, T200.[アイテム], Sum(T200.B行) AS B行の合計, Sum(T200.Bバ) AS Bバの合計, Sum(T200.Bケ) AS Bケの合計, " &
            "Sum(T200.BPL) AS BPLの合計, Sum(T200.B容) AS B容の合計, Sum(T200.B重) AS B重の合計 INTO T220_A FROM T200 " &
            "GROUP BY T200.出荷日, T200.[アイテム] HAVING (((Sum(T200.B行))>0));")

        '④出荷件数(SUM'B行数の計)を求める SeLeCT,出荷日.アイテム数COUNT,行,バラ数,Kース換算,PL換算,容積,重量の列集計 ILエリア
        My_SqlcommandI.Add("SELECT T220_A.出荷日, Count(T220_A.[アイテム]) AS アイテム数, Sum(T220_A.B行の合計) AS 行数, Sum(T220_A.Bバの合計) AS バラ数, " &
            "Sum(T220_A.Bケの合計) AS ケース換算, Sum(T220_A.BPLの合計) AS PL換算, Sum(T220_A.B容の合計) AS 容積換算, Sum(T220_A.B重の合計) AS 重量換算 " &
            "INTO T220_バラ出荷日別アイテム FROM T220_A GROUP BY T220_A.出荷日;")
        My_SqlcommandI.Add("drop table T220_A")

        'Ｃ.バラ出荷日毎の集計 
        My_SqlcommandI.Add("SELECT T220_バラ出荷日別出荷先.出荷日, T220_バラ出荷日別出荷先.出荷先数, T220_バラ出荷日別アイテム.[アイテム数], " &
            "T220_バラ出荷日別出荷先.行数, T220_バラ出荷日別出荷先.[バラ数], T220_バラ出荷日別出荷先.[ケース換算], " &
            "T220_バラ出荷日別出荷先.PL換算, T220_バラ出荷日別出荷先.容積換算, T220_バラ出荷日別出荷先.重量換算 " &
            "INTO T220_バラ日別集計 FROM T220_バラ出荷日別出荷先 LEFT JOIN T220_バラ出荷日別アイテム ON T220_バラ出荷日別出荷先.出荷日 = T220_バラ出荷日別アイテム.出荷日;")
        ' Unlike the case summary, the piece summary takes the date and all totals from the
        ' destination table and joins only the item count onto it.
        My_SqlcommandI.Add("drop table T220_バラ出荷日別出荷先")
        My_SqlcommandI.Add("drop table T220_バラ出荷日別アイテム")

        ''*************************T220_ケースバラ合計集計*******************************
        '①各店出荷点数（COUNT点）を求める  SeLeCT,出荷日,出荷先
        '出荷先IL エリア
        '② SeLeCT,出荷先,バラ行,バラ数,ケース換算,PL換算,容積,重量の列集計 ILエリア
        My_SqlcommandI.Add("SELECT T200.出荷日, T200.出荷先, Sum(T200.G行) AS G行の合計, Sum(T200.Gバ) AS Gバの合計, Sum(T200.Gケ) AS Gケの合計, " &
            "Sum(T200.GPL) AS GPLの合計, Sum(T200.G容) AS G容の合計, Sum(T200.G重) AS G重の合計 INTO T220_A FROM T200 GROUP BY " &
            "T200.出荷日, T200.出荷先;")
        ' The combined G columns have no HAVING filter, so every destination present on a date is
        ' counted, even one whose G行 sum is zero.
        My_SqlcommandI.Add("SELECT T220_A.出荷日, Count(T220_A.出荷先) AS 出荷先数, Sum(T220_A.G行の合計) AS 行数, Sum(T220_A.Gバの合計) AS バラ数, " &
            "Sum(T220_A.Gケの合計) AS ケース換算, Sum(T220_A.GPLの合計) AS PL換算, Sum(T220_A.G容の合計) AS 容積換算, Sum(T220_A.G重の合計) AS 重量換算 " &
            "INTO T220_ケースバラ日別集計出荷先 FROM T220_A GROUP BY T220_A.出荷日;")
        My_SqlcommandI.Add("drop table T220_A")

        '③日別アイテム数(COUNT点)ILを求める SeLeCT,出荷日,アイテム
        My_SqlcommandI.Add("SELECT T200.出荷日, T200.[アイテム] INTO T220_A FROM T200 GROUP BY T200.出荷日, T200.[アイテム];")

        '④出荷件数(SUM'G行数の計)を求める SeLeCT,出荷日.アイテム数COUNT,G行,G数の列集計 ILエリア
        My_SqlcommandI.Add("SELECT T220_A.出荷日, Count(T220_A.[アイテム]) AS アイテム数 INTO T220_ケースバラ日別集計アイテム " &
            "FROM T220_A GROUP BY T220_A.出荷日;")
        ' The combined item step groups only by date and item, with no G totals; 行数 and the other
        ' totals in the combined day table come from the destination side.
        My_SqlcommandI.Add("drop table T220_A")

        ''*************************T220_ケースバラ合計集計*******************************
        'Ｃ.ケースバラ出荷日毎の集計 
        My_SqlcommandI.Add("SELECT T220_ケースバラ日別集計アイテム.出荷日, T220_ケースバラ日別集計アイテム.[アイテム数], " &
            "T220_ケースバラ日別集計出荷先.出荷先数, T220_ケースバラ日別集計出荷先.行数, T220_ケースバラ日別集計出荷先.[バラ数], " &
            "T220_ケースバラ日別集計出荷先.[ケース換算], T220_ケースバラ日別集計出荷先.PL換算, " &
            "T220_ケースバラ日別集計出荷先.容積換算, T220_ケースバラ日別集計出荷先.重量換算 " &
            "INTO T220_ケースバラ日別集計 FROM T220_ケースバラ日別集計アイテム LEFT JOIN T220_ケースバラ日別集計出荷先 " &
            "ON T220_ケースバラ日別集計アイテム.出荷日 = T220_ケースバラ日別集計出荷先.出荷日;")

        'T230_ケースバラ全集計
        DEL_table("T230*")

        'ａ出荷店計の店数　　ｂ行数の合計　　ｃＢ数量の合計　　ｄC数量の合計 ｅPL数の合計　ｆ重量の合計   '全出荷先
        My_SqlcommandI.Add("SELECT T200.出荷先, Sum(T200.G行) AS G行の合計, Sum(T200.Gバ) AS Gバの合計, Sum(T200.Gケ) AS Gケの合計, " &
            "Sum(T200.GPL) AS GPLの合計, Sum(T200.G容) AS G容の合計, Sum(T200.G重) AS G重の合計 INTO " &
            "T230_A FROM T200 GROUP BY T200.出荷先;")
        ' Grouping by 出荷先 over all dates first makes Count give distinct destinations over the
        ' whole period, not a sum of daily counts; e.g. X shipping on two days counts once.
        My_SqlcommandI.Add("SELECT Count(T230_A.出荷先) AS 出荷先数, Sum(T230_A.G行の合計) AS 行数, Sum(T230_A.Gバの合計) AS バラ数, " &
            "Sum(T230_A.Gケの合計) AS ケース換算, Sum(T230_A.GPLの合計) AS PL換算, Sum(T230_A.G容の合計) AS 容積換算, Sum(T230_A.G重の合計) " &
            "AS 重量換算 INTO T230_全集計出荷先 FROM T230_A;")
        My_SqlcommandI.Add("drop table T230_A")

        '全アイテム
        My_SqlcommandI.Add("SELECT T200.[アイテム], Sum(T200.G行) AS G行の合計, Sum(T200.Gバ) AS Gバの合計, Sum(T200.Gケ) AS Gケの合計, " &
            "Sum(T200.GPL) AS GPLの合計, Sum(T200.G容) AS G容の合計, Sum(T200.G重) AS G重の合計 INTO " &
            "T230_A FROM T200 GROUP BY T200.[アイテム];")
        ' Same pattern gives the number of distinct items over the whole period.
        My_SqlcommandI.Add("SELECT Count(T230_A.[アイテム]) AS アイテム数, Sum(T230_A.G行の合計) AS 行数, Sum(T230_A.Gバの合計) AS バラ数, " &
            "Sum(T230_A.Gケの合計) AS ケース換算, Sum(T230_A.GPLの合計) AS PL換算, Sum(T230_A.G容の合計) AS 容積換算, Sum(T230_A.G重の合計) " &
            "AS 重量換算 INTO T230_全集計アイテム FROM T230_A;")
        My_SqlcommandI.Add("drop table T230_A")

        ' Both inputs hold exactly one row, being aggregates without GROUP BY, so the comma cross
        ' join yields a single totals row.
        My_SqlcommandI.Add("SELECT T230_全集計出荷先.出荷先数, T230_全集計アイテム.[アイテム数], " &
            "T230_全集計出荷先.行数, T230_全集計出荷先.[バラ数], T230_全集計出荷先.[ケース換算], " &
            "T230_全集計出荷先.PL換算, T230_全集計出荷先.容積換算, T230_全集計出荷先.重量換算 " &
            "INTO T230_ケースバラ全集計 FROM T230_全集計出荷先, T230_全集計アイテム;")
        My_SqlcommandI.Add("drop table T230_全集計出荷先")
        My_SqlcommandI.Add("drop table T230_全集計アイテム")
        ' DEL_table("T230*") above is called directly rather than queued, so it runs before this
        ' call hands over any statement, including the T220 ones listed before it.
        Sqlcommands_Add(My_SqlcommandI)
    End Sub
#End Region

#Region "Sub EIQ加工データ順位ランク表示"
    ''' <summary>
    ''' Fills four grids from the T150 rank tables (case or piece, by destination or by item); each
    ''' block sets the shared MyDgv, MySQL and MyTable fields together and then calls Dgv表示1.
    ''' </summary>
    Private Sub EIQ加工データ順位ランク表示()
        MyDgv = EIQデータ加工_ケース単位出荷先集計Dgv
        ' 累計比 is stored as a fraction of the grand total; multiplying by 100 shows it as a
        ' percent, e.g. 0.8 becomes 80. The [table]![field] form is Access expression syntax.
        MySQL = "SELECT T150_C単位出荷E集計.出荷先, T150_C単位出荷E集計.[ランクキー], T150_C単位出荷E集計.順位, " &
                "T150_C単位出荷E集計.累計, [T150_C単位出荷E集計]![累計比]*100 AS  [累計比%], " &
                "T150_C単位出荷E集計.[ランク] FROM T150_C単位出荷E集計;"
        MyTable = "T150_C単位出荷E集計"
        Dgv表示1(MyDgv, MySQL, MyTable)

        MyDgv = EIQデータ加工_ケース単位アイテム集計Dgv
        MySQL = "SELECT T150_C単位出荷I集計.[アイテム], T150_C単位出荷I集計.[ランクキー], T150_C単位出荷I集計.順位, " &
                "T150_C単位出荷I集計.累計, [T150_C単位出荷I集計]![累計比]*100 AS  [累計比%], " &
                "T150_C単位出荷I集計.[ランク] FROM T150_C単位出荷I集計;"
        MyTable = "T150_C単位出荷I集計"
        Dgv表示1(MyDgv, MySQL, MyTable)

        MyDgv = EIQデータ加工_バラ単位出荷先集計Dgv
        ' The piece-destination grid also shows the summed key column キー, which the other three
        ' grids leave out.
        MySQL = "SELECT T150_B単位出荷E集計.出荷先, T150_B単位出荷E集計.[ランクキー], T150_B単位出荷E集計.[キー], T150_B単位出荷E集計.順位, " &
                "T150_B単位出荷E集計.累計, [T150_B単位出荷E集計]![累計比]*100 AS  [累計比%], " &
                "T150_B単位出荷E集計.[ランク] FROM T150_B単位出荷E集計;"
        MyTable = "T150_B単位出荷E集計"
        Dgv表示1(MyDgv, MySQL, MyTable)
        MyDgv = EIQデータ加工_バラ単位アイテム集計Dgv

        MySQL = "SELECT T150_B単位出荷I集計.[アイテム], T150_B単位出荷I集計.[ランクキー], T150_B単位出荷I集計.順位, " &
                "T150_B単位出荷I集計.累計, [T150_B単位出荷I集計]![累計比]*100 AS  [累計比%], " &
                "T150_B単位出荷I集計.[ランク] FROM T150_B単位出荷I集計;"
        MyTable = "T150_B単位出荷I集計"
        Dgv表示1(MyDgv, MySQL, MyTable)
    End Sub
#End Region

#Region "Sub EIQ加工データ表示"
    ''' <summary>
    ''' Shows one of four intermediate tables in EIQ加工データ確認Dgv according to the selected radio
    ''' button, after checking that all four exist.
    ''' </summary>
    Private Sub EIQ加工データ表示()
        ' OK drops to 0 if any one of the four tables is missing, and then no table is shown at
        ' all.
        Dim OK = 1
        If Table有無("T000_出荷データ") = False Then OK = 0
        If Table有無("T180_EIQランク") = False Then OK = 0
        If Table有無("T110_区分換算") = False Then OK = 0
        If Table有無("T200") = False Then OK = 0
        If OK = 0 Then
            MsgBox("出荷加工データを表示するために必要なテーブルが有りません " &
                   vbCrLf & vbCrLf &
                   "「Rennevik_2出荷データ加工」ボタンクリックして必要なテーブル作成して下さい")
            Exit Sub
        End If
        加工データ説明Tb.Text = ""
        ' Both captions are cleared first so a T200 note does not linger after another table is
        ' chosen; only the T200 branch sets T200説明L.
        T200説明L.Text = ""
        ' The four checks are independent Ifs; if more than one button were checked, each would
        ' reload the same grid and the last would remain.
        If T000_出荷データRb.Checked = True Then
            テーブル名1Tb.Text = "T000_出荷データ"
            テーブル名1Tb.BackColor = Color.Pink
            MySQL = "Select T000_出荷データ.* FROM T000_出荷データ;"
            Dgv表示(EIQ加工データ確認Dgv, MySQL)
            加工データ説明Tb.Text = "「T000_出荷データ」は出荷データ(Excel)をAccessに読込んだデータ"
            Refresh()
        End If
        If T180_EIQランクRb.Checked = True Then
            テーブル名1Tb.Text = "T180_EIQランク"
            テーブル名1Tb.BackColor = Color.GreenYellow
            MySQL = "Select T180_EIQランク.* FROM T180_EIQランク;"
            Dgv表示(EIQ加工データ確認Dgv, MySQL)
            加工データ説明Tb.Text = "「T180_EIQランク」は出荷データをラック付けしたデータ、「T200_EIQ加工データ」に組込まれる"
            Refresh()
        End If
        If T110_区分換算Rb.Checked = True Then
            テーブル名1Tb.Text = "T110_区分換算"
            テーブル名1Tb.BackColor = Color.LightCyan
            MySQL = "Select T110_区分換算.* FROM T110_区分換算;"
            Dgv表示(EIQ加工データ確認Dgv, MySQL)
            加工データ説明Tb.Text = "「T110_区分換算」は出荷データから各換算を計算、「T200_EIQ加工データ」に組込まれる"
            Refresh()
        End If
        If T200_EIQ加工データRb.Checked = True Then
            テーブル名1Tb.Text = "T200"
            テーブル名1Tb.BackColor = Color.Orange
            MySQL = "SELECT T200.* FROM T200;"
            Dgv表示(EIQ加工データ確認Dgv, MySQL)
            加工データ説明Tb.Text = "｢T200_EIQ加工データ｣ はSQL文字短縮のために、テーブル名を「T200」とする"
            T200説明L.Text = "「T200」は、Tera計算1_出荷データ分析・Tera計算2_配送センター規模計算に使用"
            T200説明L.BackColor = Color.Yellow
            Refresh()
        End If
    End Sub
#End Region

#Region "Sub T200Table作成"
    '   元table:T100_Data, 追加table:T110_区分換算, 追加table:T180_EIQランク→新Table:T200 (加工CSVファイル)
    Public Sub T200Table作成()
        ' T100_Data is the left side of both LEFT JOINs on 行連番, so every T100_Data line reaches
        ' T200, and lines without a T110 or T180 match carry nulls in those columns. SELECT ...
        ' INTO creates T200, so it must not already exist.
        Dim My_SqlcommandI As New List(Of String) From {
            "Select T100_Data.*, T110_区分換算.[ダミー], T110_区分換算.出荷単位, T110_区分換算.C行, " &
            "T110_区分換算.Cバ, T110_区分換算.Cケ, T110_区分換算.CPL, T110_区分換算.C容, T110_区分換算.C重, " &
            "T110_区分換算.B行, T110_区分換算.Bバ, T110_区分換算.Bケ, T110_区分換算.BPL, T110_区分換算.B容, " &
            "T110_区分換算.B重, T110_区分換算.G行, T110_区分換算.Gバ, T110_区分換算.Gケ, T110_区分換算.GPL, " &
            "T110_区分換算.G容, T110_区分換算.G重, T180_EIQランク.CE順位, T180_EIQランク.CEランク, " &
            "T180_EIQランク.CI順位, T180_EIQランク.CIランク, T180_EIQランク.BE順位, T180_EIQランク.BEランク, " &
            "T180_EIQランク.BI順位, T180_EIQランク.BIランク INTO T200 FROM (T100_Data LEFT JOIN " &
            "T110_区分換算 On T100_Data.行連番 = T110_区分換算.行連番) LEFT JOIN T180_EIQランク " &
            "On T100_Data.行連番 = T180_EIQランク.行連番;"}

        Sqlcommands_Add(My_SqlcommandI)

    End Sub
#End Region

#Region "Sub T180_EIQランク_テーブル作成"
    Public Sub T180_EIQランク_テーブル作成()
        ' 行連番 ties each rank row to a T100_Data line; each of the four pairs (case or piece, by
        ' destination or by item) holds a position and a rank text.
        Dim My_SqlcommandI As New List(Of String) From {
            "CREATE TABLE T180_EIQランク(行連番 INT,出荷先 TEXT(20),アイテム TEXT(20)," &
            "CE順位 INT,CEランク TEXT(10),CI順位 INT,CIランク TEXT(10)," &
            "BE順位 INT,BEランク TEXT(10),BI順位 INT,BIランク TEXT(10));"}
        Sqlcommands_Add(My_SqlcommandI)
    End Sub
#End Region

#Region "Sub T180_EIQランク組込"
    ''' <summary>
    ''' Each UPDATE joins T110 by 行連番 to test whether the line has case (C行&gt;0) or piece (B行&gt;0)
    ''' lines, and the T150 table by 出荷先 or アイテム; lines failing the test keep null ranks.
    ''' </summary>
    Private Sub T180_EIQランク組込()
        ' Rows are rebuilt from scratch: all are deleted, one is inserted per T100_Data line, then
        ' the four UPDATEs fill the pairs. Rank text is ランクキー, then E_ or I_, then the trimmed
        ' rank; e.g. ランクキー X with rank "A2 " gives "XE_A2".
        Dim My_SqlcommandI As New List(Of String) From {
            "DELETE From T180_EIQランク",   'アイテム入力
            "INSERT INTO T180_EIQランク ( 行連番, 出荷先, アイテム ) Select T100_Data.行連番, " &
            "T100_Data.出荷先, T100_Data.[アイテム] FROM T100_Data;",
            "UPDATE (T180_EIQランク LEFT JOIN T110_区分換算 On T180_EIQランク.行連番 = T110_区分換算.行連番) " &
            "LEFT JOIN T150_C単位出荷E集計 On T180_EIQランク.出荷先 = T150_C単位出荷E集計.出荷先 " &
            "    Set T180_EIQランク.CE順位 = [T150_C単位出荷E集計]![順位], " &
            "T180_EIQランク.CEランク = ランクキー & ""E_"" & RTrim([T150_C単位出荷E集計]![ランク]) " &
            "WHERE (((T110_区分換算.C行)>0));",
            "UPDATE (T180_EIQランク LEFT JOIN T110_区分換算 On T180_EIQランク.行連番 = T110_区分換算.行連番) " &
            "LEFT JOIN T150_C単位出荷I集計 On T180_EIQランク.アイテム = T150_C単位出荷I集計.アイテム " &
            "Set T180_EIQランク.CI順位 = [T150_C単位出荷I集計]![順位], " &
            "T180_EIQランク.CIランク = ランクキー & ""I_"" & RTrim([T150_C単位出荷I集計]![ランク]) " &
            "WHERE (((T110_区分換算.C行)>0));",
            "UPDATE (T180_EIQランク LEFT JOIN T110_区分換算 On T180_EIQランク.行連番 = T110_区分換算.行連番) " &
            "LEFT JOIN T150_B単位出荷E集計 On T180_EIQランク.出荷先 = T150_B単位出荷E集計.出荷先 " &
            "    Set T180_EIQランク.BE順位 = [T150_B単位出荷E集計]![順位], " &
            "T180_EIQランク.BEランク = ランクキー & ""E_"" & RTrim([T150_B単位出荷E集計]![ランク]) " &
            "WHERE (((T110_区分換算.B行)>0));",
            "UPDATE (T180_EIQランク LEFT JOIN T110_区分換算 On T180_EIQランク.行連番 = T110_区分換算.行連番) " &
            "LEFT JOIN T150_B単位出荷I集計 On T180_EIQランク.アイテム = T150_B単位出荷I集計.アイテム " &
            "Set T180_EIQランク.BI順位 = [T150_B単位出荷I集計]![順位], " &
            "T180_EIQランク.BIランク = ランクキー & ""I_"" & RTrim([T150_B単位出荷I集計]![ランク]) " &
            "WHERE (((T110_区分換算.B行)>0));"}
        Sqlcommands_Add(My_SqlcommandI)
    End Sub
#End Region

#Region "Sub ランク作成"
    ''' <summary>
    ''' Builds one ranking table, Mytable1, keyed by the column named in IE. IE, ランクキー and Mytable1
    ''' are concatenated straight into the SQL, so they must be valid column and table names.
    ''' </summary>
    Private Sub ランク作成(出荷方法 As String, Mytable1 As Object, IE As String, ランク記号 As String, ランクキー As String)
        Dim My_SqlcommandI As New List(Of String)
        ' ランクキー appears twice: quoted as a literal stored in column ランクキー and listed in GROUP BY,
        ' and in brackets as the T110 column summed into キー. Rows are written largest キー first.
        My_SqlcommandI.Add("SELECT  T100_Data." & IE & ", """ & ランクキー & """ AS ランクキー, " &
                           "Sum([T110_区分換算]![" & ランクキー & "]) AS キー INTO " & Mytable1 &
                           " FROM  T100_Data LEFT JOIN T110_区分換算  ON T100_Data.行連番 = " &
                           "T110_区分換算.行連番 GROUP BY  T100_Data." & IE & ", """ & ランクキー & """  ORDER BY " &
                           "Sum([T110_区分換算]![" & ランクキー & "]) DESC;")

        ' Adding a COUNTER column numbers the rows already in the table; the running total below
        ' treats 順位 as the descending order of キー, so 順位 1 is the largest total.
        My_SqlcommandI.Add("ALTER TABLE " & Mytable1 & " ADD COLUMN 順位 COUNTER")

        My_SqlcommandI.Add("ALTER Table " & Mytable1 & " Add 累計 FLOAT")
        ' For each row DSum adds キー over all rows whose 順位 is at most its own; e.g. キー 50, 30, 20
        ' at 順位 1, 2, 3 give 累計 50, 80, 100.
        My_SqlcommandI.Add("UPDATE " & Mytable1 & " Set " & Mytable1 & ".累計 = DSum(""キー"",""" &
                              Mytable1 & """,""順位<="" & [順位])*1;")

        My_SqlcommandI.Add("ALTER Table " & Mytable1 & " Add 累計比 FLOAT")
        ' The grand total is the largest 累計, held in the one-row scratch table T001 so the UPDATE
        ' can divide by it through a cross join; in the example 累計比 becomes 0.5, 0.8, 1.0.
        My_SqlcommandI.Add("Select Max(" & Mytable1 & ".累計) As 累計の最大 INTO T001 FROM " & Mytable1 & ";")
        My_SqlcommandI.Add("UPDATE " & Mytable1 & ", T001 Set " & Mytable1 &
                            ".累計比 = [" & Mytable1 & "]![累計]/[T001]![累計の最大];")
        My_SqlcommandI.Add("Drop table T001")

        ' ランクA1 onward are percent strings turned into cumulative bounds, each share added to the
        ' previous bound; e.g. 50, 30, 10, 5 give A1 0.5, A2 0.8, B 0.9, C 0.95. Double.Parse
        ' throws on text that is not a number.
        Dim A1 = Double.Parse(ランクA1) / 100
        Dim A2 = Double.Parse(ランクA2) / 100 + A1
        Dim B = Double.Parse(ランクB) / 100 + A2
        Dim C = Double.Parse(ランクC) / 100 + B
        Dim D = Double.Parse(ランクD) / 100 + C

        My_SqlcommandI.Add("ALTER Table " & Mytable1 & " Add ランク TEXT(10)")
        TextBox2.Text = "ALTER Table " & Mytable1 & " Add ランク TEXT(10)"

        ' The nested IIf picks the first band whose bound the row's 累計比 does not exceed, and
        ' anything above C becomes D; in the example 0.5 is A1, 0.8 is A2 and 1.0 is D.
        My_SqlcommandI.Add("UPDATE " & Mytable1 & " Set " & Mytable1 &
                            ".[ランク] = IIf([" & Mytable1 &
                            "]![累計比]<=" & A1 & ",""A1""," &
                            "IIf([" & Mytable1 & "]![累計比]<=" & A2 & ",""A2""," &
                            "IIf([" & Mytable1 & "]![累計比]<=" & B & ",""B""," &
                            "IIf([" & Mytable1 & "]![累計比]<=" & C & ",""C""," &
                            """D""))));")

        Sqlcommands_Add(My_SqlcommandI)

    End Sub
#End Region

#Region "Sub 配送センター規模計算データ作成"
    ''' <summary>
    ''' Runs the two steps in order, updating 進行状況2Tb before each; Refresh follows each caption
    ''' change so it is painted before the next step starts.
    ''' </summary>
    Private Sub 配送センター規模計算データ作成()
        進行状況2Tb.Text = "70% 全出荷GPLランク作成"
        進行状況2Tb.BackColor = Color.Yellow
        Refresh()
        全出荷GPLランク作成()
        進行状況2Tb.Text = "T200列追加"
        進行状況2Tb.BackColor = Color.LightCyan
        Refresh()
        T200列追加()
        進行状況2Tb.Text = "処理終了"
        進行状況2Tb.BackColor = Color.LavenderBlush
        Refresh()
    End Sub
#End Region

#Region "Sub 全出荷GPLランク作成"
    ''' <summary>
    ''' Ranks all shipments by the GPL column twice through ランク作成2, once by destination into
    ''' T160_全出荷E集計 and once by item into T160_全出荷I集計, with arguments shaped like those ランク作成 takes.
    ''' </summary>
    Private Sub 全出荷GPLランク作成()
        進行状況1Tb.Text = "80% データ加工を開始"
        進行状況1Tb.BackColor = Color.Yellow
        Refresh()
        'GPLランク作成　(出荷開始日T100列に) ,
        My_DATA読込()
        DEL_table("T160*")
        Dim ランクキー As String
        Dim 出荷先IE As String
        Dim Mytable As Object
        ランクキー = "GPL"
        出荷先IE = "出荷先"
        Mytable = "T160_全出荷E集計"

        ランク記号 = 全出荷ランクキー & "E"
        ランク作成2("全出荷", Mytable, 出荷先IE, ランク記号, ランクキー)

        出荷先IE = "アイテム"
        Mytable = "T160_全出荷I集計"

        ランク記号 = 全出荷ランクキー & "I"
        ランク作成2("全出荷", Mytable, 出荷先IE, ランク記号, ランクキー)
        進行状況1Tb.Text = "基礎データ加工完了"
        進行状況1Tb.BackColor = Color.PaleTurquoise
        Refresh()
    End Sub
#End Region

End Class
