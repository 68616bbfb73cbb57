Imports System.IO
Imports OfficeOpenXml

''' <summary>
''' 入荷スペースとバース数の計算 (配送センター規模計算_改5From の入荷スペース計算を、この画面の入荷量Dgv と各入力欄で行う)
''' </summary>
Partial Public Class T3_2入荷From

    ''' <summary>
    ''' Runs ファイル確認 first and then the whole 入荷スペース計算 chain. That chain clears and rebuilds both
    ''' result grids on every click, so no figures from an earlier click remain.
    ''' </summary>
    Private Sub 入荷スペース計算開始BT_Click(sender As Object, e As EventArgs) Handles 入荷スペース計算開始BT.Click

        ファイル確認()

        入荷スペース計算()

    End Sub

    Private Sub スペース計算1入荷_閉じるTb_Click(sender As Object, e As EventArgs) Handles スペース計算1入荷_閉じるTb.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 数量Rb と対の切替: 入荷量Dgv に数量の行 (アイテム数・バラ数・ケース換算・PL換算) か容積換算 (m3) の行を見せる。
    ''' デザイナーが InitializeComponent の中で Checked を入れた時にも呼ばれ、その時に入荷量Dgv のひな形を作る。
    ''' </summary>
    Private Sub 容積換算Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 容積換算Rb.CheckedChanged

        ' The template is built only while the grid has no columns. Later toggles therefore only
        ' switch row visibility and keep the quantities already typed into rows 1 to 5.
        If 入荷量Dgv.Columns.Count = 0 Then 入荷量Dgvひな形表示()

        With 入荷量Dgv
            ' Row 0, the 入荷荷姿 header row, stays visible in both modes, while rows 1 to 4 and row 5
            ' are shown alternately. Hidden rows keep their values, and 日当たり入荷量 still totals all
            ' of them.
            For i As Integer = 1 To 4
                .Rows(i).Visible = Not 容積換算Rb.Checked
            Next
            .Rows(5).Visible = 容積換算Rb.Checked
        End With

    End Sub

    ''' <summary>
    ''' 入荷量Dgv のひな形 (入荷物量確定と同じ 5 列 6 行)。列 1 から 3 (PL・ケース・バラ単位) に日当たりの入荷量を入れ、
    ''' 列 4 の横計は計算開始で求める。
    ''' </summary>
    Private Sub 入荷量Dgvひな形表示()

        With 入荷量Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False  '列名の非表示

            .AllowUserToAddRows = False    '行追加の禁止

            Dim tokyu2 As New DataGridViewCellStyle()
            tokyu2.Alignment = DataGridViewContentAlignment.BottomRight
            tokyu2.Format = "N0"

            ' All five columns share one style: N0 shows numbers with thousands separators and no
            ' decimals, aligned bottom right. Column 0 is 100 pixels wide for the row labels and
            ' the other four are 60.
            For j As Integer = 0 To 4
                .Columns.Add("test1", "")
                .Columns(j).DefaultCellStyle = tokyu2
                If j = 0 Then
                    .Columns(j).Width = 100
                Else
                    .Columns(j).Width = 60
                End If
            Next

            For i As Integer = 0 To 5
                .Rows.Add()
            Next
            ' Only columns 1 to 3 of rows 1 to 5 stay editable. The header row, the label column
            ' and the 横計 column are locked because 日当たり入荷量 overwrites column 4 on every run.
            .Rows(0).ReadOnly = True
            .Columns(0).ReadOnly = True
            .Columns(4).ReadOnly = True

            .Item(0, 0).Value = "入荷荷姿"
            .Item(1, 0).Value = ("PL単位")
            .Item(2, 0).Value = ("ケース単位")
            .Item(3, 0).Value = ("バラ単位")
            .Item(4, 0).Value = ("横計")

            .Item(0, 1).Value = "アイテム数"
            .Item(0, 2).Value = "バラ数"
            .Item(0, 3).Value = "ケース換算"
            .Item(0, 4).Value = "PL換算"
            .Item(0, 5).Value = "容積換算"
        End With

    End Sub

    ''' <summary>
    ''' The order matters. 日当たり入荷量 totals 入荷量Dgv, and the averages read its 横計 column. The result
    ''' grid must be rebuilt empty before 入荷バースと入荷スペース計算 fills it. The totals are summed only after
    ''' that fill.
    ''' </summary>
    Private Sub 入荷スペース計算()

        日当たり入荷量()           '入荷量Dgvの横計

        PL_平均ケース値計算()       '新規表示

        入荷スペース計算結果Dgvひな形表示()   '新規表示

        入荷トラック仕様Dgv表示()

        ' 入荷バースと入荷スペース計算 also reads the case dimension text boxes that PL_平均ケース値計算 fills, and the
        ' truck rows that 入荷トラック仕様Dgv表示 loads from the workbook, so both must run before it.
        Call 入荷バースと入荷スペース計算()

        ' These hold the sums of the per-unit rows. Each 入荷方法 writes only one row of its pair
        ' (1-2, 3-4 or 5-6), and a row left unwritten adds nothing to the sums.
        Dim 入荷車両延台数 As Double = 0
        Dim 入荷車両ピーク台数 As Double = 0
        Dim 入荷車両延時間 As Double = 0
        Dim 入荷車両必要台数 As Double = 0
        Dim ACB1受有効面積A_PL As Double = 0
        Dim ACB1受有効面積A_ケース As Double = 0
        Dim ACB1受有効面積A As Double = 0
        Dim スペース必要面積 As Double = 0

        With 入荷スペース計算結果Dgv

            ' Rows 1 to 6 of the 24-column, 9-row result grid are the per-unit rows; row 7
            ' receives their sums.
            For T3_UtilitySoft.i = 1 To 6                    '入荷車両延台数

                入荷車両延台数 = 入荷車両延台数 + .Item(7, T3_UtilitySoft.i).Value
                入荷車両ピーク台数 = 入荷車両ピーク台数 + .Item(15, T3_UtilitySoft.i).Value
                入荷車両延時間 = 入荷車両延時間 + .Item(16, T3_UtilitySoft.i).Value

                入荷車両必要台数 = 入荷車両必要台数 + .Item(17, T3_UtilitySoft.i).Value
                ACB1受有効面積A_PL = ACB1受有効面積A_PL + .Item(19, T3_UtilitySoft.i).Value
                ACB1受有効面積A_ケース = ACB1受有効面積A_ケース + .Item(20, T3_UtilitySoft.i).Value
                ACB1受有効面積A = ACB1受有効面積A + .Item(21, T3_UtilitySoft.i).Value
                スペース必要面積 = スペース必要面積 +  .Item(23, T3_UtilitySoft.i).Value

            Next

            ' The total row receives each sum as text with one decimal; for example 2.46 + 1.5 =
            ' 3.96 shows as 4.0.
            .Item(7, 7).Value += 入荷車両延台数.ToString("N1")
            .Item(15, 7).Value += 入荷車両ピーク台数.ToString("n1")
            .Item(16, 7).Value += 入荷車両延時間.ToString("n1")
            .Item(17, 7).Value += 入荷車両必要台数.ToString("n1")
            .Item(19, 7).Value += ACB1受有効面積A_PL.ToString("n1")
            .Item(20, 7).Value += ACB1受有効面積A_ケース.ToString("n1")
            .Item(21, 7).Value += ACB1受有効面積A.ToString("n1")
            .Item(23, 7).Value += スペース必要面積.ToString("n1")

            ' Columns 1 and 2 of the total row also carry the vehicle count and the required
            ' space. The same two figures go to the summary text boxes.
            .Item(1, 7).Value = 入荷車両必要台数.ToString("n1")
            ' These two cells sit under the 入荷バース計 and 入荷スペース面積計 labels that 入荷バースと入荷スペース計算 writes
            ' into row 6.
            .Item(2, 7).Value = スペース必要面積.ToString("n1")

            入荷バース計Tb.Text = 入荷車両必要台数.ToString("n1")
            入荷スペース面積Tb.Text = スペース必要面積.ToString("n1")


        End With

    End Sub

    ''' <summary>
    ''' 入荷量Dgv の横計 (列 4) を、PL・ケース・バラ単位の値を四捨五入して足して求め (入荷物量確定と同じ)、
    ''' ケース単位の容積の PL 単位の容積に対する比を出す
    ''' </summary>
    Private Sub 日当たり入荷量()

        ' After the totals, ケース単位入荷物量比Tb gets the case-unit volume in row 5 as a rounded
        ' percentage of the PL-unit volume. For example, 6 m3 of cases against 24 m3 of pallets
        ' gives 25. The PL-unit volume in column 1 must be nonzero.
        With 入荷量Dgv

            For T3_UtilitySoft.i = 1 To 5
                .Item(4, T3_UtilitySoft.i).Value = 0
                For T3_UtilitySoft.j = 1 To 3
                    ' Int(x + 0.5) rounds halves up for positive values, so 12.4 adds 12 and 12.5
                    ' adds 13. The total is reset to 0 just before, so repeated runs do not
                    ' accumulate.
                    .Item(4, T3_UtilitySoft.i).Value += Int((.Item(T3_UtilitySoft.j, T3_UtilitySoft.i).Value + 0.5))
                Next
            Next

            ケース単位入荷物量比Tb.Text = Int(.Item(2, 5).Value / .Item(1, 5).Value * 100 + 0.5)

        End With

    End Sub

    Private Sub PL_平均ケース値計算()

        ' The four 横計 values are kept in shared T3_UtilitySoft fields, and every average below is
        ' derived from those fields.
        T3_UtilitySoft.分析日全バラ数 = 入荷量Dgv.Item(4, 2).Value
        T3_UtilitySoft.分析日全ケース換算数 = 入荷量Dgv.Item(4, 3).Value
        T3_UtilitySoft.分析日全PL換算数 = 入荷量Dgv.Item(4, 4).Value
        T3_UtilitySoft.分析日全容積換算数 = 入荷量Dgv.Item(4, 5).Value        '全容積数

        ' Column 4 (横計), rows 2 to 5 of 入荷量Dgv give pieces, cases, pallets and volume. The case and
        ' pallet counts must be nonzero. Example: 1,200 cases on 40 pallets gives 30 cases per
        ' pallet; 18 m3 over 1,200 cases gives 0.015 m3 per case; 14,400 pieces over 1,200 cases
        ' gives 12 pieces per case.
        T3_UtilitySoft.PL平均積付ケース数 = T3_UtilitySoft.分析日全ケース換算数 / T3_UtilitySoft.分析日全PL換算数
        T3_UtilitySoft.平均ケース出荷分容積 = T3_UtilitySoft.分析日全容積換算数 / T3_UtilitySoft.分析日全ケース換算数
        T3_UtilitySoft.平均ケース入数 = T3_UtilitySoft.分析日全バラ数 / T3_UtilitySoft.分析日全ケース換算数

        ' 1 m3 is 1,000,000,000 mm3, so 0.015 m3 becomes 15,000,000 mm3.
        Dim test As Single = T3_UtilitySoft.平均ケース出荷分容積 * 1000000000.0 '計算用に単位をｍ3からmm3へ計算用
        ' test holds the target volume in mm3, test2 the trial box volume, and test3 the scale
        ' factor k, which starts at 1.
        Dim test2 As Single
        Dim test3 As Single = 1


        ' This finds the smallest whole k for which 4k x 3k x 2k = 24k³ reaches the case volume,
        ' keeping a 4:3:2 shape. For 15,000,000 mm3, k = 86 (24 x 636,056 = 15,265,344), giving
        ' 344 x 258 x 172 mm. The search stops at k = 1000. Larger volumes keep 4000 x 3000 x 2000
        ' mm.
        Do
            T3_UtilitySoft.平均ケース幅 = 4 * test3
            T3_UtilitySoft.平均ケース奥行 = 3 * test3
            T3_UtilitySoft.平均ケース高 = 2 * test3
            test2 = T3_UtilitySoft.平均ケース幅 * T3_UtilitySoft.平均ケース奥行 * T3_UtilitySoft.平均ケース高
            ' The loop stops at the first k whose box reaches the target, so the case dimensions
            ' round up, never down. A target of 0 stops at k = 1, giving 4 x 3 x 2 mm.
            If test2 >= test Then Exit Do
            test3 = test3 + 1
        Loop While test3 <= 1000


        ' Pallet dimensions are not computed here; they are shown as Tera計算k1 already holds them.
        PL幅TBox.Text = T3_UtilitySoft.PL幅
        PL奥行TBox.Text = T3_UtilitySoft.PL奥行
        PL奥行TBox.Text = T3_UtilitySoft.PL奥行
        PL全高TBox.Text = T3_UtilitySoft.PL全高
        PL高TBox.Text = T3_UtilitySoft.PL高

        平均ケース出荷分容積TBox.Text = T3_UtilitySoft.平均ケース出荷分容積.ToString("n4")
        ケース幅TBox.Text = T3_UtilitySoft.平均ケース幅.ToString("n0")
        ケース奥行TBox.Text = T3_UtilitySoft.平均ケース奥行.ToString("n0")
        ケース高TBox.Text = T3_UtilitySoft.平均ケース高.ToString("n0")
        平均ケース入数Tb.Text = T3_UtilitySoft.平均ケース入数.ToString("n1")

    End Sub

    ''' <summary>
    ''' The result grid is 24 columns by 9 rows, with every row read-only and every column formatted
    ''' N1, right-aligned. Rows 1 to 6 each hold one 入荷方法 and 入荷区分 pair, row 7 holds the totals, and
    ''' columns 0 to 2 hold the summary block.
    ''' </summary>
    Private Sub 入荷スペース計算結果Dgvひな形表示()

        With 入荷スペース計算結果Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False

            .ColumnHeadersVisible = False

            .AllowUserToAddRows = False

            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle8 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle4.Format = "N1"
            dgvCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle8.Format = "N3"

            For T3_UtilitySoft.j = 0 To 23

                .Columns.Add("test1", "")
                .Columns(T3_UtilitySoft.j).DefaultCellStyle = dgvCellStyle4

                ' Columns 3, 8 and 18 are only 5 pixels wide; the cells still exist and are
                ' indexed like the others.
                If T3_UtilitySoft.j <= 2 Or T3_UtilitySoft.j = 11 Then
                    .Columns(T3_UtilitySoft.j).Width = 100
                ElseIf T3_UtilitySoft.j = 3 Or T3_UtilitySoft.j = 8 Or T3_UtilitySoft.j = 18 Then
                    .Columns(T3_UtilitySoft.j).Width = 5
                ElseIf T3_UtilitySoft.j = 10 Or T3_UtilitySoft.j = 14 Or T3_UtilitySoft.j = 20 Or T3_UtilitySoft.j = 21 Then
                    .Columns(T3_UtilitySoft.j).Width = 80
                Else
                    .Columns(T3_UtilitySoft.j).Width = 70
                End If
            Next


            For T3_UtilitySoft.i = 0 To 8

                .Rows.Add()
                .Rows(T3_UtilitySoft.i).ReadOnly = True

            Next

        End With

    End Sub


    ''' <summary>
    ''' The truck spec grid is 15 columns by 12 rows and mirrors sheet range A1:O12. Row 0 is frozen
    ''' as a header, and rows 1 to 11 are searched by truck name in column 1 by 入荷バースと入荷スペース計算.
    ''' </summary>
    Private Sub 入荷トラック仕様Dgv表示()

        With 入荷トラック仕様Dgv

            .Columns.Clear()
            .Rows.Clear()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim dgvCellStyle1 As New DataGridViewCellStyle()
            Dim dgvCellStyle4 As New DataGridViewCellStyle()
            Dim dgvCellStyle8 As New DataGridViewCellStyle()

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle4.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle4.Format = "N1"
            dgvCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle8.Format = "N3"

            For T3_UtilitySoft.j = 0 To 14

                .Columns.Add("test1", "")
                .Columns(T3_UtilitySoft.j).DefaultCellStyle = dgvCellStyle1

                If T3_UtilitySoft.j = 1 Or T3_UtilitySoft.j = 11 Then
                    .Columns(T3_UtilitySoft.j).Width = 110
                ElseIf T3_UtilitySoft.j = 0 Then
                    .Columns(T3_UtilitySoft.j).Width = 60
                Else
                    .Columns(T3_UtilitySoft.j).Width = 50
                End If
            Next


            For T3_UtilitySoft.i = 0 To 11

                .Rows.Add()
                .Rows(T3_UtilitySoft.i).ReadOnly = True
                ' A row default style takes precedence over a column style, so the cells render
                ' right-aligned. The per-cell Format set while loading then replaces N1 for each
                ' cell.
                .Rows(T3_UtilitySoft.i).DefaultCellStyle = dgvCellStyle4

            Next

        End With

        ' The workbook must contain a sheet named トラック仕様. Its A1:O12 range is read.
        Dim file_name As New FileInfo(T3_UtilitySoft.Dat保存Path & "\SoftData\入荷スペース計算(旧).xlsx")
        Dim ファイル名 As String = String.Empty

        Using pac As New ExcelPackage(file_name)
            Dim 読込シ As ExcelWorksheet = pac.Workbook.Worksheets("トラック仕様")

            With 入荷トラック仕様Dgv

                ' Excel cells are 1-based and addressed (row, column), while grid items are
                ' 0-based and addressed (column, row). So sheet cell (i, j) lands in grid item
                ' (j-1, i-1). The first row and first column use N0, sheet column 3 uses N1,
                ' columns 10 and 11 use N2, and all others use N0.
                For T3_UtilitySoft.j = 1 To 15
                    For T3_UtilitySoft.i = 1 To 12

                        If T3_UtilitySoft.j = 1 Or T3_UtilitySoft.i = 1 Then
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Style.Format = "N0"
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Value = 読込シ.Cells(T3_UtilitySoft.i, T3_UtilitySoft.j).Value
                        ElseIf T3_UtilitySoft.j = 3 Then
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Style.Format = "N1"
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Value = 読込シ.Cells(T3_UtilitySoft.i, T3_UtilitySoft.j).Value
                        ElseIf T3_UtilitySoft.j = 10 Or T3_UtilitySoft.j = 11 Then
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Style.Format = "N2"
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Value = 読込シ.Cells(T3_UtilitySoft.i, T3_UtilitySoft.j).Value
                        Else
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Style.Format = "N0"
                            .Item(T3_UtilitySoft.j - 1, T3_UtilitySoft.i - 1).Value = 読込シ.Cells(T3_UtilitySoft.i, T3_UtilitySoft.j).Value

                        End If


                    Next
                Next

                ' Columns 0 to 1 and the header row stay in place while the other cells scroll.
                .Columns(1).Frozen = True
                .Rows(0).Frozen = True

            End With

            読込シ.Dispose()
        End Using

    End Sub

    ''' <summary>
    ''' Each 入荷方法 gets its row No from its 入荷方式 combo box: パレット積載 takes the odd row and anything
    ''' else the even row. Its truck is then found by name, and columns 6 to 23 chain ratio, volume,
    ''' truck capacity, docking time, daily and peak trucks, berths and areas. Example: 100 m3 at
    ''' 60% is 60 m3. With 20 m3 per truck that is 3 trucks a day, a 30% peak gives 0.9, and 40
    ''' minutes of docking gives 0.9 x 40 / 60 = 0.6 berths.
    ''' </summary>
    Private Sub 入荷バースと入荷スペース計算()

        With 入荷スペース計算結果Dgv

            .Item(0, 0).Value = "全体物量m3"
            .Item(0, 1).Value = 入荷量Dgv.Item(4, 5).Value

            .Item(1, 0).Value = "PL単位物量m3"
            .Item(1, 1).Value = 入荷量Dgv.Item(1, 5).Value

            .Item(2, 0).Value = "ケース単位物量m3"
            .Item(2, 1).Value = 入荷量Dgv.Item(2, 5).Value

            .Item(1, 2).Value = "ピーク時物量比%"
            .Item(1, 3).Value = 入荷ピーク時物量比Tb.Text

            .Item(2, 2).Value = "ピーク時物量m3"
            ' Peak volume is the total scaled by the peak percentage; for example, 100 m3 at 30
            ' gives 30 m3. The percentage was stored as text and is converted implicitly by the
            ' division.
            .Item(2, 3).Value = .Item(0, 1).Value * (.Item(1, 3).Value / 100)

            .Item(0, 4).Value = "ケース平均寸法"
            .Item(1, 4).Value = CDbl(ケース幅TBox.Text) & "w " & CDbl(ケース奥行TBox.Text) & "d " & CDbl(ケース高TBox.Text) & "h"

            .Item(1, 6).Value = "入荷バース計"
            .Item(2, 6).Value = "入荷スペース面積計"

            .Item(4, 0).Value = "入荷方法"
            .Item(5, 0).Value = "入荷区分"

            .Item(4, 1).Value = "入荷方法1"
            .Item(5, 1).Value = "パレット積載"

            .Item(4, 2).Value = "入荷方法1"
            .Item(5, 2).Value = "ケース直積み"

            .Item(4, 3).Value = "入荷方法2"
            .Item(5, 3).Value = "パレット積載"

            .Item(4, 4).Value = "入荷方法2"
            .Item(5, 4).Value = "ケース直積み"

            .Item(4, 5).Value = "入荷方法3"
            .Item(5, 5).Value = "パレット積載"

            .Item(4, 6).Value = "入荷方法3"
            .Item(5, 6).Value = "ケース直積み"

            .Item(4, 7).Value = "縦計"

            .Item(6, 0).Value = "物量比%"
            .Item(7, 0).Value = "物量m3"
            .Item(8, 0).Value = ""
            .Item(9, 0).Value = "トラック車種"
            .Item(10, 0).Value = "トラック内容積"
            .Item(11, 0).Value = "トラック積載率%"
            .Item(12, 0).Value = "積載容積"
            .Item(13, 0).Value = ""
            .Item(14, 0).Value = "着床時間(分)"
            .Item(15, 0).Value = "日当り台数"
            .Item(16, 0).Value = "ピーク時台数"
            .Item(17, 0).Value = " バース数"
            .Item(18, 0).Value = ""
            .Item(19, 0).Value = "待機面積"
            .Item(20, 0).Value = "空PL仮置面積"
            .Item(21, 0).Value = "計算面積計"
            .Item(22, 0).Value = "面積倍率"
            .Item(23, 0).Value = "入荷スペース"

            Dim No As Integer
            Dim 型式仕様 As String = ""

            For T3_UtilitySoft.n = 1 To 3

                ' Methods 1, 2 and 3 own rows 1-2, 3-4 and 5-6 respectively, so their results
                ' never overwrite each other.
                If T3_UtilitySoft.n = 1 Then
                    If 入荷方式1Cb.Text = "パレット積載" Then
                        No = 1
                    Else
                        No = 2
                    End If

                    型式仕様 = 入荷方法1トラック車種Cb.Text
                    .Item(6, No).Value = 入荷方法1全体比Tb.Text
                    .Item(7, No).Value = .Item(0, 1).Value * (.Item(6, No).Value / 100)

                    .Item(11, No).Value = 入荷方法1トラック積載率Tb.Text
                End If

                If T3_UtilitySoft.n = 2 Then
                    If 入荷方式2Cb.Text = "パレット積載" Then
                        No = 3
                    Else
                        No = 4
                    End If

                    型式仕様 = 入荷方法2トラック車種Cb.Text
                    .Item(6, No).Value = 入荷方法2全体比Tb.Text
                    .Item(7, No).Value = .Item(0, 1).Value * (.Item(6, No).Value / 100)
                    .Item(11, No).Value = 入荷方法2トラック積載率Tb.Text
                End If

                If T3_UtilitySoft.n = 3 Then
                    If 入荷方式3Cb.Text = "パレット積載" Then
                        No = 5
                    Else
                        No = 6
                    End If

                    型式仕様 = 入荷方法3トラック車種Cb.Text
                    .Item(6, No).Value = 入荷方法3全体比Tb.Text
                    .Item(7, No).Value = .Item(0, 1).Value * (.Item(6, No).Value / 100)
                    .Item(11, No).Value = 入荷方法3トラック積載率Tb.Text
                End If

                For T3_UtilitySoft.i = 1 To 11

                    ' Only rows 1 to 11 are searched. If no row carries the selected truck name,
                    ' columns 9 to 23 of that result row stay empty; if several rows match, the
                    ' last match's values remain.
                    If 入荷トラック仕様Dgv.Item(1, T3_UtilitySoft.i).Value = 型式仕様 Then

                        ' Column 0 holds the type number. 積載容積1 and 着床時間1 use it directly as a row
                        ' index into this grid, so each type number must equal its own row
                        ' position.
                        Dim 型式番号 As Integer = 入荷トラック仕様Dgv.Item(0, T3_UtilitySoft.i).Value


                        .Item(9, No).Value = 入荷トラック仕様Dgv.Item(1, T3_UtilitySoft.i).Value
                        .Item(10, No).Value = 入荷トラック仕様Dgv.Item(9, T3_UtilitySoft.i).Value

                        ' The branch reads column 5 of the row just chosen. That value always
                        ' matches the combo box choice, because row No was picked from it.
                        If .Item(5, No).Value = "パレット積載" Then

                            .Item(12, No).Value = 積載容積1(型式番号, "パレット積載", .Item(11, No).Value)
                            .Item(14, No).Value = 着床時間1(型式番号, "パレット積載", .Item(11, No).Value)

                        Else
                            .Item(12, No).Value = 積載容積1(型式番号, "ケース直積み", .Item(11, No).Value)
                            .Item(14, No).Value = 着床時間1(型式番号, "ケース直積み", .Item(11, No).Value)
                        End If

                        ' Daily trucks are the method's volume divided by one truck's usable
                        ' volume, so that usable volume must be nonzero.
                        .Item(15, No).Value = .Item(7, No).Value / .Item(12, No).Value
                        .Item(16, No).Value = .Item(15, No).Value * (CDbl(入荷ピーク時物量比Tb.Text) / 100)

                        .Item(17, No).Value = (.Item(16, No).Value * .Item(14, No).Value) / 60

                        ' The waiting area is twice the value in column 10 of the truck's spec
                        ' row.
                        .Item(19, No).Value = 入荷トラック仕様Dgv.Item(10, T3_UtilitySoft.i).Value * 2

                        If .Item(5, No).Value = "パレット積載" Then
                            ' Adding 0.999 before Int rounds up unless the fraction is below
                            ' 0.001. Example: with spec column 12 = 16 and 0.9 peak trucks, 14.4 /
                            ' 10 = 1.44 becomes 2. Case loads need no empty pallets, so they get
                            ' 0.
                            .Item(20, No).Value = Int(((入荷トラック仕様Dgv.Item(12, T3_UtilitySoft.i).Value * .Item(16, No).Value) / 10) + 0.999)
                        Else
                            .Item(20, No).Value = 0
                        End If


                        .Item(21, No).Value = .Item(19, No).Value + .Item(20, No).Value

                        .Item(22, No).Value = 入荷面積倍率Tb.Text
                        ' 面積倍率 is a percentage, so 20 m2 at 150 gives 30 m2 of 入荷スペース.
                        .Item(23, No).Value = .Item(21, No).Value * (.Item(22, No).Value / 100)

                    End If

                Next
            Next

        End With

    End Sub

    ''' <summary>
    ''' Computes one truck's usable volume from its spec row. Columns 6, 7 and 8 are in mm and are
    ''' divided by 1000, and pallet loads lose 0.3 m of the column 8 dimension to the pallet.
    ''' Example: 2,400 x 9,600 x 2,300 mm at 80% gives 2.4 x 9.6 x 2.0 x 0.8 = 36.864 m3 on pallets,
    ''' or 2.4 x 9.6 x 2.3 x 0.8 = 42.394 m3 loose. The rate is passed as Integer, so a fractional
    ''' percentage is rounded first.
    ''' </summary>
    Private Function 積載容積1(ByVal 型名番号 As Integer, ByVal 入荷方式 As String, ByVal 積載率 As Integer) As Double

        With 入荷トラック仕様Dgv

            Dim 型名番号a As Integer = 型名番号
            Dim パレット厚m As Double = 0.3

            Dim パレット幅m As Double = .Item(6, 型名番号a).Value / 1000
            Dim パレット長さm As Double = .Item(7, 型名番号a).Value / 1000
            Dim パレット容積面積m3 As Double = .Item(8, 型名番号a).Value / 1000

            Dim 面積m3 As Double = 0
            Dim 容積容量m3 As Double = 0

            If 入荷方式 = "パレット積載" Then
                面積m3 = パレット幅m * パレット長さm * (パレット容積面積m3 - パレット厚m)
                容積容量m3 = 面積m3 * (積載率 / 100)
            Else
                面積m3 = パレット幅m * パレット長さm * パレット容積面積m3
                容積容量m3 = 面積m3 * (積載率 / 100)
            End If

            Return 容積容量m3

        End With

    End Function


    ''' <summary>
    ''' Returns the docking time in minutes: spec column 13 for pallet loads or column 14 for case
    ''' loads, scaled by the loading rate, plus a fixed 10. Example: 30 at 80% gives 30 x 0.8 + 10 =
    ''' 34.
    ''' </summary>
    Private Function 着床時間1(ByVal 型名番号 As Integer, ByVal 入荷方式 As String, ByVal 積載率 As Integer) As Double

        With 入荷トラック仕様Dgv
            Dim 型名番号a As Integer = 型名番号

            Dim 作業余裕 As Integer = 0
            Dim 振分高さ台数 As Double = 0

            If 入荷方式 = "パレット積載" Then
                振分高さ台数 = .Item(13, 型名番号a).Value * (積載率 / 100)
            Else
                振分高さ台数 = .Item(14, 型名番号a).Value * (積載率 / 100)
            End If

            Return 振分高さ台数 + 10
        End With
    End Function

End Class
