Partial Public Class Tera計算参考_EIQFrom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the first of two steps; T機器設備修正 must run after it, because nothing here fills in
    ''' missing equipment or produces T機器設備 itself.
    ''' </summary>
    Private Sub T機器設備作成()
        ' Clears earlier QS0 views and the old T機器設備 tables first, so the CREATE VIEW and SELECT
        ' INTO statements below do not fail on names that already exist.
        DEL_Query("QS0*")
        DEL_table("T機器設備*")

        Dim SQList As New List(Of String)
        ' Each view adds one equipment column with a LEFT JOIN, so every source row is kept and an
        ' unmatched rank pair gives Null. If a lookup table holds two rows for one E/I pair, the
        ' row is duplicated at that step and in every step after it.
        SQList.Add("create view QS01 As SELECT T800_条件抽出_EIQ加工データ.行連番, " & _
                                        "T800_条件抽出_EIQ加工データ.CケEランク, " & _
                                        "T800_条件抽出_EIQ加工データ.CケIランク, " & _
                                        "T800_条件抽出_EIQ加工データ.B行Eランク, " & _
                                        "T800_条件抽出_EIQ加工データ.B行Iランク, " & _
                                        "Tケース出荷保管設備.[ケース出荷保管設備] " & _
                                        "FROM T800_条件抽出_EIQ加工データ LEFT JOIN Tケース出荷保管設備 ON (T800_条件抽出_EIQ加工データ.CケIランク = Tケース出荷保管設備.Iランク) AND (T800_条件抽出_EIQ加工データ.CケEランク = Tケース出荷保管設備.Eランク);")
        ' Case shipping equipment is matched on the case rank pair (CケIランク, CケEランク), the same keys
        ' QS01 used for case storage equipment.
        SQList.Add("create view QS02 As SELECT QS01.*, " & _
                                        "Tケース出荷出荷設備.[ケース出荷出荷設備] " & _
                                        "FROM QS01 LEFT JOIN Tケース出荷出荷設備 ON (QS01.CケIランク = Tケース出荷出荷設備.Iランク) AND (QS01.CケEランク = Tケース出荷出荷設備.Eランク);")
        ' Bara equipment switches to the B-row rank pair (B行Iランク, B行Eランク), so a row's case and
        ' bara equipment can come from different ranks.
        SQList.Add("create view QS03 As SELECT QS02.*, " & _
                                        "Tバラ出荷保管設備.[バラ出荷保管設備] " & _
                                        "FROM QS02 LEFT JOIN Tバラ出荷保管設備 ON (QS02.B行Iランク = Tバラ出荷保管設備.Iランク) AND (QS02.B行Eランク = Tバラ出荷保管設備.Eランク);")
        SQList.Add("create view QS04 As SELECT QS03.*, " & _
                                        "Tバラ出荷出荷設備.[バラ出荷出荷設備] " & _
                                        "FROM QS03 LEFT JOIN Tバラ出荷出荷設備 ON (QS03.B行Iランク = Tバラ出荷出荷設備.Iランク) AND (QS03.B行Eランク = Tバラ出荷出荷設備.Eランク);")
        ' Joins QS04 back to the source on 行連番 to pick up the item, the destination and the twelve
        ' quantity columns, and materialises the result as T機器設備1. A 行連番 that repeats in the
        ' source would multiply rows here.
        SQList.Add("SELECT QS04.*, T800_条件抽出_EIQ加工データ.[アイテム], " & _
                                        "T800_条件抽出_EIQ加工データ.出荷先, " & _
                                        "T800_条件抽出_EIQ加工データ.[ケース出荷の行数], " & _
                                        "T800_条件抽出_EIQ加工データ.[ケース出荷のバラ換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[ケース出荷のケース数], " & _
                                        "T800_条件抽出_EIQ加工データ.[ケース出荷のPL換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[ケース出荷の容積換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[ケース出荷の重量換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[バラ出荷の行数], " & _
                                        "T800_条件抽出_EIQ加工データ.[バラ出荷のバラ数], " & _
                                        "T800_条件抽出_EIQ加工データ.[バラ出荷のケース換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[バラ出荷のPL換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[バラ出荷の容積換算], " & _
                                        "T800_条件抽出_EIQ加工データ.[バラ出荷の重量換算] " & _
                                        "INTO T機器設備1 " & _
                                        "FROM QS04 LEFT JOIN T800_条件抽出_EIQ加工データ ON QS04.行連番 = T800_条件抽出_EIQ加工データ.行連番;")
        ' The statements run in list order, so each view is created before the next view that
        ' reads it.
        Call Sqlcommands_Add(SQList)
    End Sub
    ''' <summary>
    ''' Turns T機器設備1 into T機器設備, the table that the display and all three aggregations read.
    ''' </summary>
    Private Sub T機器設備修正()
        Dim SQList As New List(Of String)
        ' Each of the four equipment columns becomes "無し" when it is Null. Rows with no matching
        ' equipment then form a named group in the GROUP BY queries instead of a Null group.
        SQList.Add("SELECT T機器設備1.行連番, " & _
                   "T機器設備1.CケEランク, " & _
                   "T機器設備1.CケIランク, " & _
                   "T機器設備1.B行Eランク, " & _
                   "T機器設備1.B行Iランク, " & _
                   "IIf([T機器設備1]![ケース出荷保管設備] Is Not Null,[T機器設備1]![ケース出荷保管設備],""無し"") AS ケース出荷保管設備, " & _
                   "IIf([T機器設備1]![ケース出荷出荷設備] Is Not Null,[T機器設備1]![ケース出荷出荷設備],""無し"") AS ケース出荷出荷設備, " & _
                   "IIf([T機器設備1]![バラ出荷保管設備] Is Not Null,[T機器設備1]![バラ出荷保管設備],""無し"") AS バラ出荷保管設備, " & _
                   "IIf([T機器設備1]![バラ出荷出荷設備] Is Not Null,[T機器設備1]![バラ出荷出荷設備],""無し"") AS バラ出荷出荷設備, " & _
                   "T機器設備1.[アイテム], " & _
                   "T機器設備1.出荷先, " & _
                   "T機器設備1.[ケース出荷の行数], " & _
                   "T機器設備1.[ケース出荷のバラ換算], " & _
                   "T機器設備1.[ケース出荷のケース数], " & _
                   "T機器設備1.[ケース出荷のPL換算], " & _
                   "T機器設備1.[ケース出荷の容積換算], " & _
                   "T機器設備1.[ケース出荷の重量換算], " & _
                   "T機器設備1.[バラ出荷の行数], " & _
                   "T機器設備1.[バラ出荷のバラ数], " & _
                   "T機器設備1.[バラ出荷のケース換算], " & _
                   "T機器設備1.[バラ出荷のPL換算], " & _
                   "T機器設備1.[バラ出荷の容積換算], " & _
                   "T機器設備1.[バラ出荷の重量換算] INTO T機器設備 " & _
                   "FROM T機器設備1;")
        Call Sqlcommands_Add(SQList)
        ' The intermediate table is dropped only after the SELECT INTO above has been queued
        ' through Sqlcommands_Add.
        DEL_table("T機器設備1*")
    End Sub
    Private Sub 保管荷役設備区分A作成()
        Dim SQList As New List(Of String)
        SQList.Add("create view QS01 ")
        SQList.Add("create view QS02 As ")
        SQList.Add("create view QS03 As ")
        SQList.Add("create view QS04 As ")
        SQList.Add("")
        Call Sqlcommands_Add(SQList)
    End Sub

    Private Sub T機器設備表示Bt_Click(sender As Object, e As EventArgs) Handles T機器設備表示Bt.Click
        Call T機器設備作成Dgv表示()
    End Sub

    Private Sub T機器設備集計Bt_Click(sender As Object, e As EventArgs) Handles T機器設備集計Bt.Click

        ' The three checks are independent Ifs, so nothing is aggregated when no option is
        ' checked.
        If ケースRb.Checked = True Then Call T機器設備集計ケース()
        If バラRb.Checked = True Then Call T機器設備集計バラ()
        If ケースバラRb.Checked = True Then Call T機器設備集計ケースバラ()
    End Sub
    Private Sub T機器設備作成Dgv表示()
        ' Reads T機器設備 as it stands, so it shows only what the last 作成 and 修正 run produced.
        MySQL = "SELECT T機器設備.* FROM T機器設備;"
        Call DGV高速表示(T機器設備Dgv, MySQL, "T機器設備")
        Call Dgv整形(T機器設備Dgv)
    End Sub

    ''' <summary>
    ''' Rolls up case shipments in two directions and joins them by the (storage equipment, shipping
    ''' equipment) pair: quantities and destination counts in QS01 and QS02, and item counts in QS03
    ''' and QS04.
    ''' </summary>
    Private Sub T機器設備集計ケース()
        ' Drops the previous QS0 views, which the other aggregations and T機器設備作成 also use, before
        ' redefining them.
        DEL_Query("QS0*")
        Dim SQList As New List(Of String)
        ' Gives one row per equipment pair and destination, and drops groups whose case line total
        ' is 0. For example, destination A with rows of 2, 0 and 1 lines under pair (X, Y) gives
        ' one row with 3 lines, while destination B with only 0 lines is dropped.
        SQList.Add("create view QS01 As " & _
                    "SELECT T機器設備.[ケース出荷保管設備], " & _
                    "T機器設備.[ケース出荷出荷設備], " & _
                    "T機器設備.出荷先, Sum(T機器設備.[ケース出荷の行数]) " & _
                    "AS ケース出荷の行数の合計, " & _
                    "Sum(T機器設備.[ケース出荷のバラ換算]) " & _
                    "AS ケース出荷のバラ換算の合計, " & _
                    "Sum(T機器設備.[ケース出荷のケース数]) " & _
                    "AS ケース出荷のケース数の合計, " & _
                    "Sum(T機器設備.[ケース出荷のPL換算]) " & _
                    "AS ケース出荷のPL換算の合計, " & _
                    "Sum(T機器設備.[ケース出荷の容積換算]) " & _
                    "AS ケース出荷の容積換算の合計, " & _
                    "Sum(T機器設備.[ケース出荷の重量換算]) " & _
                    "AS ケース出荷の重量換算の合計 " & _
                    "FROM T機器設備 GROUP BY T機器設備.[ケース出荷保管設備], T機器設備.[ケース出荷出荷設備], T機器設備.出荷先 " & _
                    "HAVING " & _
                    "(((Sum(T機器設備.[ケース出荷の行数]))>0));")
        ' QS01 holds one row per destination, so Count(出荷先) here is the number of destinations
        ' with case lines for the pair. In the example, pair (X, Y) gets 出荷先数 = 1 and 行数 = 3.
        SQList.Add("create view QS02 As " & _
                    "SELECT QS01.[ケース出荷保管設備], " & _
                    "QS01.[ケース出荷出荷設備], " & _
                    "Count(QS01.出荷先) " & _
                    "AS 出荷先数, " & _
                    "Sum(QS01.[ケース出荷の行数の合計]) " & _
                    "AS 行数, " & _
                    "Sum(QS01.[ケース出荷のバラ換算の合計]) " & _
                    "AS バラ数, " & _
                    "Sum(QS01.[ケース出荷のケース数の合計]) " & _
                    "AS ケース換算, " & _
                    "Sum(QS01.[ケース出荷のPL換算の合計]) " & _
                    "AS PL換算, " & _
                    "Sum(QS01.[ケース出荷の容積換算の合計]) " & _
                    "AS 容積換算, " & _
                    "Sum(QS01.[ケース出荷の重量換算の合計]) " & _
                    "AS 重量換算 " & _
                    "FROM QS01 GROUP BY QS01.[ケース出荷保管設備], QS01.[ケース出荷出荷設備];")
        ' Grouping by item under the same HAVING gives one row per item with case lines in each
        ' pair, so QS04's Count is a distinct item count.
        SQList.Add("create view QS03 As " & _
                    "SELECT T機器設備.[ケース出荷保管設備], " & _
                    "T機器設備.[ケース出荷出荷設備], " & _
                    "T機器設備.[アイテム] " & _
                    "FROM T機器設備 GROUP BY " & _
                    "T機器設備.[ケース出荷保管設備], " & _
                    "T機器設備.[ケース出荷出荷設備], " & _
                    "T機器設備.[アイテム] HAVING " & _
                    "(((Sum(T機器設備.[ケース出荷の行数]))>0));")
        SQList.Add("create view QS04 As " & _
                    "SELECT QS03.[ケース出荷保管設備], " & _
                    "QS03.[ケース出荷出荷設備], " & _
                    "Count(QS03.[アイテム]) " & _
                    "AS アイテム数 " & _
                    "FROM QS03 " & _
                    "GROUP BY QS03.[ケース出荷保管設備], QS03.[ケース出荷出荷設備];")
        ' The RIGHT JOIN keeps every pair from QS02. アイテム数 is Null only if QS04 has no row for
        ' that pair.
        SQList.Add("create view QS05 As " & _
                    "SELECT QS02.[ケース出荷保管設備], " & _
                    "QS02.[ケース出荷出荷設備], " & _
                    "QS02.出荷先数, QS04.[アイテム数], " & _
                    "QS02.行数, QS02.[バラ数], " & _
                    "QS02.[ケース換算], QS02.PL換算, " & _
                    "QS02.容積換算, QS02.重量換算 " & _
                    "FROM QS04 RIGHT JOIN QS02 ON " & _
                    "(QS04.[ケース出荷出荷設備] = QS02.[ケース出荷出荷設備]) " & _
                    "AND (QS04.[ケース出荷保管設備] = QS02.[ケース出荷保管設備]);")
        Call Sqlcommands_Add(SQList)

        ' Shows the final view in the aggregate grid, which the other two aggregations also fill.
        MySQL = "Select QS05.* From QS05;"
        Call DGV高速表示(T機器設備集計Dgv, MySQL, "T機器設備")
        Call Dgv整形(T機器設備集計Dgv)
    End Sub

    ''' <summary>
    ''' Follows the case rollup in shape, but reads the bara columns and bara equipment.
    ''' </summary>
    Private Sub T機器設備集計バラ()
        DEL_Query("QS0*")
        Dim SQList As New List(Of String)
        ' A destination is kept only when its summed bara piece count (バラ数) is above 0. The case
        ' version filters on line count (行数) instead.
        SQList.Add("create view QS01 As " & _
                    "SELECT T機器設備.[バラ出荷保管設備], " & _
                    "T機器設備.[バラ出荷出荷設備], " & _
                    "T機器設備.出荷先, Sum(T機器設備.[バラ出荷の行数]) AS バラ出荷の行数の合計, " & _
                    "Sum(T機器設備.[バラ出荷のバラ数]) AS バラ出荷のバラ数の合計, " & _
                    "Sum(T機器設備.[バラ出荷のケース換算]) AS バラ出荷のケース換算の合計, " & _
                    "Sum(T機器設備.[バラ出荷のPL換算]) AS バラ出荷のPL換算の合計, " & _
                    "Sum(T機器設備.[バラ出荷の容積換算]) AS バラ出荷の容積換算の合計, " & _
                    "Sum(T機器設備.[バラ出荷の重量換算]) AS バラ出荷の重量換算の合計 " & _
                    "FROM T機器設備 GROUP BY T機器設備.[バラ出荷保管設備], T機器設備.[バラ出荷出荷設備], T機器設備.出荷先 " & _
                    "HAVING (((Sum(T機器設備.[バラ出荷のバラ数]))>0));")
        SQList.Add("create view QS02 As " & _
                    "SELECT QS01.[バラ出荷保管設備], " & _
                    "QS01.[バラ出荷出荷設備], " & _
                    "Count(QS01.出荷先) AS 出荷先数, " & _
                    "Sum(QS01.[バラ出荷の行数の合計]) AS 行数, " & _
                    "Sum(QS01.[バラ出荷のバラ数の合計]) AS バラ数, Sum(QS01.[バラ出荷のケース換算の合計]) AS ケース換算, " & _
                    "Sum(QS01.[バラ出荷のPL換算の合計]) AS PL換算, " & _
                    "Sum(QS01.[バラ出荷の容積換算の合計]) AS 容積換算, " & _
                    "Sum(QS01.[バラ出荷の重量換算の合計]) AS 重量換算 " & _
                    "FROM QS01 " & _
                    "GROUP BY QS01.[バラ出荷保管設備], QS01.[バラ出荷出荷設備];")

        ' Uses the same バラ数 > 0 rule as QS01, so the item count and the destination count apply
        ' one filter.
        SQList.Add("create view QS03 As " & _
                    "SELECT T機器設備.[バラ出荷保管設備], " & _
                    "T機器設備.[バラ出荷出荷設備], " & _
                    "T機器設備.[アイテム] " & _
                    "FROM T機器設備 GROUP BY T機器設備.[バラ出荷保管設備], T機器設備.[バラ出荷出荷設備], T機器設備.[アイテム] " & _
                    "HAVING (((Sum(T機器設備.[バラ出荷のバラ数]))>0));")

        SQList.Add("create view QS04 As " & _
                    "SELECT QS03.[バラ出荷保管設備], " & _
                    "QS03.[バラ出荷出荷設備], " & _
                    "Count(QS03.[アイテム]) AS アイテム数 " & _
                    "FROM QS03 " & _
                    "GROUP BY QS03.[バラ出荷保管設備], QS03.[バラ出荷出荷設備];")

        ' Uses a LEFT JOIN from QS02, which keeps every pair just as the case version's RIGHT JOIN
        ' does.
        SQList.Add("create view QS05 As " & _
                   "SELECT QS02.[バラ出荷保管設備], " & _
                   "QS02.[バラ出荷出荷設備], " & _
                   "QS02.出荷先数, QS04.[アイテム数], " & _
                   "QS02.行数, QS02.[バラ数], " & _
                   "QS02.[ケース換算], QS02.PL換算, " & _
                   "QS02.容積換算, QS02.重量換算 " & _
                   "FROM QS02 LEFT JOIN QS04 ON " & _
                   "(QS02.[バラ出荷出荷設備] = QS04.[バラ出荷出荷設備]) " & _
                   "AND (QS02.[バラ出荷保管設備] = QS04.[バラ出荷保管設備]);")
        Call Sqlcommands_Add(SQList)

        MySQL = "Select QS05.* From QS05;"
        Call DGV高速表示(T機器設備集計Dgv, MySQL, "T機器設備")
        Call Dgv整形(T機器設備集計Dgv)
    End Sub


    ''' <summary>
    ''' ケースとバラを合わせて設備の対ごとに集計する: QS01 と QS03 はケースの列とバラの列を縦に並べ (それぞれケース・バラと
    ''' 同じ条件)、設備の対は 保管設備・出荷設備 の名前にそろえる。QS02、QS04、QS05 はケース・バラと同じ形。
    ''' </summary>
    Private Sub T機器設備集計ケースバラ()
        DEL_Query("QS0*")
        Dim SQList As New List(Of String)
        ' UNION ALL takes its column names from the first SELECT. A destination that has both case
        ' and bara shipments under the same pair appears twice here, so QS02's 出荷先数 counts it
        ' twice. Likewise, QS04's アイテム数 counts an item twice when it appears in both halves of
        ' QS03.
        SQList.Add("create view QS01 As " & _
                    "SELECT T機器設備.[ケース出荷保管設備] AS 保管設備, " & _
                    "T機器設備.[ケース出荷出荷設備] AS 出荷設備, " & _
                    "T機器設備.出荷先, Sum(T機器設備.[ケース出荷の行数]) AS 行数の合計, " & _
                    "Sum(T機器設備.[ケース出荷のバラ換算]) AS バラ数の合計, " & _
                    "Sum(T機器設備.[ケース出荷のケース数]) AS ケース換算の合計, " & _
                    "Sum(T機器設備.[ケース出荷のPL換算]) AS PL換算の合計, " & _
                    "Sum(T機器設備.[ケース出荷の容積換算]) AS 容積換算の合計, " & _
                    "Sum(T機器設備.[ケース出荷の重量換算]) AS 重量換算の合計 " & _
                    "FROM T機器設備 GROUP BY T機器設備.[ケース出荷保管設備], T機器設備.[ケース出荷出荷設備], T機器設備.出荷先 " & _
                    "HAVING (((Sum(T機器設備.[ケース出荷の行数]))>0)) " & _
                    "UNION ALL " & _
                    "SELECT T機器設備.[バラ出荷保管設備], " & _
                    "T機器設備.[バラ出荷出荷設備], " & _
                    "T機器設備.出荷先, Sum(T機器設備.[バラ出荷の行数]), " & _
                    "Sum(T機器設備.[バラ出荷のバラ数]), " & _
                    "Sum(T機器設備.[バラ出荷のケース換算]), " & _
                    "Sum(T機器設備.[バラ出荷のPL換算]), " & _
                    "Sum(T機器設備.[バラ出荷の容積換算]), " & _
                    "Sum(T機器設備.[バラ出荷の重量換算]) " & _
                    "FROM T機器設備 GROUP BY T機器設備.[バラ出荷保管設備], T機器設備.[バラ出荷出荷設備], T機器設備.出荷先 " & _
                    "HAVING (((Sum(T機器設備.[バラ出荷のバラ数]))>0));")
        ' Sums the case and bara figures together for each pair, so バラ数 adds case pieces converted
        ' to bara to actual bara pieces.
        SQList.Add("create view QS02 As " & _
                    "SELECT QS01.保管設備, " & _
                    "QS01.出荷設備, " & _
                    "Count(QS01.出荷先) AS 出荷先数, " & _
                    "Sum(QS01.[行数の合計]) AS 行数, " & _
                    "Sum(QS01.[バラ数の合計]) AS バラ数, Sum(QS01.[ケース換算の合計]) AS ケース換算, " & _
                    "Sum(QS01.[PL換算の合計]) AS PL換算, " & _
                    "Sum(QS01.[容積換算の合計]) AS 容積換算, " & _
                    "Sum(QS01.[重量換算の合計]) AS 重量換算 " & _
                    "FROM QS01 " & _
                    "GROUP BY QS01.保管設備, QS01.出荷設備;")
        SQList.Add("create view QS03 As " & _
                    "SELECT T機器設備.[ケース出荷保管設備] AS 保管設備, " & _
                    "T機器設備.[ケース出荷出荷設備] AS 出荷設備, " & _
                    "T機器設備.[アイテム] " & _
                    "FROM T機器設備 GROUP BY T機器設備.[ケース出荷保管設備], T機器設備.[ケース出荷出荷設備], T機器設備.[アイテム] " & _
                    "HAVING (((Sum(T機器設備.[ケース出荷の行数]))>0)) " & _
                    "UNION ALL " & _
                    "SELECT T機器設備.[バラ出荷保管設備], " & _
                    "T機器設備.[バラ出荷出荷設備], " & _
                    "T機器設備.[アイテム] " & _
                    "FROM T機器設備 GROUP BY T機器設備.[バラ出荷保管設備], T機器設備.[バラ出荷出荷設備], T機器設備.[アイテム] " & _
                    "HAVING (((Sum(T機器設備.[バラ出荷のバラ数]))>0));")
        SQList.Add("create view QS04 As " & _
                    "SELECT QS03.保管設備, " & _
                    "QS03.出荷設備, " & _
                    "Count(QS03.[アイテム]) AS アイテム数 " & _
                    "FROM QS03 " & _
                    "GROUP BY QS03.保管設備, QS03.出荷設備;")
        ' Case equipment and bara equipment that share a name fall into one pair here, because
        ' both were renamed to 保管設備 and 出荷設備.
        SQList.Add("create view QS05 As " & _
                   "SELECT QS02.保管設備, " & _
                   "QS02.出荷設備, " & _
                   "QS02.出荷先数, QS04.[アイテム数], " & _
                   "QS02.行数, QS02.[バラ数], " & _
                   "QS02.[ケース換算], QS02.PL換算, " & _
                   "QS02.容積換算, QS02.重量換算 " & _
                   "FROM QS02 LEFT JOIN QS04 ON " & _
                   "(QS02.出荷設備 = QS04.出荷設備) " & _
                   "AND (QS02.保管設備 = QS04.保管設備);")
        Call Sqlcommands_Add(SQList)

        MySQL = "Select QS05.* From QS05;"
        Call DGV高速表示(T機器設備集計Dgv, MySQL, "T機器設備")
        Call Dgv整形(T機器設備集計Dgv)
    End Sub

    Private Sub 閉じるBt_Click(sender As Object, e As EventArgs) Handles 閉じるBt.Click
        ' Closes only this form. The QS0 views and T機器設備 are left in place.
        Me.Close()
    End Sub

End Class
