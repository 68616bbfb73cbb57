' Shows shipment statistics from database tables in grids and charts across several tabs: daily
' totals, totals per shipping unit, and ABC analysis. Each grid method runs a query through
' 作業Dgv読込1 into the shared 作業Dgv. It then copies the rows into its own grid under a header row and
' closes each column with a 合計 row. Load must fill the daily totals before the characteristics
' table, because that table divides by totals the daily pass stores in shared fields. The
' case-size estimate then reads volumes from the characteristics table. Chart methods set the
' shared MySQL and ChartName before calling ChartData読込 and Chart表示.
Partial Public Class Tera計算参考_従来計算F
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Order matters: 全データ集計 stores the whole-data totals that 全データ集計から見た特性 divides by, and ケース寸法推定
    ''' reads the case-volume cells that 全データ集計から見た特性 fills.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ファイル確認()

        全データ集計()
        全データ集計から見た特性()
        ケース寸法推定()
        日別集計Chart初期設定()

    End Sub
    ''' <summary>
    ''' Also wired to 物量比Rb.CheckedChanged, which fires both when that option becomes checked and
    ''' when it becomes unchecked, so each switch between actual values and percentages rebuilds the
    ''' grid.
    ''' </summary>
    Private Sub 全データ集計_実数比率G_Enter(sender As Object, e As EventArgs) Handles 全データ集計_実数比率G.Enter, 全データ集計_物量比Rb.CheckedChanged
        全データ集計()
    End Sub

    Private Sub 出荷単位別集計Bt_Click(sender As Object, e As EventArgs) Handles 出荷単位別集計Bt.Click
        Tera計算1_従来計算Tc.SelectedTab = 出荷単位別集計Tp
    End Sub
    ''' <summary>
    ''' Switches to the ABC tab and builds and shows the data; the Pareto chart is drawn only from
    ''' ABC分析計算開始Rb.
    ''' </summary>
    Private Sub ABC分析Bt_Click(sender As Object, e As EventArgs) Handles ABC分析Bt.Click
        Tera計算1_従来計算Tc.SelectedTab = ABC分析Tp
        ABC_Data作成()
        ABCデータDgv表示()
    End Sub

    ''' <summary>
    ''' Fills T230_日別集計Dgv with a header row 0, the days from row 1 and a 合計 row; in percentage mode
    ''' each value is divided by the column total saved on the first actual-value run.
    ''' </summary>
    Sub 全データ集計()

        MyTable = "T230_日別集計"
        MySQL = "SELECT T230_日別集計.* FROM T230_日別集計;"
        作業Dgv読込1(MyTable, MySQL)

        Dim MyCol, MyRow, MyColNo, MyRowNo As Integer
        MyColNo = 作業Dgv.ColumnCount
        MyRowNo = 作業Dgv.RowCount
        With T230_日別集計Dgv
            Dgv書式2(T230_日別集計Dgv) ''書式設定
            ' Row 0 of the target grid gets 作業Dgv's column headers, so every data row is shifted
            ' down by one.
            For MyCol = 0 To MyColNo - 1
                .Item(MyCol, 0).Value = 作業Dgv.Columns(MyCol).HeaderCell.Value : Next


            Dim SUM, Kei As Double
            If 全データ集計_実数Rb.Checked Then
                For MyCol = 0 To MyColNo - 1
                    SUM = 0
                    For MyRow = 0 To MyRowNo - 1
                        .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value
                        ' Column 0 is the day and is not summed.
                        If MyCol >= 1 Then SUM = SUM + 作業Dgv.Item(MyCol, MyRow).Value
                    Next
                    ' After the inner loop MyRow equals MyRowNo, so the total goes into row
                    ' MyRowNo, the same row that received 作業Dgv's last row.
                    If MyCol = 0 Then .Item(MyCol, MyRow).Value = "合計"
                    If MyCol > 0 Then .Item(MyCol, MyRow).Value = SUM
                Next

                ' Runs only on the first actual-value pass: it saves the column totals for the
                ' percentage view and the averages, and fills the day combo once; setting Chk1 = 1
                ' stops later calls from adding the same days again.
                If Chk1 = 0 Then
                    全データ延べ発送先数 = .Item(1, MyRowNo).Value
                    全データ延べアイテム数 = .Item(2, MyRowNo).Value
                    全データ行数 = .Item(3, MyRowNo).Value
                    全データバラ数 = .Item(4, MyRowNo).Value
                    全データケース換算 = .Item(5, MyRowNo).Value
                    全データPL換算 = .Item(6, MyRowNo).Value
                    全データ容積換算 = .Item(7, MyRowNo).Value
                    全データ重量換算 = .Item(8, MyRowNo).Value

                    Dim Max行数 As Integer = 0
                    Dim Max行数Row As Integer = 0
                    ' Rows 1 to Rows.Count - 2 are taken as days. Because the test is <=, a tie
                    ' picks the later day; e.g. 行数 of 120, 150, 150 selects the third day.
                    For MyRow = 1 To .Rows.Count - 2
                        詳細分析日指定Cb.Items.Add(.Item(0, MyRow).Value)
                        If Max行数 <= .Item(3, MyRow).Value Then
                            Max行数Row = MyRow
                            Max行数 = .Item(3, MyRow).Value
                        End If
                    Next
                    詳細分析日指定Cb.Text = .Item(0, Max行数Row).Value

                    Chk1 = 1

                End If
            Else '100%
                ' The query is the same as above, so MyColNo and MyRowNo from the first load still
                ' match the reloaded 作業Dgv.
                MyTable = "T230_日別集計"
                MySQL = "SELECT T230_日別集計.* FROM T230_日別集計;"
                作業Dgv読込1(MyTable, MySQL)
                For MyCol = 0 To MyColNo - 1
                    SUM = 0
                    ' Kei is the column total saved when Chk1 was 0; e.g. a day with 300 lines out
                    ' of 全データ行数 1,200 shows 25, and the 合計 row adds back to about 100.
                    If MyCol = 1 Then Kei = 全データ延べ発送先数
                    If MyCol = 2 Then Kei = 全データ延べアイテム数
                    If MyCol = 3 Then Kei = 全データ行数
                    If MyCol = 4 Then Kei = 全データバラ数
                    If MyCol = 5 Then Kei = 全データケース換算
                    If MyCol = 6 Then Kei = 全データPL換算
                    If MyCol = 7 Then Kei = 全データ容積換算
                    If MyCol = 8 Then Kei = 全データ重量換算

                    For MyRow = 0 To MyRowNo - 1
                        If MyCol = 0 Then
                            .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value
                        Else
                            .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value / Kei * 100
                            SUM = SUM + .Item(MyCol, MyRow + 1).Value
                        End If
                    Next
                    If MyCol = 0 Then .Item(MyCol, MyRow).Value = "合計"
                    If MyCol > 0 Then .Item(MyCol, MyRow).Value = SUM

                Next

            End If

            'Mono は値を入れても AllCells の列幅を合わせ直さないので、入れ終えてから合わせる (Windows は値が変わる度に合わせる)
            .AutoResizeColumns()
        End With
        ' Reads the first row of T130_全出荷集計 for the destination and item counts of the whole
        ' period, kept apart from the 延べ totals above, which add up the daily counts. With "#,###"
        ' a zero count shows as an empty box.
        MyTable = "T130_全出荷集計"
        MySQL = "SELECT T130_全出荷集計.出荷先数, T130_全出荷集計.[アイテム数] FROM T130_全出荷集計"
        作業Dgv読込1(MyTable, MySQL)

        全データ発送先数 = 作業Dgv.Item(0, 0).Value
        全データアイテム数 = 作業Dgv.Item(1, 0).Value

        全発送先数Tb.Text = 全データ発送先数.ToString("#,###")
        全アイテム数Tb.Text = 全データアイテム数.ToString("#,###")


        GC.Collect() : GC.WaitForPendingFinalizers()

    End Sub
    ''' <summary>
    ''' Builds a header row plus five measures: averages from the stored totals in column 1, and
    ''' maximum and minimum in columns 2 and 3, taken from queries sorted descending.
    ''' </summary>
    Sub 全データ集計から見た特性()

        Dim MyCol, MyRow As Integer
        With 全データ集計から見た特性Dgv
            Dgv書式(全データ集計から見た特性Dgv, 4, 6, 1)
            MyCol = 0 : MyRow = 0
            .Item(MyCol, MyRow).Value = " 項   目" : MyCol = MyCol + 1
            MyRow = 0 : .Item(MyCol, MyRow).Value = "平  均" : MyCol = MyCol + 1
            MyRow = 0 : .Item(MyCol, MyRow).Value = "最  大" : MyCol = MyCol + 1
            MyRow = 0 : .Item(MyCol, MyRow).Value = "最  小"

            MyCol = 0 : MyRow = 1 : .Item(MyCol, MyRow).Value = "ケース入数"
            MyCol = 0 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = "ケース容積m3"
            MyCol = 0 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = "ケース重量Kg"
            MyCol = 0 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = "PL積付数"
            MyCol = 0 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = "行数/出荷先"
            ' Averages are ratios of whole-data totals: e.g. バラ数 24,000 over ケース換算 2,000 gives 12
            ' pieces per case, and ケース換算 2,000 over PL換算 50 gives 40 cases per pallet.
            MyCol = 1 : MyRow = 1 : .Item(MyCol, MyRow).Value = 全データバラ数 / 全データケース換算
            ' "#.##0" always shows three decimals, drops a zero integer part and pads to 7
            ' characters, so 0.025 becomes "   .025"; "#.#0" gives two decimals. ケース寸法推定 later
            ' reads these formatted cells back as numbers.
            MyCol = 1 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = String.Format("{0,7:#.##0}", 全データ容積換算 / 全データケース換算)
            MyCol = 1 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = String.Format("{0,7:#.#0}", 全データ重量換算 / 全データケース換算)
            MyCol = 1 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = 全データケース換算 / 全データPL換算
            ' Divides total lines by column 1 (出荷先) of the last row of T230_日別集計Dgv; e.g. 12,000
            ' lines over 3,000 destinations gives 4.
            MyCol = 1 : MyRow = MyRow + 1 : .Item(MyCol, MyRow).Value = 全データ行数 / T230_日別集計Dgv.Item(1, T230_日別集計Dgv.RowCount - 1).Value

            MyTable = "ケース入数"
            MySQL = "SELECT T000_出荷データ.出荷日, T000_出荷データ.[ケース入数] FROM T000_出荷データ ORDER BY T000_出荷データ.[ケース入数] DESC;"

            作業Dgv読込1(MyTable, MySQL)
            ' Sorted descending, so row 0 is the maximum, and RowCount - 2 is taken as the last
            ' data row for the minimum.
            MyCol = 2 : MyRow = 1 : .Item(MyCol, MyRow).Value = 作業Dgv.Item(1, 0).Value
            MyCol = 3 : MyRow = 1 : .Item(MyCol, MyRow).Value = 作業Dgv.Item(1, 作業Dgv.RowCount - 2).Value

            MyTable = "ケース容積"
            MySQL = "SELECT T000_出荷データ.[アイテム], T000_出荷データ.[ケース容積] FROM T000_出荷データ  ORDER BY T000_出荷データ.[ケース容積] DESC;"
            作業Dgv読込1(MyTable, MySQL)
            MyCol = 2 : MyRow = 2 : .Item(MyCol, MyRow).Value = String.Format("{0,7:#.##0}", 作業Dgv.Item(1, 0).Value)
            MyCol = 3 : MyRow = 2 : .Item(MyCol, MyRow).Value = String.Format("{0,7:#.##0}", 作業Dgv.Item(1, 作業Dgv.RowCount - 2).Value)

            MyTable = "ケース重量"
            MySQL = "SELECT T000_出荷データ.出荷日, T000_出荷データ.[ケース重量] FROM T000_出荷データ ORDER BY T000_出荷データ.[ケース重量] DESC;"
            作業Dgv読込1(MyTable, MySQL)
            MyCol = 2 : MyRow = 3 : .Item(MyCol, MyRow).Value = String.Format("{0,7:#.#0}", 作業Dgv.Item(1, 0).Value)
            MyCol = 3 : MyRow = 3 : .Item(MyCol, MyRow).Value = String.Format("{0,7:#.#0}", 作業Dgv.Item(1, 作業Dgv.RowCount - 2).Value)

            MyTable = "PL積付数"
            MySQL = "SELECT T000_出荷データ.出荷日, T000_出荷データ.PLケース積付数 FROM T000_出荷データ ORDER BY T000_出荷データ.PLケース積付数 DESC;"
            作業Dgv読込1(MyTable, MySQL)
            MyCol = 2 : MyRow = 4 : .Item(MyCol, MyRow).Value = 作業Dgv.Item(1, 0).Value
            MyCol = 3 : MyRow = 4 : .Item(MyCol, MyRow).Value = 作業Dgv.Item(1, 作業Dgv.RowCount - 2).Value

            MyTable = "行数/出荷先"
            ' Groups by day and destination and counts lines per group; column 2 is that count, so
            ' the max and min are lines per destination on one day.
            MySQL = "SELECT T000_出荷データ.出荷日, T000_出荷データ.出荷先, Count(T000_出荷データ.行連番) AS 行連番のカウント, Sum(T000_出荷データ.[バラ数]) AS バラ数の合計 FROM T000_出荷データ GROUP BY T000_出荷データ.出荷日, T000_出荷データ.出荷先 ORDER BY Count(T000_出荷データ.行連番) DESC;"
            作業Dgv読込1(MyTable, MySQL)
            MyCol = 2 : MyRow = 5 : .Item(MyCol, MyRow).Value = 作業Dgv.Item(2, 0).Value
            MyCol = 3 : MyRow = 5 : .Item(MyCol, MyRow).Value = 作業Dgv.Item(2, 作業Dgv.RowCount - 2).Value

            'Mono: 全データ集計 と同じく、入れ終えてから列幅を合わせる
            .AutoResizeColumns()
        End With

        GC.Collect() : GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Turns each case volume (average, max, min) from the characteristics table into box
    ''' dimensions in millimetres with fixed 5:4:3 proportions for W, D and H.
    ''' </summary>
    Sub ケース寸法推定()
        Dim i As Integer
        Dim MyD, MyVol As Double
        Dim W, D, H As Double

        With 全データ集計から見た特性Dgv
            ' Row 2, column 1 is the average case volume in m3; multiplying by 1e9 converts it to
            ' mm3.
            MyVol = .Item(1, 2).Value * 1000000000.0
            ' W×D×H = 60·i³ grows in steps of 10 until it reaches the volume; W and D are kept and
            ' H is cut down to a multiple of 10. E.g. 30,000,000 mm3: i = 80 gives 400×320×240 =
            ' 30,720,000, then H = Int(30,000,000 / 128,000 / 10) × 10 = 230. If even i = 1000 is
            ' too small, the last pass leaves W 5000, D 4000, H 3000.
            For i = 10 To 1000 Step 10
                W = 5 * i
                D = 4 * i
                H = 3 * i
                MyD = W * D * H
                If MyD >= MyVol Then
                    H = Int(MyVol / (W * D) / 10) * 10
                    Exit For
                End If

            Next
            MidW_L.Text = "W= " & W
            MidD_L.Text = "D= " & D
            MidH_L.Text = "h= " & H

            ' Column 2 of row 2 is the largest case volume.
            MyVol = .Item(2, 2).Value * 1000000000.0

            For i = 10 To 1000 Step 10
                W = 5 * i
                D = 4 * i
                H = 3 * i
                MyD = W * D * H
                If MyD >= MyVol Then
                    H = Int(MyVol / (W * D) / 10) * 10
                    Exit For
                End If

            Next

            MaxW_L.Text = "W= " & W
            MaxD_L.Text = "D= " & D
            MaxH_L.Text = "h= " & H

            ' Column 3 of row 2 is the smallest case volume.
            MyVol = .Item(3, 2).Value * 1000000000.0
            For i = 10 To 1000 Step 10
                W = 5 * i
                D = 4 * i
                H = 3 * i
                MyD = W * D * H
                If MyD >= MyVol Then
                    H = Int(MyVol / (W * D) / 10) * 10
                    Exit For
                End If

            Next

            MinW_L.Text = "W= " & W
            MinD_L.Text = "D= " & D
            MinH_L.Text = "h= " & H

        End With

    End Sub
    ''' <summary>
    ''' ChartData読込 receives the query, and Chart表示, which takes no arguments, draws the chart set
    ''' in ChartName just before the call.
    ''' </summary>
    Sub 日別集計Chart初期設定()

        MySQL = "SELECT T230_日別集計.出荷日, T230_日別集計.出荷先, T230_日別集計.[アイテム数], T230_日別集計.行数 FROM T230_日別集計;"
        作業テーブル名Tb.Text = "日別集計Chart_表示1"
        ChartData読込(MySQL)
        ChartName = 日別集計Chart
        Chart表示()

    End Sub
    ''' <summary>
    ''' Wired to MouseCaptureChanged of the three option buttons rather than CheckedChanged;
    ''' whichever option is checked at that moment picks the query.
    ''' </summary>
    Private Sub 表示1Rb_MouseCaptureChanged(sender As Object, e As EventArgs) Handles 日別集計Chart表示1Rb.MouseCaptureChanged, 日別集計Chart表示2Rb.MouseCaptureChanged, 日別集計Chart表示3Rb.MouseCaptureChanged
        If 日別集計Chart表示1Rb.Checked Then
            MySQL = "SELECT T230_日別集計.出荷日, T230_日別集計.出荷先, T230_日別集計.[アイテム数], T230_日別集計.行数 FROM T230_日別集計;"
            作業テーブル名Tb.Text = "日別集計Chart_表示1"
        ElseIf 日別集計Chart表示2Rb.Checked Then
            MySQL = "SELECT T230_日別集計.出荷日, T230_日別集計.[バラ数], T230_日別集計.[ケース換算] FROM T230_日別集計;"
            作業テーブル名Tb.Text = "日別集計Chart_表示2"
        Else
            ' Right(出荷日, 4) keeps the last four characters of the date as the label, and Int(x +
            ' 0.5) rounds to the nearest whole number, e.g. 12.5 pallets becomes 13; weight is
            ' divided by 1000 for tonnes, so 2,600 kg becomes 3.
            MySQL = "SELECT Right([T230_日別集計]![出荷日],4) AS 出荷日, Int([T230_日別集計]![PL換算]+0.5) AS PL換算, Int([T230_日別集計]![容積換算m3]+0.5) AS 容積換算m3, Int([T230_日別集計]![重量換算Kg]/1000+0.5) AS 重量換算ﾄﾝ From T230_日別集計;"
            作業テーブル名Tb.Text = "日別集計Chart_表示3"
        End If
        ChartData読込(MySQL)
        ChartName = 日別集計Chart
        Chart表示()

        GC.Collect() : GC.WaitForPendingFinalizers()

    End Sub

    ''' <summary>
    ''' Each flag is set to 1 the first time its tab is selected, and later selections leave early;
    ''' the handler does nothing else with the flags.
    ''' </summary>
    Private Sub Tera計算1_従来計算Tc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tera計算1_従来計算Tc.SelectedIndexChanged
        Select Case Tera計算1_従来計算Tc.SelectedIndex
            Case 0
                If 全データ集計Chk = 1 Then Exit Sub
                全データ集計Chk = 1
            Case 1
                If 出荷単位別集計Chk = 1 Then Exit Sub
                出荷単位別集計Chk = 1
            Case 2
                If 各区分集計chk = 1 Then Exit Sub
                各区分集計chk = 1
            Case 3
                If ABC分析Chk = 1 Then Exit Sub
                ABC分析Chk = 1
        End Select

    End Sub
    ''' <summary>
    ''' Also handles the tab page's Enter, so both tables and the chart are rebuilt each time the
    ''' page is entered; the start button is hidden after the first run.
    ''' </summary>
    Private Sub 出荷単位別集計_表示開始Bt_Click(sender As Object, e As EventArgs) Handles 出荷単位別集計_表示開始Bt.Click, 出荷単位別集計Tp.Enter
        出荷単位別集計_表示開始Bt.Visible = False
        出荷単位別集計1()
        出荷単位別集計2()
        出荷単位別集計Chart初期設定()

    End Sub
    ''' <summary>
    ''' CheckedChanged on one of the two sort options fires on both check and uncheck, so either
    ''' switch re-sorts the grid.
    ''' </summary>
    Private Sub 出荷単位SortRb_CheckedChanged(sender As Object, e As EventArgs) Handles 出荷単位SortRb.CheckedChanged
        出荷単位別集計1()

    End Sub

    Private Sub 出荷単位別集計2_比率Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 出荷単位別集計2_比率Rb.CheckedChanged
        出荷単位別集計2()
    End Sub

    Private Sub 出荷単位別集計_戻るBt_Click(sender As Object, e As EventArgs) Handles 出荷単位別集計_戻るBt.Click
        Tera計算1_従来計算Tc.SelectedTab = 全データ集計Tp

    End Sub

    ''' <summary>
    ''' Copies T330 into 出荷単位別集計Dgv, sorted by day then unit when 日別SortRb is checked, otherwise by
    ''' unit then day.
    ''' </summary>
    Sub 出荷単位別集計1()

        MyTable = "T330_日別出荷単位別集計"
        If 日別SortRb.Checked Then
            MySQL = "SELECT T330_日別出荷単位別集計.* FROM T330_日別出荷単位別集計 ORDER BY T330_日別出荷単位別集計.出荷日, T330_日別出荷単位別集計.出荷単位;"
        Else
            MySQL = "SELECT T330_日別出荷単位別集計.* FROM T330_日別出荷単位別集計 ORDER BY T330_日別出荷単位別集計.出荷単位, T330_日別出荷単位別集計.出荷日;"
        End If
        作業Dgv読込1(MyTable, MySQL)


        Dim MyCol, MyRow, MyColNo, MyRowNo As Integer
        Dim MyStartCol As Integer = 2 '' 0=出荷日、1=出荷単位 

        Dim SUM, Kei As Double

        ' Here MyColNo and MyRowNo are last indexes and the loops below run inclusive, unlike in
        ' 全データ集計.
        MyColNo = 作業Dgv.ColumnCount - 1
        MyRowNo = 作業Dgv.RowCount - 1

        With 出荷単位別集計Dgv

            Dgv書式2(出荷単位別集計Dgv) ''書式設定
            For MyCol = 0 To MyColNo
                .Item(MyCol, 0).Value = 作業Dgv.Columns(MyCol).HeaderCell.Value : Next
            For MyCol = 0 To MyColNo
                SUM = 0
                For MyRow = 0 To MyRowNo
                    .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value
                    ' Columns 0 and 1 are day and unit, so sums start at column 2.
                    If MyCol >= 2 Then SUM = SUM + 作業Dgv.Item(MyCol, MyRow).Value
                Next

                ' After the loop MyRow is MyRowNo + 1, the row that took 作業Dgv's last row. 合計 goes
                ' under the unit column, and sums are padded to 7 as "#,###", e.g. 12345 becomes "
                ' 12,345".
                If MyCol = 1 Then .Item(MyCol, MyRow).Value = "合計"
                If MyCol > 1 Then .Item(MyCol, MyRow).Value = String.Format("{0,7:#,###}", SUM)
            Next
        End With

        GC.Collect() : GC.WaitForPendingFinalizers()

    End Sub
    ''' <summary>
    ''' Sums T330 per shipping unit into one row per unit plus a 合計 row, shown either as actual
    ''' values or as each unit's share of its column total.
    ''' </summary>
    Sub 出荷単位別集計2()

        MySQL = "SELECT T330_日別出荷単位別集計.出荷単位, Sum(T330_日別出荷単位別集計.出荷先数) AS 出荷先数, Sum(T330_日別出荷単位別集計.[アイテム数]) AS アイテム数, Sum(T330_日別出荷単位別集計.行数) AS 行数, Sum(T330_日別出荷単位別集計.[バラ数]) AS バラ数, Sum(T330_日別出荷単位別集計.[ケース換算]) AS ケース換算, Sum(T330_日別出荷単位別集計.PL換算) AS PL換算, Sum(T330_日別出荷単位別集計.容積換算m3) AS 容積換算m3, Sum(T330_日別出荷単位別集計.重量換算Kg) AS 重量換算Kg FROM T330_日別出荷単位別集計 GROUP BY T330_日別出荷単位別集計.出荷単位;"
        MyTable = "全データから見た物量比Dgv"
        作業Dgv読込1(MyTable, MySQL)

        Dim MyCol, MyRow, MyColNo, MyRowNo As Integer
        MyColNo = 作業Dgv.ColumnCount
        MyRowNo = 作業Dgv.RowCount


        With 出荷単位別集計2Dgv
            Dgv書式2(出荷単位別集計2Dgv) ''書式設定

            Dim SUM As Double
            Dim 全データ As Double
            '出荷単位別の合計 (出荷先・アイテムは単位ごとに数えるので重なる) は同じ名前の Static に持ち、全データ集計の比率表示が割る全体の合計は上書きしない
            Static 全データ延べ発送先数, 全データ延べアイテム数, 全データ行数, 全データバラ数, 全データケース換算, 全データPL換算, 全データ容積換算, 全データ重量換算 As Double
            ' The Static totals start at 0 and keep their values between calls, so the percentage
            ' view divides by the totals from the last actual-value run of this method.
            For MyCol = 0 To MyColNo - 1
                .Item(MyCol, 0).Value = 作業Dgv.Columns(MyCol).HeaderCell.Value : Next

            ' The 実数 branch keeps the per-unit sums for the 比率 view of this table only.
            If 出荷単位別集計2_実数Rb.Checked Then
                For MyCol = 0 To MyColNo - 1
                    SUM = 0
                    For MyRow = 0 To MyRowNo - 1
                        .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value
                        If MyCol >= 1 Then SUM = SUM + 作業Dgv.Item(MyCol, MyRow).Value
                    Next
                    If MyCol = 0 Then .Item(MyCol, MyRow).Value = "合計"
                    If MyCol > 0 Then .Item(MyCol, MyRow).Value = SUM

                Next

                全データ延べ発送先数 = .Item(1, MyRowNo).Value
                全データ延べアイテム数 = .Item(2, MyRowNo).Value
                全データ行数 = .Item(3, MyRowNo).Value
                全データバラ数 = .Item(4, MyRowNo).Value
                全データケース換算 = .Item(5, MyRowNo).Value
                全データPL換算 = .Item(6, MyRowNo).Value
                全データ容積換算 = .Item(7, MyRowNo).Value
                全データ重量換算 = .Item(8, MyRowNo).Value
            Else '100%


                ' E.g. ケース出荷 with ケース換算 300 out of a 1,200 total shows 25; the 合計 row adds the
                ' shares back to about 100.
                For MyCol = 0 To MyColNo - 1
                    SUM = 0
                    If MyCol = 1 Then 全データ = 全データ延べ発送先数
                    If MyCol = 2 Then 全データ = 全データ延べアイテム数
                    If MyCol = 3 Then 全データ = 全データ行数
                    If MyCol = 4 Then 全データ = 全データバラ数
                    If MyCol = 5 Then 全データ = 全データケース換算
                    If MyCol = 6 Then 全データ = 全データPL換算
                    If MyCol = 7 Then 全データ = 全データ容積換算
                    If MyCol = 8 Then 全データ = 全データ重量換算

                    For MyRow = 0 To MyRowNo - 1
                        If MyCol = 0 Then
                            .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value
                        Else
                            .Item(MyCol, MyRow + 1).Value = 作業Dgv.Item(MyCol, MyRow).Value / 全データ * 100
                            SUM = SUM + .Item(MyCol, MyRow + 1).Value
                        End If
                    Next
                    If MyCol = 0 Then .Item(MyCol, MyRow).Value = "合計"
                    If MyCol > 0 Then .Item(MyCol, MyRow).Value = SUM

                Next

            End If

            'Mono: 全データ集計 と同じく、入れ終えてから列幅を合わせる
            .AutoResizeColumns()
        End With

        GC.Collect() : GC.WaitForPendingFinalizers()

    End Sub
    ''' <summary>
    ''' Opens on the ケースバラ出荷 unit with view 1; the unit is placed between doubled quotes, giving a
    ''' quoted string literal in the SQL.
    ''' </summary>
    Sub 出荷単位別集計Chart初期設定()
        Dim 出荷単位 As String = "ケースバラ出荷"
        MySQL = "SELECT T330_日別出荷単位別集計.出荷日, T330_日別出荷単位別集計.出荷先数, T330_日別出荷単位別集計.[アイテム数], T330_日別出荷単位別集計.行数 FROM T330_日別出荷単位別集計 WHERE (((T330_日別出荷単位別集計.出荷単位)=""" & 出荷単位 & """));"
        作業テーブル名Tb.Text = "出荷単位別集計Chart_表示1"
        ChartData読込(MySQL)
        ChartName = 出荷単位別集計Chart
        Chart表示()

    End Sub
    ''' <summary>
    ''' Only 表示2 and 表示3 are wired, but any switch among the three views checks or unchecks one of
    ''' them, and CheckedChanged fires on both, so every switch redraws.
    ''' </summary>
    Private Sub 出荷単位別集計_表示2Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 出荷単位別集計_表示3Rb.CheckedChanged, 出荷単位別集計_表示2Rb.CheckedChanged
        出荷単位別集計Chart変更()

    End Sub
    ''' <summary>
    ''' The same reasoning covers the unit options: any switch among the three checks or unchecks
    ''' either バラ or ケース.
    ''' </summary>
    Private Sub 出荷単位別集計_ケース単位出荷Rb_CheckedChanged(sender As Object, e As EventArgs) Handles 出荷単位別集計_バラ単位出荷Rb.CheckedChanged, 出荷単位別集計_ケース単位出荷Rb.CheckedChanged
        出荷単位別集計Chart変更()
    End Sub
    ''' <summary>
    ''' If no view option is checked, MySQL is not reassigned and the previous query runs again.
    ''' </summary>
    Sub 出荷単位別集計Chart変更()
        Dim 出荷単位 As String = ""
        If 出荷単位別集計_ケースバラ単位出荷Rb.Checked Then 出荷単位 = "ケースバラ出荷"
        If 出荷単位別集計_ケース単位出荷Rb.Checked Then 出荷単位 = "ケース出荷"
        If 出荷単位別集計_バラ単位出荷Rb.Checked Then 出荷単位 = "バラ出荷"

        If 出荷単位別集計_表示1Rb.Checked Then
            MySQL = "SELECT T330_日別出荷単位別集計.出荷日, T330_日別出荷単位別集計.出荷単位, T330_日別出荷単位別集計.出荷先数, T330_日別出荷単位別集計.[アイテム数], T330_日別出荷単位別集計.行数 FROM T330_日別出荷単位別集計 WHERE (((T330_日別出荷単位別集計.出荷単位)=""" & 出荷単位 & """));"
            作業テーブル名Tb.Text = "出荷単位別集計Chart_表示1"
        End If
        If 出荷単位別集計_表示2Rb.Checked Then
            MySQL = "SELECT T330_日別出荷単位別集計.出荷日, T330_日別出荷単位別集計.出荷単位, T330_日別出荷単位別集計.[バラ数], T330_日別出荷単位別集計.[ケース換算] FROM T330_日別出荷単位別集計 WHERE (((T330_日別出荷単位別集計.出荷単位)=""" & 出荷単位 & """));"
            作業テーブル名Tb.Text = "出荷単位別集計Chart_表示2"
        End If
        If 出荷単位別集計_表示3Rb.Checked Then
            ' Weight is divided by 1000 for tonnes but, unlike the daily third view, is not
            ' rounded.
            MySQL = "SELECT T330_日別出荷単位別集計.出荷日, T330_日別出荷単位別集計.PL換算, T330_日別出荷単位別集計.容積換算m3, [T330_日別出荷単位別集計]![重量換算Kg]/1000 AS 重量換算ﾄﾝ FROM T330_日別出荷単位別集計 WHERE (((T330_日別出荷単位別集計.出荷単位)=""" & 出荷単位 & """));"
            作業テーブル名Tb.Text = "出荷単位別集計Chart_表示3"
        End If

        ChartData読込(MySQL)
        ChartName = 出荷単位別集計Chart
        Chart表示()

        GC.Collect() : GC.WaitForPendingFinalizers()

    End Sub

    Private Sub 区分集計_再計算Bt_Click(sender As Object, e As EventArgs) Handles 区分集計_再計算Bt.Click

    End Sub

    ''' <summary>
    ''' Builds and shows the ABC data, then draws the Pareto chart, in that order.
    ''' </summary>
    Private Sub ABC分析計算開始Rb_Click_1(sender As Object, e As EventArgs) Handles ABC分析計算開始Rb.Click

        ABC_Data作成()
        ABCデータDgv表示()
        ABCパレート図作成()

    End Sub

End Class
