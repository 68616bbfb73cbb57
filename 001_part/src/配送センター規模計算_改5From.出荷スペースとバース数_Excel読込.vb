' Builds the shipping-space and berth figures in two ways. One routine lays out 出荷スペース計算結果Dgv from
' shipment volumes and per-method inputs, then rounds its totals into text boxes. Another fills
' seven specification grids from sheets of one Excel workbook. The remaining routines use database
' tables: the largest-volume day and the day count are read from T050, then TB00, TB01 and TB04
' are rebuilt from T200 using those two values, shown in 出荷梱包計算データDgv, and given container and
' carton counts. 全出荷日数と容積最大日 therefore has to run before 出荷梱包計算Dgv作成, and 出荷容積最大日Rb decides both
' the table shown and the volume column the count routines read.
Imports System.IO
Imports OfficeOpenXml

Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

#Region "出荷計算_出荷スペースとバース数1"
    ''' <summary>
    ''' Cells are addressed as Item(column, row). Row 0 holds headings, rows 1 to 9 are the nine
    ''' pairs of 出荷方法1-3 with case, container and carton, and row 10 collects totals. Columns 0 to 2
    ''' in rows 2 to 8 double as a block of labelled summary values.
    ''' </summary>
    Private Sub 出荷スペースとバース数計算1()

        With Me.出荷スペース計算結果Dgv
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim style_L As New DataGridViewCellStyle()
            Dim style_R1 As New DataGridViewCellStyle()
            Dim style_R3 As New DataGridViewCellStyle()

            style_L.Alignment = DataGridViewContentAlignment.MiddleCenter
            style_R1.Alignment = DataGridViewContentAlignment.MiddleRight
            style_R1.Format = "N1"  ' 小数点第1位まで
            style_R3.Alignment = DataGridViewContentAlignment.MiddleRight
            style_R3.Format = "N3"  ' 小数点第3位まで

            ' 27 columns (0 to 26) and 11 rows (0 to 10) are created so that every index used
            ' below, up to column 23 and row 10, exists. All columns share the three-decimal,
            ' right-aligned style.
            For j = 0 To 26
                .Columns.Add("test1", "")
                .Columns(j).DefaultCellStyle = style_R3
                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            For i = 0 To 10
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next

            ' Each summary pair puts its label in row 2 or 4 and its value directly below, in row
            ' 3 or 5 of the same column. The row 3 values from 出荷物量Dgv are the bases multiplied by
            ' the ratios further down.
            .Item(0, 0).Value = "物量＆出荷コンテナ数/日"
            .Item(0, 2).Value = "ケース単位物量m3"
            .Item(0, 3).Value = Me.出荷物量Dgv.Item(2, 1).Value

            .Item(1, 2).Value = "バラコンテナ数"
            .Item(1, 3).Value = Me.出荷物量Dgv.Item(1, 2).Value

            .Item(2, 2).Value = "バラ段ボール容積"
            .Item(2, 3).Value = Me.出荷物量Dgv.Item(2, 3).Value

            .Item(0, 4).Value = "出荷作業時間"
            .Item(0, 5).Value = Me.出荷作業時間1Tb.Text

            .Item(1, 4).Value = "ピーク時物量比%"
            .Item(1, 5).Value = Me.出荷ピーク物量比Tb.Text

            .Item(4, 0).Value = "出荷方法"
            .Item(5, 0).Value = "出荷区分"

            .Item(4, 1).Value = "出荷方法1"
            .Item(5, 1).Value = "ケース単位"

            .Item(4, 2).Value = "出荷方法1"
            .Item(5, 2).Value = "バラ単位コンテナ"

            .Item(4, 3).Value = "出荷方法1"
            .Item(5, 3).Value = "バラ単位段ボール"

            .Item(4, 4).Value = "出荷方法2"
            .Item(5, 4).Value = "ケース単位"

            .Item(4, 5).Value = "出荷方法2"
            .Item(5, 5).Value = "バラ単位コンテナ"

            .Item(4, 6).Value = "出荷方法2"
            .Item(5, 6).Value = "バラ単位段ボール"

            .Item(4, 7).Value = "出荷方法3"
            .Item(5, 7).Value = "ケース単位"

            .Item(4, 8).Value = "出荷方法3"
            .Item(5, 8).Value = "バラ単位コンテナ"

            .Item(4, 9).Value = "出荷方法3"
            .Item(5, 9).Value = "バラ単位段ボール"

            .Item(6, 0).Value = "物量比"
            ' The percent text is divided by 100 through implicit conversion, so "40" gives 0.4,
            ' while non-numeric text throws here. Each method's ratio is copied to all three of
            ' its rows.
            .Item(6, 1).Value = Me.出荷方法1全体比Tb.Text / 100
            .Item(6, 2).Value = Me.出荷方法1全体比Tb.Text / 100
            .Item(6, 3).Value = Me.出荷方法1全体比Tb.Text / 100

            .Item(6, 4).Value = Me.出荷方法2全体比Tb.Text / 100
            .Item(6, 5).Value = Me.出荷方法2全体比Tb.Text / 100
            .Item(6, 6).Value = Me.出荷方法2全体比Tb.Text / 100

            .Item(6, 7).Value = Me.出荷方法3全体比Tb.Text / 100
            .Item(6, 8).Value = Me.出荷方法3全体比Tb.Text / 100
            .Item(6, 9).Value = Me.出荷方法3全体比Tb.Text / 100

            .Item(7, 1).Value = "物量m3"
            ' Case rows multiply the case volume (column 0, row 3) and carton rows multiply the
            ' carton volume (column 2, row 3) by their ratio, e.g. 120 m3 × 0.4 = 48 m3. Container
            ' rows get no volume; instead they get a count in column 8 from column 1, row 3.
            .Item(7, 1).Value = .Item(0, 3).Value * .Item(6, 1).Value
            .Item(7, 3).Value = .Item(2, 3).Value * .Item(6, 3).Value
            .Item(7, 4).Value = .Item(0, 3).Value * .Item(6, 4).Value
            .Item(7, 6).Value = .Item(2, 3).Value * .Item(6, 6).Value
            .Item(7, 7).Value = .Item(0, 3).Value * .Item(6, 7).Value
            .Item(7, 9).Value = .Item(2, 3).Value * .Item(6, 9).Value

            ' j is reused only as the column number for the headings and values that follow.
            ' Columns 11 to 21 receive headings here but no per-row values.
            j = 8
            .Item(8, 0).Value = "コンテナ数"
            .Item(8, 2).Value = .Item(1, 3).Value * .Item(6, 2).Value
            .Item(8, 5).Value = .Item(1, 3).Value * .Item(6, 5).Value
            .Item(8, 8).Value = .Item(1, 3).Value * .Item(6, 8).Value

            j = 9
            .Item(j, 0).Value = "トラック車種"
            .Item(j, 1).Value = Me.出荷方法1トラック車種Cb.Text
            .Item(j, 2).Value = Me.出荷方法1トラック車種Cb.Text
            .Item(j, 3).Value = Me.出荷方法1トラック車種Cb.Text

            .Item(j, 4).Value = Me.出荷方法2トラック車種Cb.Text
            .Item(j, 5).Value = Me.出荷方法2トラック車種Cb.Text
            .Item(j, 6).Value = Me.出荷方法2トラック車種Cb.Text

            .Item(j, 7).Value = Me.出荷方法3トラック車種Cb.Text
            .Item(j, 8).Value = Me.出荷方法3トラック車種Cb.Text
            .Item(j, 9).Value = Me.出荷方法3トラック車種Cb.Text

            j = 10
            .Item(j, 0).Value = "輸送機器"
            .Item(j, 1).Value = Me.出荷方法1輸送機器Cb.Text
            .Item(j, 2).Value = Me.出荷方法1輸送機器Cb.Text
            .Item(j, 3).Value = Me.出荷方法1輸送機器Cb.Text

            .Item(j, 4).Value = Me.出荷方法2輸送機器Cb.Text
            .Item(j, 5).Value = Me.出荷方法2輸送機器Cb.Text
            .Item(j, 6).Value = Me.出荷方法2輸送機器Cb.Text

            .Item(j, 7).Value = Me.出荷方法3輸送機器Cb.Text
            .Item(j, 8).Value = Me.出荷方法3輸送機器Cb.Text
            .Item(j, 9).Value = Me.出荷方法3輸送機器Cb.Text

            j = 11
            .Item(j, 0).Value = "日当り台数"

            j = 12
            .Item(j, 0).Value = "ピーク時台数"

            j = 13
            .Item(j, 0).Value = "着床時間(分)"

            j = 14
            .Item(j, 0).Value = "バース数"

            j = 15

            j = 16
            .Item(j, 0).Value = "待機面積"

            j = 17
            .Item(j, 0).Value = "空輸送機器面積"

            j = 18
            .Item(j, 0).Value = "空コンテナ面積"

            j = 19
            .Item(j, 0).Value = "計算面積計"

            j = 20
            .Item(j, 0).Value = "面積倍率"

            j = 21
            .Item(j, 0).Value = "出荷スペース面積"

            ' Row 10 adds rows 1 to 9 of each listed column. Column 14 becomes the berth total and
            ' column 23 becomes the space total.
            For i = 1 To 9
                '着床時間(分)
                .Item(13, 10).Value += .Item(13, i).Value
                'バース数
                .Item(14, 10).Value += .Item(14, i).Value
                '待機面積
                .Item(16, 10).Value += .Item(16, i).Value
                '空コンテナ面積
                .Item(18, 10).Value += .Item(18, i).Value
                '計算面積合計
                .Item(19, 10).Value += .Item(19, i).Value
                '面積倍率
                .Item(20, 10).Value += .Item(20, i).Value
                '出荷スペース面積
                .Item(21, 10).Value += .Item(21, i).Value
                'トラック待機面積
                .Item(23, 10).Value += .Item(23, i).Value
            Next

            ' The berth total goes to column 0 row 8 and the space total to column 1 row 8, each
            ' below the label written in row 7.
            .Item(0, 8).Value = .Item(14, 10).Value

            .Item(0, 7).Value = "バース数計"
            .Item(1, 7).Value = "出荷スペース計"

            ' Both totals are rounded up by adding 0.99999 and truncating with Int, so 12.3
            ' becomes 13 and 12.0 stays 12. A fraction below 0.00001 is dropped.
            .Item(1, 8).Value = .Item(23, 10).Value

            出荷スペース面積Tb.Text = Microsoft.VisualBasic.Int(.Item(1, 8).Value + 0.99999)
            出荷バース数Tb.Text = Microsoft.VisualBasic.Int(.Item(0, 8).Value + 0.99999)

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

        End With
    End Sub
#End Region

#Region "輸送機器仕様データ Excel読込"
    ''' <summary>
    ''' The two numbers are the highest zero-based column and row index, so each grid gets one more
    ''' column and one more row than the values passed.
    ''' </summary>
    Private Sub 出荷スペース計算Excel読込()
        出荷スペース計算Excel読込1(Me.トラック仕様Dgv, 11, 11, "トラック仕様")
        出荷スペース計算Excel読込1(Me.輸送機器仕様Dgv, 11, 8, "輸送機器仕様")
        出荷スペース計算Excel読込1(Me.段ボールPL化トラック積載容量Dgv, 9, 11, "段ボールPL化トラック積載容量")
        出荷スペース計算Excel読込1(Me.出荷コンテナ直積数Dgv, 8, 24, "出荷コンテナ直積数")
        出荷スペース計算Excel読込1(Me.出荷コンテナPL化積載数Dgv, 9, 24, "出荷コンテナPL化積載数")
        出荷スペース計算Excel読込1(Me.トラック別搬送機器積載数Dgv, 9, 24, "トラック別搬送機器積載数")
        出荷スペース計算Excel読込1(Me.輸送機器別出荷コンテナ積載数Dgv, 5, 8, "輸送機器別出荷コンテナ積載数")
    End Sub

    ''' <summary>
    ''' The grid is rebuilt to 列数 + 1 columns and 行数 + 1 read-only rows before the workbook is
    ''' opened. The first and last columns are left-aligned and the rest right-aligned.
    ''' </summary>
    Private Sub 出荷スペース計算Excel読込1(MyDgv As DataGridView, 列数 As Integer, 行数 As Integer, シート名 As String)
        With MyDgv
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            For j = 0 To 列数
                .Columns.Add("test1", "")
                If j = 0 Or j = 列数 Then
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Else
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If

                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            For i = 0 To 行数
                .Rows.Add()
                .Rows(i).ReadOnly = True
            Next

        End With

        ' The read range is exactly the grid's size, so a changed sheet layout also needs its
        ' counts changed in 出荷スペース計算Excel読込.
        Dim MyFile As New FileInfo(Dat保存Path & "\SoftData\出荷スペース計算.xlsx")
        Dim MySheetName As String = String.Empty

        '読込エクセル "出荷スペース計算"
        Using Myxlsx As New ExcelPackage(MyFile)

            Dim MySheet As ExcelWorksheet = Myxlsx.Workbook.Worksheets(シート名)

            With MyDgv
                ' Sheet cells are one-based and grid indexes zero-based, so sheet cell (row i,
                ' column j) lands in grid item (j - 1, i - 1). With 列数 11 and 行数 11, the range
                ' read is A1:L12.
                For j = 1 To 列数 + 1
                    For i = 1 To 行数 + 1
                        .Item(j - 1, i - 1).Value = MySheet.Cells(i, j).Value
                    Next
                Next

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                .Columns.Item(0).Frozen = True      '先頭列
                .Rows.Item(0).Frozen = True         'ヘッダー行

            End With

            MySheet.Dispose()
        End Using
    End Sub
#End Region

#Region "月最大日と容積最大日の呼び出し"
    Private Sub 全出荷日数と容積最大日()

        MyTable1 = "T050_日別仮集計"

        MySQL1 = "SELECT T050_日別仮集計.* FROM T050_日別仮集計 ORDER BY T050_日別仮集計.容積換算 DESC;"

        ' The query sorts by 容積換算 descending, so row 0 of 作業Dgv1 is the largest-volume day, and
        ' its first column becomes 容積最大日Tb. The day count is the grid's row count minus one. Both
        ' text boxes are read by 出荷梱包計算Dgv作成.
        Dgv = 作業Dgv1
        Call Dgv表示(MyTable1, MySQL1, Dgv)
        全出荷日数Tb.Text = 作業Dgv1.RowCount - 1
        容積最大日Tb.Text = 作業Dgv1.Item(0, 0).Value
    End Sub
#End Region

#Region "T100総物量から出荷梱包計算Dgy作成"
    ''' <summary>
    ''' The queries are only collected here and then run in list order by Sqlcommands_Add. TB00 must
    ''' come first because TB01 and TB04 are selected from it.
    ''' </summary>
    Private Sub 出荷梱包計算Dgv作成()
        Dim SQL_List As New List(Of String)

        ' DEL_table is called with TB0* before the SELECT ... INTO statements, because those
        ' statements create the TB00, TB01 and TB04 tables they name.
        Call DEL_table("TB0*")

        'バラ出荷容積 共通項目
        SQL_List.Add("SELECT T200.出荷日, T200.GPLEランク, T200.出荷先, T200.出荷区分, Sum(T200.B行) AS B行の合計, Sum(T200.Bバ) AS Bバの合計, Sum(T200.Bケ) AS Bケの合計, Sum(T200.BPL) AS BPLの合計, Sum(T200.B容) AS B容の合計, Sum(T200.B重) AS B重の合計 INTO TB00_バラ出荷容積集計 FROM T200 GROUP BY T200.出荷日, T200.GPLEランク, T200.出荷先, T200.出荷区分 HAVING (((Sum(T200.B行))>0));")

        'バラ出荷容積最大日集計
        Dim 容積最大日 As String = 容積最大日Tb.Text
        ' Only groups dated 容積最大日 with positive volume are kept. The date is embedded as a
        ' double-quoted literal with any quote inside it doubled.
        SQL_List.Add("SELECT TB00_バラ出荷容積集計.出荷日, TB00_バラ出荷容積集計.GPLEランク, TB00_バラ出荷容積集計.出荷先, TB00_バラ出荷容積集計.出荷区分, Sum(TB00_バラ出荷容積集計.B容の合計) AS B容計, 0 AS 31型, 0 AS 40型, 0 AS 51型, 0 AS 60型, 0 AS ゆうパケット, 0 AS 60サイズ, 0 AS 80サイズ, 0 AS 100サイズ, 0 AS 120サイズ, 0 AS 140サイズ, 0 AS 160サイズ, 0 AS 180サイズ, 0 AS 200サイズ INTO TB01_バラ出荷容積最大日集計 FROM TB00_バラ出荷容積集計 GROUP BY TB00_バラ出荷容積集計.出荷日, TB00_バラ出荷容積集計.GPLEランク, TB00_バラ出荷容積集計.出荷先, TB00_バラ出荷容積集計.出荷区分 HAVING (((TB00_バラ出荷容積集計.出荷日)=""" & 容積最大日.Replace("""", """""") & """) AND ((Sum(TB00_バラ出荷容積集計.B容の合計))>0));")

        'バラ出荷平均容積
        Dim 出荷日数 As String = 全出荷日数Tb.Text
        ' B容の平均 is each group's total bara volume divided by the day count read above. For
        ' example, 30 m3 over 6 days gives 5 m3. The 0 columns are placeholders that later code
        ' fills by container type and carton size name.
        SQL_List.Add("SELECT ""全データ平均"" AS 出荷日, TB00_バラ出荷容積集計.GPLEランク, TB00_バラ出荷容積集計.出荷先, TB00_バラ出荷容積集計.出荷区分, Sum(TB00_バラ出荷容積集計.B容の合計) AS B容計, Sum([TB00_バラ出荷容積集計]![B容の合計]/" & CInt(出荷日数) & ") AS B容の平均, 0 AS 31型, 0 AS 40型, 0 AS 51型, 0 AS 60型, 0 AS ゆうパケット, 0 AS 60サイズ, 0 AS 80サイズ, 0 AS 100サイズ, 0 AS 120サイズ, 0 AS 140サイズ, 0 AS 160サイズ, 0 AS 180サイズ, 0 AS 200サイズ INTO TB04_バラ出荷全データ平均容積 FROM TB00_バラ出荷容積集計 GROUP BY ""全データ平均"", TB00_バラ出荷容積集計.GPLEランク, TB00_バラ出荷容積集計.出荷先, TB00_バラ出荷容積集計.出荷区分;")

        ' If 全出荷日数Tb is not numeric, CInt throws while the third query is being built, and nothing
        ' is run.
        Sqlcommands_Add(SQL_List)
    End Sub

    '出荷梱包計算dgv表示
    Private Sub 出荷梱包計算Dgv表示()
        ' Unbinding and then clearing the columns leaves an empty grid, so Dgv表示 can bind TB01 or
        ' TB04, whose column sets differ.
        If Me.出荷梱包計算データDgv.Rows.Count < 1 Then
        Else
            'Mono は "" を結べない型として例外を出す (Windows は結びを外す)
            Me.出荷梱包計算データDgv.DataSource = Nothing
        End If

        If Me.出荷梱包計算データDgv.Columns.Count > 0 Then
            Me.出荷梱包計算データDgv.Columns.Clear()
        End If

        ' Only TB04 has B容の平均. The two count routines check this same button to choose between B容計
        ' and B容の平均, so the button must not change between display and counting.
        If Me.出荷容積最大日Rb.Checked = True Then
            出荷梱包計算データL.Text = "バラ出荷容積最大日集計"

            MyTable1 = "TB01_バラ出荷容積最大日集計"

            MySQL1 = "SELECT TB01_バラ出荷容積最大日集計.* FROM TB01_バラ出荷容積最大日集計;"

            Dgv = 出荷梱包計算データDgv
            Call Dgv表示(MyTable1, MySQL1, Dgv)
        Else
            出荷梱包計算データL.Text = "バラ出荷全データ平均容積"

            MyTable1 = "TB04_バラ出荷全データ平均容積"

            MySQL1 = "SELECT TB04_バラ出荷全データ平均容積.* FROM TB04_バラ出荷全データ平均容積;"
            Dgv = 出荷梱包計算データDgv

            Call Dgv表示(MyTable1, MySQL1, Dgv)
        End If
    End Sub
#End Region

#Region "出荷コンテナの個数と容積を計算する"
    Private Sub 出荷コンテナ数と容積()
        ' The selected name is the lookup key in column 0 of 出荷コンテナ仕様Dgv and also the column
        ' written in 出荷梱包計算データDgv, so it must match one of the zero columns such as 31型.
        Dim MyContena As String = バラ出荷_コンテナ選択Cb.Text
        Dim ばらコンテナ率 As Double = バラ出荷_バラコンテナ重点率Tb.Text / 100

        Dim コンテナサイズ As Double = 0
        ' The capacity is column 9 of the first matching spec row times the fill ratio, e.g. 0.05
        ' × 0.8 = 0.04. If no row matches, the size stays 0.
        For i As Integer = 0 To 出荷コンテナ仕様Dgv.RowCount - 1
            If MyContena = Me.出荷コンテナ仕様Dgv.Item(0, i).Value Then
                コンテナサイズ = 出荷コンテナ仕様Dgv.Item(9, i).Value * ばらコンテナ率
                Exit For
            End If
        Next

        'バランス重点率(A中のコンテナ容積をコンテナ仕様から割り当て)する。
        For i As Integer = 0 To 出荷梱包計算データDgv.RowCount - 1
            With 出荷梱包計算データDgv
                ' The count is Int(volume / size + 0.9). 0.13 / 0.04 = 3.25 gives 4, but 0.122 /
                ' 0.04 = 3.05 gives 3, so a remainder under a tenth of a container is not counted.
                If .Item("出荷区分", i).Value = "バラ_出荷コンテナ" Then
                    If 出荷容積最大日Rb.Checked = True Then
                        出荷梱包計算データDgv.Item(MyContena, i).Value = Int((.Item("B容計", i).Value / コンテナサイズ) + 0.9)
                    Else
                        出荷梱包計算データDgv.Item(MyContena, i).Value = Int((.Item("B容の平均", i).Value / コンテナサイズ) + 0.9)
                    End If
                End If
            End With
        Next
    End Sub
#End Region

#Region "段ボール梱包数と容積を計算する"
    Private Sub 段ボール梱包数と容積()
        Dim MySize As String
        ' 充填率 scales every carton capacity; an entry of 80 gives 0.8.
        Dim 充填率 As Double = 脱ボール充填率Tb.Text / 100
        Dim B容量 As Double
        Dim ダンボールサイズ As Double
        Dim 余り容量 As Double

        ' 最後の行は新しい行の入力欄 (データの無い行) なので RowCount - 2 で止める
        For j As Integer = 0 To 出荷梱包計算データDgv.RowCount - 2
            With 出荷梱包計算データDgv
                If 出荷容積最大日Rb.Checked = True Then
                    B容量 = Me.出荷梱包計算データDgv.Item("B容計", j).Value
                Else
                    B容量 = Me.出荷梱包計算データDgv.Item("B容の平均", j).Value
                End If

                '段ボールサイズ容積の決定
                余り容量 = 0
                ' The carton table is walked from its last row upward to row 1, but both branches
                ' end with Exit For. Each data row therefore uses only the last table row's size
                ' (column 8 times 充填率) and name (column 1), and row 0 is never read.
                For i As Integer = 段ボールサイズ表Dgv.RowCount - 1 To 1 Step -1
                    ダンボールサイズ = 段ボールサイズ表Dgv.Item(8, i).Value * 充填率
                    ' MySize must match a column name in 出荷梱包計算データDgv, such as 60サイズ.
                    MySize = 段ボールサイズ表Dgv.Item(1, i).Value
                    ' With 0.25 m3 and an effective box of 0.1 m3, 2 boxes are written and the
                    ' leftover 0.05 m3 is passed as a volume. When the volume is below the box
                    ' size, the whole volume is passed instead.
                    If B容量 >= ダンボールサイズ Then
                        出荷梱包計算データDgv.Item(MySize, j).Value = Int(B容量 / ダンボールサイズ)
                        余り容量 = B容量 - Int(B容量 / ダンボールサイズ) * ダンボールサイズ
                        ' 余りB容計の計算 is called only for a positive remainder, so an exact multiple
                        ' of the box size produces no extra call.
                        If 余り容量 > 0 Then
                            余りB容計の計算(j, 余り容量)
                        End If
                        Exit For
                    Else
                        余りB容計の計算(j, B容量)
                        Exit For
                    End If
                Next

            End With
        Next
    End Sub

#End Region


End Class
