' For one chosen shipping date, this code builds a chain of saved views over TF10_出荷コンテナ物量. The
' views sum volume by destination and E/I rank, turn each destination's volume into container
' counts under three rounding rules, and total them per E rank. The other methods read those views
' into grids and rank text boxes, and finally into pallet figures for the selected container.
' Display methods share the form fields MyTable, MySQL and MyDgv, and use 作業Dgv as a scratch grid.
' Order matters. The QF views must exist before the display methods and Eランク各発送先数 read them. The
' capacity that 指定出荷日容積集計 reads is written by 出荷コンテナ容積EIQDgv表示. コンテナPL積載数計算 reads the total row
' that コンテナ容積計算コンテナ数Dgv表示 fills.
Partial Public Class バラ出荷コンテナ計算F
    Inherits Form

    Private Sub 指定出荷日容積集計()
        ' Quotes in the combo text are doubled so the date stays inside the double-quoted literal
        ' of the QF20 view.
        Dim 指定出荷日 = 出荷日Cb.Text.Replace("""", """""")
        ' This is the text box that 出荷コンテナ容積EIQDgv表示 fills with the selected container's volume.
        ' The text is converted to Double here, so a non-numeric value throws before any view is
        ' created.
        Dim コンテナ可能容積 As Double = Me.出荷コンテナ計算容積Tb.Text
        ' The QF* pattern matches the names of all four views created below, and it is called
        ' before they are created again.
        DEL_Query("QF*")
        Dim List1 As New List(Of String)
        List1.Add("create view QF20_IEランク出荷先別容積集計 As SELECT TF10_出荷コンテナ物量.出荷日, TF10_出荷コンテナ物量.出荷先, TF10_出荷コンテナ物量.B行Eランク, TF10_出荷コンテナ物量.B行Iランク, Sum(TF10_出荷コンテナ物量.行数) AS 回数, Sum(TF10_出荷コンテナ物量.容積換算) AS 容積換算 FROM TF10_出荷コンテナ物量 GROUP BY TF10_出荷コンテナ物量.出荷日, TF10_出荷コンテナ物量.出荷先, TF10_出荷コンテナ物量.B行Eランク, TF10_出荷コンテナ物量.B行Iランク HAVING (((TF10_出荷コンテナ物量.出荷日)=""" & 指定出荷日 & """));")
        List1.Add("create view QF30_IEランク出荷先別容積集計 As SELECT QF20_IEランク出荷先別容積集計.出荷日, QF20_IEランク出荷先別容積集計.B行Eランク, QF20_IEランク出荷先別容積集計.出荷先, Sum(QF20_IEランク出荷先別容積集計.回数) AS 回数, Sum(QF20_IEランク出荷先別容積集計.容積換算) AS 容積換算 FROM QF20_IEランク出荷先別容積集計 GROUP BY QF20_IEランク出荷先別容積集計.出荷日, QF20_IEランク出荷先別容積集計.B行Eランク, QF20_IEランク出荷先別容積集計.出荷先;")
        ' Each destination's volume is divided by the capacity and rounded three ways. With
        ' capacity 1, volume 2.3 gives コンテナ数 2.3, 切り捨て 2, 四捨五入 2 and 切り上げ 3, while volume 2.5
        ' gives 四捨五入 3. Rounding is done per destination before QF50 adds the rows, so every
        ' destination's partly filled container counts in 切り上げ.
        List1.Add("create view QF40_IEランク出荷先別コンテナ数集計 As SELECT QF30_IEランク出荷先別容積集計.出荷日, QF30_IEランク出荷先別容積集計.B行Eランク, QF30_IEランク出荷先別容積集計.出荷先, QF30_IEランク出荷先別容積集計.回数, QF30_IEランク出荷先別容積集計.容積換算, [QF30_IEランク出荷先別容積集計]![容積換算]/" & コンテナ可能容積 & " AS コンテナ数, Int([QF30_IEランク出荷先別容積集計]![容積換算]/" & コンテナ可能容積 & ") AS 切り捨て, Int([QF30_IEランク出荷先別容積集計]![容積換算]/" & コンテナ可能容積 & "+0.5) AS 四捨五入, Int([QF30_IEランク出荷先別容積集計]![容積換算]/" & コンテナ可能容積 & "+0.999) AS 切り上げ FROM QF30_IEランク出荷先別容積集計;")
        ' QF40 has one row per destination and E rank, so Count of 出荷先 here is the number of
        ' destinations for each E rank.
        List1.Add("create view QF50_IEランク出荷先別容積集計 As SELECT QF40_IEランク出荷先別コンテナ数集計.出荷日, QF40_IEランク出荷先別コンテナ数集計.B行Eランク, Count(QF40_IEランク出荷先別コンテナ数集計.出荷先) AS 出荷先数, Sum(QF40_IEランク出荷先別コンテナ数集計.回数) AS 回数, Sum(QF40_IEランク出荷先別コンテナ数集計.容積換算) AS 容積換算, Sum(QF40_IEランク出荷先別コンテナ数集計.[コンテナ数]) AS コンテナ数, Sum(QF40_IEランク出荷先別コンテナ数集計.切り捨て) AS 切り捨て, Sum(QF40_IEランク出荷先別コンテナ数集計.四捨五入) AS 四捨五入, Sum(QF40_IEランク出荷先別コンテナ数集計.切り上げ) AS 切り上げ FROM QF40_IEランク出荷先別コンテナ数集計 GROUP BY QF40_IEランク出荷先別コンテナ数集計.出荷日, QF40_IEランク出荷先別コンテナ数集計.B行Eランク;")
        ' The statements are passed in list order, and each view reads the view added before it.
        Sqlcommands_Add(List1)
    End Sub

    Private Sub 指定出荷日_出荷先別バラ容積Dgv表示()
        ' Every display method overwrites all three shared fields before calling DGV高速表示, so no
        ' value carries over between methods.
        MyTable = "指定出荷日_出荷先別バラ容積Dgv"
        ' This grid shows QF20 as is, split by both ranks and by destination.
        MySQL = "SELECT QF20_IEランク出荷先別容積集計.* FROM QF20_IEランク出荷先別容積集計;"
        MyDgv = 指定出荷日_出荷先別バラ容積Dgv
        DGV高速表示(MyDgv, MySQL, MyTable)
        Dgv整形(MyDgv)

    End Sub

    Private Sub 出荷先別_コンテナ数集計Dgv表示()
        MyTable = "出荷先別_コンテナ数集計Dgv"
        MySQL = "SELECT QF40_IEランク出荷先別コンテナ数集計.* FROM QF40_IEランク出荷先別コンテナ数集計;"
        MyDgv = 出荷先別_コンテナ数集計Dgv
        DGV高速表示(MyDgv, MySQL, MyTable)

    End Sub

    Private Sub 出荷日別集計Dgv表示()
        MyTable = "出荷日別集計Dgv"
        ' There is no date filter here, so the grid gets one row per shipping date across the
        ' whole TF10 table.
        MySQL = "SELECT TF10_出荷コンテナ物量.出荷日, Sum(TF10_出荷コンテナ物量.行数) AS 行数, Sum(TF10_出荷コンテナ物量.[バラ数]) AS バラ数, Sum(TF10_出荷コンテナ物量.[ケース換算]) AS ケース換算, Sum(TF10_出荷コンテナ物量.PL換算) AS PL換算, Sum(TF10_出荷コンテナ物量.容積換算) AS 容積換算, Sum(TF10_出荷コンテナ物量.重量換算) AS 重量換算 FROM TF10_出荷コンテナ物量 GROUP BY TF10_出荷コンテナ物量.出荷日;"

        MyDgv = 出荷日別集計Dgv

        DGV高速表示(MyDgv, MySQL, MyTable)

        Dgv整形(MyDgv)
    End Sub
    Private Sub Iランク各アイテム数()
        '各Iランク別アイテム数を集計

        Dim 指定出荷日 = 出荷日Cb.Text.Replace("""", """""")
        ' This clears the QS0 views so QS01 and QS02 can be created again under the same names.
        DEL_Query("QS0*")
        Dim List As New List(Of String)
        ' Grouping by item leaves each item once per rank and date, so QS02's Count is the number
        ' of distinct items, not of lines.
        List.Add("create view QS01 As SELECT TF10_出荷コンテナ物量.出荷日, TF10_出荷コンテナ物量.B行Iランク, TF10_出荷コンテナ物量.[アイテム] FROM TF10_出荷コンテナ物量 GROUP BY TF10_出荷コンテナ物量.出荷日, TF10_出荷コンテナ物量.B行Iランク, TF10_出荷コンテナ物量.[アイテム] HAVING (((TF10_出荷コンテナ物量.出荷日)=""" & 指定出荷日 & """));")
        List.Add("create view QS02 As Select QS01.出荷日, QS01.B行Iランク, Count(QS01.[アイテム]) As アイテム数 From QS01 Group By QS01.出荷日, QS01.B行Iランク;")
        Sqlcommands_Add(List)

        MyTable = "作業Dgv"
        MySQL = "SELECT QS02.* FROM QS02;"
        MyDgv = 作業Dgv
        DGV高速表示(MyDgv, MySQL, MyTable)

        ' 計 adds every non-null count, so a rank outside the five boxes still goes into the total.
        Dim 計 As Double = 0

        ' Column 1 holds the rank, so each count goes to the box of its own rank. A rank with no
        ' items on the day has no row and shows 0.
        K1_I_A1Tb.Text = "0"
        K1_I_A2Tb.Text = "0"
        K1_I_BTb.Text = "0"
        K1_I_CTb.Text = "0"
        K1_I_DTb.Text = "0"
        For i = 0 To 作業Dgv.RowCount - 1
            If Not 作業Dgv(2, i).Value Is System.DBNull.Value Then
                計 += 作業Dgv(2, i).Value
                If 作業Dgv(1, i).Value = "A1" Then K1_I_A1Tb.Text = 作業Dgv(2, i).Value
                If 作業Dgv(1, i).Value = "A2" Then K1_I_A2Tb.Text = 作業Dgv(2, i).Value
                If 作業Dgv(1, i).Value = "B" Then K1_I_BTb.Text = 作業Dgv(2, i).Value
                If 作業Dgv(1, i).Value = "C" Then K1_I_CTb.Text = 作業Dgv(2, i).Value
                If 作業Dgv(1, i).Value = "D" Then K1_I_DTb.Text = 作業Dgv(2, i).Value
            End If
        Next
        ' The total is written after the loop as a number, so it is converted to text on
        ' assignment.
        Me.K1_I_計Tb.Text = 計
    End Sub
    Private Sub Eランク各発送先数()
        'Eランク別の発送先数体系（投入方向ではない）

        Dim List As New List(Of String)
        ' The LEFT JOIN starts from T420, so every E rank listed there gets a row; a rank absent
        ' from QF50 gets null 出荷先数 and date. QF50 must already exist from 指定出荷日容積集計. The name QS03
        ' fits the QS0* pattern cleared in Iランク各アイテム数.
        List.Add("create view QS03 As SELECT QF50_IEランク出荷先別容積集計.出荷日, T420_Eランク集計_バラ出荷.B行Eランク, QF50_IEランク出荷先別容積集計.出荷先数 FROM T420_Eランク集計_バラ出荷 LEFT JOIN QF50_IEランク出荷先別容積集計 ON T420_Eランク集計_バラ出荷.B行Eランク = QF50_IEランク出荷先別容積集計.B行Eランク;")
        Sqlcommands_Add(List)

        MyTable = "作業Dgv"
        MySQL = "SELECT QS03.* FROM QS03;"
        MyDgv = 作業Dgv
        DGV高速表示(MyDgv, MySQL, MyTable)
        Dim 計 As Double
        ' Rows go to boxes by position, not by rank text: row 0 to A1, row 4 to D. 作業Dgv needs at
        ' least five rows here.
        For i = 0 To 4
            If Not 作業Dgv(2, i).Value Is System.DBNull.Value Then
                計 += 作業Dgv(2, i).Value
                If i = 0 Then K1_E_A1Tb.Text = 作業Dgv(2, 0).Value
                If i = 1 Then K1_E_A2Tb.Text = 作業Dgv(2, 1).Value
                If i = 2 Then K1_E_BTb.Text = 作業Dgv(2, 2).Value
                If i = 3 Then K1_E_CTb.Text = 作業Dgv(2, 3).Value
                If i = 4 Then K1_E_DTb.Text = 作業Dgv(2, 4).Value
            Else
                If i = 0 Then K1_E_A1Tb.Text = "0"
                If i = 1 Then K1_E_A2Tb.Text = "0"
                If i = 2 Then K1_E_BTb.Text = "0"
                If i = 3 Then K1_E_CTb.Text = "0"
                If i = 4 Then K1_E_DTb.Text = "0"
            End If
        Next
        Me.K1_E_計Tb.Text = 計

        ' The K2 boxes repeat the K1 destination counts, total included.
        Me.K2_E_A1Tb.Text = K1_E_A1Tb.Text
        Me.K2_E_A2Tb.Text = K1_E_A2Tb.Text
        Me.K2_E_BTb.Text = K1_E_BTb.Text
        Me.K2_E_CTb.Text = K1_E_CTb.Text
        Me.K2_E_DTb.Text = K1_E_DTb.Text
        Me.K2_E_計Tb.Text = K1_E_計Tb.Text
    End Sub

    Private Sub 出荷コンテナ容積EIQDgv表示()

        MyTable = ""
        MyDgv = コンテナ容積計算EIQDgv
        ' The crosstab makes one column for each of the five I ranks, listed in the PIVOT, so a rank
        ' with no volume on the day still has its (empty) column. The copy below expects date, E
        ' rank and those five columns.
        MySQL = "TRANSFORM Sum(QF20_IEランク出荷先別容積集計.容積換算) AS 容積換算 SELECT QF20_IEランク出荷先別容積集計.出荷日, QF20_IEランク出荷先別容積集計.B行Eランク FROM QF20_IEランク出荷先別容積集計 GROUP BY QF20_IEランク出荷先別容積集計.出荷日, QF20_IEランク出荷先別容積集計.B行Eランク PIVOT QF20_IEランク出荷先別容積集計.B行Iランク IN (""A1"",""A2"",""B"",""C"",""D"");"
        ' TextBox1 shows the crosstab text that was run.
        TextBox1.Text = MySQL
        作業Dgv読込(MyTable, MySQL)

        With コンテナ容積計算EIQDgv

            'Dgvの列列ヘッダー挿入
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = True
            .AllowUserToAddRows = False

            For j = 0 To 7
                .Columns.Add("test1", "")
                If j <= 6 Then
                    .Columns(j).HeaderText = 作業Dgv.Columns(j).HeaderText
                Else
                    .Columns(j).HeaderText = "横計"
                End If
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next

            'Dgvの行列ヘッダーセット
            For i = 0 To 4
                ' Five data rows, one per E rank, are copied, so 作業Dgv must return at least five
                ' rows.
                .Rows.Add()
                .Rows(i).ReadOnly = True
                .Rows(i).Height = 20
                .Item(0, i).Value = 作業Dgv(0, i).Value
                If Not 作業Dgv(1, i).Value Is DBNull.Value Then
                    .Item(1, i).Value = 作業Dgv(1, i).Value
                End If
            Next

            ' Row 5 is the extra row holding the column totals.
            .Rows.Add()
            .Item(1, 5).Value = "縦計"

            For j = 2 To 6 '容積のコラムをスキャン
                Dim 計 As Double = 0
                For i = 0 To 4 '行数だけくり返し
                    If Not 作業Dgv(j, i).Value Is DBNull.Value Then
                        ' Rounding to two decimals: 1.234 becomes 123.4 + 0.5 = 123.9, then 123,
                        ' then 1.23; 1.236 becomes 1.24. The column total adds these rounded
                        ' cells, so it matches what the grid shows.
                        .Item(j, i).Value = Int(CDbl(作業Dgv(j, i).Value) * 100 + 0.5) / 100      '四捨五入する⇒小数点第二位まで
                        計 += .Item(j, i).Value
                    End If
                Next
                .Item(j, 5).Value = Int(計 * 100 + 0.5) / 100      '四捨五入する⇒小数点第二位まで
            Next
            '横計をセット
            For i = 0 To 5
                ' Row 5 is included, so the bottom-right cell totals the column totals.
                Dim 小計 As Double = 0
                For j = 2 To 6
                    小計 += .Item(j, i).Value

                Next
                .Item(7, i).Value = Int(小計 * 100 + 0.5) / 100      '四捨五入する⇒小数点第二位まで
            Next

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With
        Dim コンテナ容積 As Double = 0
        ' Only the first four rows of コンテナ容器Dgv are searched. Column 1 is compared with the
        ' container combo and column 5 gives the volume. With no match the volume stays 0.
        For i = 0 To 3
            If コンテナ容器Dgv(1, i).Value = バラ出荷_コンテナ選択Cb.Text Then
                コンテナ容積 = コンテナ容器Dgv(5, i).Value
                Exit For
            End If
        Next
        ' Three decimals are kept: 0.12345 becomes 123.45 + 0.5, then 123, then 0.123. 指定出荷日容積集計
        ' reads this text box as the capacity for QF40.
        Me.出荷コンテナ計算容積Tb.Text = Int(コンテナ容積 * 1000 + 0.5) / 1000 '小数点第三位が必要

    End Sub
    ''' <summary>
    ''' Runs the same steps as 出荷コンテナ容積EIQDgv表示, so a change made to one does not reach callers of
    ''' the other.
    ''' </summary>
    Private Sub 出荷コンテナ容積EIQDgv表示1()

        MyTable = ""
        MyDgv = コンテナ容積計算EIQDgv
        MySQL = "TRANSFORM Sum(QF20_IEランク出荷先別容積集計.容積換算) AS 容積換算 SELECT QF20_IEランク出荷先別容積集計.出荷日, QF20_IEランク出荷先別容積集計.B行Eランク FROM QF20_IEランク出荷先別容積集計 GROUP BY QF20_IEランク出荷先別容積集計.出荷日, QF20_IEランク出荷先別容積集計.B行Eランク PIVOT QF20_IEランク出荷先別容積集計.B行Iランク IN (""A1"",""A2"",""B"",""C"",""D"");"
        TextBox1.Text = MySQL
        作業Dgv読込(MyTable, MySQL)

        With コンテナ容積計算EIQDgv

            'Dgvの列列ヘッダー挿入
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = True
            .AllowUserToAddRows = False

            For j = 0 To 7
                .Columns.Add("test1", "")
                If j <= 6 Then
                    .Columns(j).HeaderText = 作業Dgv.Columns(j).HeaderText
                Else
                    .Columns(j).HeaderText = "横計"
                End If
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Next

            'Dgvの行列ヘッダーセット
            For i = 0 To 4
                .Rows.Add()
                .Rows(i).ReadOnly = True
                .Rows(i).Height = 20
                .Item(0, i).Value = 作業Dgv(0, i).Value
                If Not 作業Dgv(1, i).Value Is DBNull.Value Then
                    .Item(1, i).Value = 作業Dgv(1, i).Value
                End If
            Next

            .Rows.Add()
            .Item(1, 5).Value = "縦計"

            For j = 2 To 6 '容積のコラムをスキャン
                Dim 計 As Double = 0
                For i = 0 To 4 '行数だけくり返し
                    If Not 作業Dgv(j, i).Value Is DBNull.Value Then
                        .Item(j, i).Value = Int(CDbl(作業Dgv(j, i).Value) * 100 + 0.5) / 100      '四捨五入する⇒小数点第二位まで
                        計 += .Item(j, i).Value
                    End If
                Next
                .Item(j, 5).Value = Int(計 * 100 + 0.5) / 100      '四捨五入する⇒小数点第二位まで
            Next
            '横計をセット
            For i = 0 To 5
                Dim 小計 As Double = 0
                For j = 2 To 6
                    小計 += .Item(j, i).Value

                Next
                .Item(7, i).Value = Int(小計 * 100 + 0.5) / 100      '四捨五入する⇒小数点第二位まで
            Next

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With
        Dim コンテナ容積 As Double = 0
        For i = 0 To 3
            If コンテナ容器Dgv(1, i).Value = バラ出荷_コンテナ選択Cb.Text Then
                コンテナ容積 = コンテナ容器Dgv(5, i).Value
                Exit For
            End If
        Next
        Me.出荷コンテナ計算容積Tb.Text = Int(コンテナ容積 * 1000 + 0.5) / 1000 '小数点第三位が必要

    End Sub
    Public Sub コンテナ容積計算コンテナ数Dgv表示()
        MyDgv = コンテナ容積計算コンテナ数Dgv
        MySQL = "SELECT QF50_IEランク出荷先別容積集計.出荷日, QF50_IEランク出荷先別容積集計.B行Eランク, QF50_IEランク出荷先別容積集計.[コンテナ数], QF50_IEランク出荷先別容積集計.切り捨て, QF50_IEランク出荷先別容積集計.四捨五入, QF50_IEランク出荷先別容積集計.切り上げ FROM QF50_IEランク出荷先別容積集計;"
        MyTable = "T出荷先別_コンテナ数集計のEランク集計"
        ' MyDgv is reassigned, so the query loads into the scratch grid 作業Dgv and the values are
        ' copied into コンテナ容積計算コンテナ数Dgv below.
        MyDgv = 作業Dgv
        DGV高速表示(MyDgv, MySQL, MyTable)

        Dim i, j As Integer
        Dim コンテナ数 As Double = 0
        Dim 切り捨て As Double = 0
        Dim 四捨五入 As Double = 0
        Dim 切り上げ As Double = 0

        With コンテナ容積計算コンテナ数Dgv

            .Columns.Clear()
            .RowHeadersVisible = False
            .AllowUserToAddRows = False
            .Columns.Add("", "出荷日")
            .Columns(0).Width = 100
            .Columns.Add("", "B行Eランク")
            .Columns(1).Width = 110

            .Columns.Add("", "コンテナ数")
            .Columns(2).Width = 110
            .Columns.Add("", "切り捨て")
            .Columns(3).Width = 110
            .Columns.Add("", "四捨五入")
            .Columns(4).Width = 110
            .Columns.Add("", "切り上げ")
            .Columns(5).Width = 110

            ' There are six rows: five E ranks plus the total row at index 5.
            For i = 0 To 5
                .Rows.Add()
                .Rows(i).Height = 25
            Next

            ' Columns are copied in the order of the SELECT above: date, E rank, then the four
            ' counts.
            For j = 0 To 5
                For i = 0 To 4
                    .Item(j, i).Value = 作業Dgv(j, i).Value
                    .Rows(i).Height = 20
                Next
            Next

            ' Column totals add rows 0 to 4 of the display grid.
            For i = 0 To 4
                コンテナ数 += .Item(2, i).Value
                切り捨て += .Item(3, i).Value
                四捨五入 += .Item(4, i).Value
                切り上げ += .Item(5, i).Value
            Next

            ' コンテナPL積載数計算 reads columns 3 to 5 of this total row.
            .Item(1, 5).Value = "縦計"
            .Item(2, 5).Value = コンテナ数
            .Item(3, 5).Value = 切り捨て
            .Item(4, 5).Value = 四捨五入
            .Item(5, 5).Value = 切り上げ
            .Rows(5).Height = 20

            For j = 2 To 5
                .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                If j = 2 Then
                    ' Only the unrounded count gets a format, so 12.34 shows as 12.3.
                    .Columns(j).DefaultCellStyle.Format = "#.#"
                End If

            Next
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With

    End Sub

    ''' <summary>
    ''' Only the 四捨五入 and 切り捨て buttons are listed. Either one changing state recalculates the pallet
    ''' figures.
    ''' </summary>
    Private Sub バラ出荷容器_切り捨てRb_CheckedChanged(sender As Object, e As EventArgs) Handles バラ出荷容器_四捨五入Rb.CheckedChanged, バラ出荷容器_切り捨てRb.CheckedChanged
        コンテナPL積載数計算()
    End Sub

    Private Sub コンテナPL積載数計算()
        Dim 計測積載数, 控除積載数, 容積, 折り畳み高 As Double
        Dim 置き本数, 実PL全高, 実PL積載数, 実PL全高2, 実PL積載数2, 空PL全高 As Double
        With コンテナ容器Dgv
            For i As Integer = 0 To .RowCount - 1
                ' Column 1 holds the container name. If no row matches, every figure stays 0.
                If バラ出荷_コンテナ選択Cb.SelectedItem = .Item(1, i).Value Then
                    計測積載数 = .Item(4, i).Value '計測の標準積載数
                    容積 = .Item(10, i).Value
                    折り畳み高 = .Item(11, i).Value '空容器畳み高
                    置き本数 = .Item(12, i).Value
                    控除積載数 = .Item(14, i).Value
                    実PL全高 = .Item(15, i).Value '実容器PL全高
                    実PL積載数 = .Item(16, i).Value
                    実PL全高2 = .Item(17, i).Value
                    実PL積載数2 = .Item(18, i).Value
                    空PL全高 = .Item(19, i).Value
                    Exit For
                End If
            Next
        End With
        ' The checked button picks a column from the total row of コンテナ容積計算コンテナ数Dgv. If none is
        ' checked, the label keeps its earlier text.
        If バラ出荷容器_切り捨てRb.Checked = True Then
            Me.実コンテナ数L.Text = コンテナ容積計算コンテナ数Dgv(3, 5).Value '切り捨て
        End If
        If バラ出荷容器_四捨五入Rb.Checked = True Then
            Me.実コンテナ数L.Text = コンテナ容積計算コンテナ数Dgv(4, 5).Value '四捨五入
        End If
        If バラ出荷容器_切り上げRb.Checked = True Then
            Me.実コンテナ数L.Text = コンテナ容積計算コンテナ数Dgv(5, 5).Value '切り上げ
        End If
        ' The label text is divided by the deducted load count and truncated to one decimal. For
        ' example, 7 containers with 控除積載数 3 give 7 / 3 * 10 = 23.33, then 23, then 2.3.
        Dim 切捨て As Double = 0
        切捨て = Int(Me.実コンテナ数L.Text / 控除積載数 * 10) / 10
        Me.実コンテナPL換算L.Text = 切捨て
        Me.実コンテナPL全高Tb.Text = 実PL全高
        Me.実コンテナPL積付数Tb.Text = 控除積載数
        Me.空コンテナ折り畳み高L.Text = 折り畳み高

        切捨て = Int(Me.実コンテナ数L.Text / 実PL積載数2 * 10) / 10
        ' The empty-container pallet figure is truncated the same way, using 実PL積載数2 as the
        ' divisor.
        Me.空コンテナPL換算L.Text = 切捨て
        Me.空コンテナPL積付数Tb.Text = 実PL積載数2
        Me.空コンテナPL全高Tb.Text = 空PL全高
    End Sub

End Class
