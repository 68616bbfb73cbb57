' Loads the case/piece shipment analysis tables into grids, derives operating hours and the
' peak-hour share, fills the ship-date selector and runs the centre sizing calculation chain. The
' shared object Tera計算k1 carries the table name, SQL text, target grid and loop counters (i, j)
' between calls, and Tera計算K4.Dgv表示 fills a grid from them. 全計算開始 runs the steps in a fixed
' sequence, from the stock item count through to the site calculation. The stock estimate reads
' grids and text boxes filled earlier: the IQ grids loaded here, 出荷データ_全出荷集計1Dgv, and the item
' counts written by 全在庫アイテム数設定.
Partial Public Class 配送センター規模計算_改5From
    Inherits Form

    ''' <summary>
    ''' Every grid is loaded the same way: set the table name, set the SQL, assign the target grid,
    ''' then call Dgv表示. Ordering by ship date and then rank keeps all rows for one date together,
    ''' and 出荷Iランク別集計Dgv作成 depends on that when it reads five consecutive rank rows for a date.
    ''' </summary>
    Private Sub 全データ作業Dgv作成()
        Tera計算k1.MyTable1 = "TA10_ケースバラデータEIQDgv"
        Tera計算k1.MySQL1 = "SELECT TA10_ケースバラデータEIQ.* FROM TA10_ケースバラデータEIQ ORDER BY TA10_ケースバラデータEIQ.出荷日, TA10_ケースバラデータEIQ.GPLEランク, TA10_ケースバラデータEIQ.GPLIランク;"
        Tera計算k1.Dgv = TA10_ケースバラデータEIQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA10_ケースバラデータEQDgv"
        Tera計算k1.MySQL1 = "SELECT TA10_ケースバラデータEQ.* FROM TA10_ケースバラデータEQ ORDER BY TA10_ケースバラデータEQ.出荷日, TA10_ケースバラデータEQ.GPLEランク;"
        Tera計算k1.Dgv = TA10_ケースバラデータEQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA10_ケースバラデータIQDgv"
        Tera計算k1.MySQL1 = "SELECT TA10_ケースバラデータIQ.* FROM TA10_ケースバラデータIQ ORDER BY TA10_ケースバラデータIQ.出荷日, TA10_ケースバラデータIQ.GPLIランク;"
        Tera計算k1.Dgv = TA10_ケースバラデータIQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA20_ケースデータEIQDgv"
        Tera計算k1.MySQL1 = "SELECT TA20_ケースデータEIQ.* FROM TA20_ケースデータEIQ ORDER BY TA20_ケースデータEIQ.出荷日, TA20_ケースデータEIQ.GPLEランク, TA20_ケースデータEIQ.GPLIランク;"
        Tera計算k1.Dgv = TA20_ケースデータEIQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA20_ケースデータEQDgv"
        Tera計算k1.MySQL1 = "SELECT TA20_ケースデータEQ.* FROM TA20_ケースデータEQ ORDER BY TA20_ケースデータEQ.出荷日, TA20_ケースデータEQ.GPLEランク;"
        Tera計算k1.Dgv = TA20_ケースデータEQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA20_ケースデータIQDgv"
        Tera計算k1.MySQL1 = "SELECT TA20_ケースデータIQ.* FROM TA20_ケースデータIQ ORDER BY TA20_ケースデータIQ.出荷日, TA20_ケースデータIQ.GPLIランク;"
        Tera計算k1.Dgv = TA20_ケースデータIQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA30_バラデータEIQDgv"
        Tera計算k1.MySQL1 = "SELECT TA30_バラデータEIQ.* FROM TA30_バラデータEIQ ORDER BY TA30_バラデータEIQ.出荷日, TA30_バラデータEIQ.GPLEランク, TA30_バラデータEIQ.GPLIランク;"
        Tera計算k1.Dgv = TA30_バラデータEIQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA30_バラデータEQDgv"
        Tera計算k1.MySQL1 = "SELECT TA30_バラデータEQ.* FROM TA30_バラデータEQ ORDER BY TA30_バラデータEQ.出荷日, TA30_バラデータEQ.GPLEランク;"
        Tera計算k1.Dgv = TA30_バラデータEQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算k1.MyTable1 = "TA30_バラデータIQDgv"
        Tera計算k1.MySQL1 = "SELECT TA30_バラデータIQ.* FROM TA30_バラデータIQ ORDER BY TA30_バラデータIQ.出荷日, TA30_バラデータIQ.GPLIランク;"
        Tera計算k1.Dgv = TA30_バラデータIQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)

        ' This grid is not read from a TA40 table. It aggregates T200 by shipping category and
        ' date, and keeps only the groups whose Bケ sum is above zero.
        Tera計算k1.MyTable1 = "TA40_バラデータEQDgv"   'TA40_バラデータEQ
        Tera計算k1.MySQL1 = "SELECT T200.出荷区分, T200.出荷日, Sum(T200.Bケ) AS Bケの合計, Sum(T200.B容) AS B容の合計 FROM T200 GROUP BY T200.出荷区分, T200.出荷日 HAVING (((Sum(T200.Bケ))>0)) ORDER BY T200.出荷区分, T200.出荷日;"
        Tera計算k1.Dgv = TA40_バラデータEQDgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)

    End Sub

    ''' <summary>
    ''' After the sort, row 0 holds the time band with the most picks. Column 0 is read as the date,
    ''' column 1 as the time band and column 5 as the volume.
    ''' </summary>
    Private Sub 稼働時間及びピーク物量()
        Tera計算k1.MyTable1 = "T620_稼働時間日別集計"
        Tera計算k1.MySQL1 = "SELECT T620_稼働時間日別集計.* FROM T620_稼働時間日別集計;"
        Tera計算k1.Dgv = 稼働時間及びピーク物量Dgv : Tera計算K4.Dgv表示(Tera計算k1.MyTable1, Tera計算k1.MySQL1, Tera計算k1.Dgv)
        Tera計算K4.Dgv書式(Tera計算k1.Dgv)

        Tera計算k1.Dgv.Sort(Tera計算k1.Dgv.Columns("出庫回数"), System.ComponentModel.ListSortDirection.Descending)
        Tera計算k1.Dgv.Sort(Tera計算k1.Dgv.Columns("出庫回数"), System.ComponentModel.ListSortDirection.Descending)
        Tera計算k1.ピーク出荷時間帯 = CStr(Tera計算k1.Dgv(1, 0).Value)
        Tera計算k1.ピーク時間帯の出荷日 = CStr(Tera計算k1.Dgv(0, 0).Value)
        Tera計算k1.ピーク時間帯の物量 = CStr(Tera計算k1.Dgv(5, 0).Value)
        ' The start time begins at "24:00:00" so that any earlier band replaces it. The end time
        ' begins empty so that the first row's band replaces it.
        Dim 開始時間 As String = "24:00:00"
        Dim 終了時間 As String = ""
        Tera計算k1.ピーク時間帯の出荷日全物量 = CStr(0)
        ' The last grid row is excluded from the scan.
        For Tera計算k1.i = 0 To Tera計算k1.Dgv.RowCount - 2
            If 開始時間 > Tera計算k1.Dgv(1, Tera計算k1.i).Value Then
                開始時間 = Tera計算k1.Dgv(1, Tera計算k1.i).Value
            End If
            If 終了時間 < Tera計算k1.Dgv(1, Tera計算k1.i).Value Then
                終了時間 = Tera計算k1.Dgv(1, Tera計算k1.i).Value
            End If

            ' Adds up the volume of every row on the peak date, giving the whole-day total that
            ' the peak band is compared with.
            If Tera計算k1.ピーク時間帯の出荷日 = Tera計算k1.Dgv(0, Tera計算k1.i).Value Then
                Tera計算k1.ピーク時間帯の出荷日全物量 = Tera計算k1.ピーク時間帯の出荷日全物量 + Tera計算k1.Dgv(5, Tera計算k1.i).Value
            End If
        Next
        ' The peak share is a percentage of that day's total. For example, a peak of 300 against a
        ' day total of 1200 gives 25. A day total of 0 makes the Double division non-finite.
        Tera計算k1.ピーク時間帯物量比 = (CDbl(Tera計算k1.ピーク時間帯の物量) / CDbl(Tera計算k1.ピーク時間帯の出荷日全物量)) * 100
        ピーク時間帯物量比Tb.Text = CStr(Tera計算k1.ピーク時間帯物量比)

        Dim time0 As DateTime = Convert.ToDateTime(開始時間)
        Dim time1 As DateTime = Convert.ToDateTime(終了時間)
        ' Span from the earliest to the latest time-band value; for example, 08:00:00 to 17:30:00
        ' is shown as 09:30.
        Dim diff As TimeSpan = (time1 - time0)
        出荷作業時間Tb.Text = diff.ToString("hh\:mm")

        ピーク日時L.Text = "ピーク日時:" & CStr(Tera計算k1.ピーク時間帯の出荷日) & " " & CStr(Tera計算k1.ピーク出荷時間帯)

    End Sub

    ''' <summary>
    ''' Fills the ship-date combo with two fixed entries followed by each date in column 0 of the
    ''' daily summary, then selects the average entry.
    ''' </summary>
    Private Sub 出荷日ComboBox設定()

        Dim i As Integer = 0
        Dim 最大出荷日 As Integer = 0
        Dim 最大出荷数 As Integer = 0
        最大出荷数 = 出荷データ_日別全出荷集計Dgv.RowCount
        Dim 最大物量日 As Integer = 0
        With Me.出荷日ComB
            .Items.Clear()
            .Items.Add("全データ平均")
            .Items.Add("全データ")
            For i = 0 To 出荷データ_日別全出荷集計Dgv.RowCount - 2
                .Items.Add(出荷データ_日別全出荷集計Dgv(0, i).Value)
                If 最大出荷数 <= 出荷データ_日別全出荷集計Dgv(3, i).Value Then
                    最大物量日 = i
                    最大出荷数 = 出荷データ_日別全出荷集計Dgv(3, i).Value
                End If
            Next
            .Text = "全データ平均"
        End With

    End Sub

    ''' <summary>
    ''' Unchecking the button rebuilds the daily summary through 全出荷日別集計. Checking it turns each
    ''' value in columns 1 onward into a percentage of the matching column in row 0 of 全出荷集計1Dgv;
    ''' for example, 50 against a total of 200 becomes 25. Column 0 (the date) is left as it is.
    ''' </summary>
    Private Sub 日別物量比率Rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日別物量比率Rb.CheckedChanged
        If 日別物量比率Rb.Checked = False Then : 全出荷日別集計() : Exit Sub : End If

        Dim 比率 As Double = 0
        With 出荷データ_日別全出荷集計Dgv
            For Tera計算k1.j = 1 To .ColumnCount - 1
                比率 = CDbl(出荷データ_全出荷集計1Dgv.Item(Tera計算k1.j, 0).Value)
                For Tera計算k1.i = 0 To .RowCount - 2
                    .Item(Tera計算k1.j, Tera計算k1.i).Value = (.Item(Tera計算k1.j, Tera計算k1.i).Value / 比率) * 100
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Sorts three grids ascending by their first column and then unchecks the button, so it acts
    ''' like a one-shot button. The CheckedChanged raised by unchecking fails the If test and sorts
    ''' nothing.
    ''' </summary>
    Private Sub 正規表示にソートRb_CheckedChanged(sender As Object, e As EventArgs) Handles 正規表示にソートRb.CheckedChanged
        If 正規表示にソートRb.Checked = True Then
            出荷データ_ケース単位出荷集計Dgv.Sort(出荷データ_ケース単位出荷集計Dgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            出荷データ_バラ単位出荷集計Dgv.Sort(出荷データ_バラ単位出荷集計Dgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            稼働時間及びピーク物量Dgv.Sort(稼働時間及びピーク物量Dgv.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        End If
        正規表示にソートRb.Checked = False

    End Sub

    Private Sub 全計算開始Tb_Click(sender As Object, e As EventArgs) Handles 全計算開始Tb.Click
        ' The stock calculation needs a single day's volume, so the full-data entry is refused
        ' before any step runs.
        If 出荷日ComB.Text = "全データ" Then
            MsgBox("全データは選択不可、全データを見るときは「Tera計算２データ加工」で")
            Exit Sub
        End If
        Label385.Text = ""
        計算開始説明Tb.BackColor = Color.YellowGreen
        計算開始説明Tb.Text = "計算中！！"
        全計算開始()

        計算開始説明Tb.BackColor = Color.Yellow
        計算開始説明Tb.Text = "計算完了" & vbNewLine & vbNewLine & "Tera設定で計算" & vbNewLine & vbNewLine & "但し、Tera設定変更時は" & vbNewLine & "         変更項目を反映して再計算されました"
    End Sub

    ''' <summary>
    ''' The order is needed here: 全在庫アイテム数設定 writes the item-count text boxes that 在庫量計算 later
    ''' copies into the rank summary.
    ''' </summary>
    Private Sub 全計算開始()
        全在庫アイテム数設定()
        在庫量計算()
        入荷荷姿()
        入荷物量確定()
        入荷スペース計算()
        出荷スペース計算()
        出荷作業スペース計算()
        保管設備と平面積計算()
        物流スペース集計()
        建屋仕様設定_計算()
        敷地計算開始()
    End Sub

    Private Sub EIQデータ読込Bt_Click_1(sender As Object, e As EventArgs) Handles EIQデータ読込Bt.Click
        EIQデータ読込()
    End Sub
    ''' <summary>
    ''' Stops unless the total stock item count has already been filled in. Otherwise it copies
    ''' figures from row 0 of the overall shipment summary, and several boxes take the same column 2
    ''' value.
    ''' </summary>
    Private Sub EIQデータ読込()

        If 全在庫アイテム数Tb.Text = "" Then
            MessageBox.Show("全出荷データを先に処理してください")
            Exit Sub
        End If

        発送先数tb.Text = 出荷データ_全出荷集計1Dgv(1, 0).Value
        アイテム数tb.Text = 出荷データ_全出荷集計1Dgv(2, 0).Value
        出荷バラ数tb.Text = 出荷データ_全出荷集計1Dgv(5, 0).Value
        発送先件数tb.Text = 出荷データ_全出荷集計1Dgv(2, 0).Value
        Pic回数tb.Text = 出荷データ_全出荷集計1Dgv(2, 0).Value
        ケース出荷比率tb.Text = 出荷データ_全出荷集計1Dgv(2, 0).Value / 100
        在庫アイテム数tb.Text = 出荷データ_全出荷集計1Dgv(2, 0).Value
    End Sub

    ''' <summary>
    ''' The item count is recomputed before the ratio is checked. A ratio outside the range above
    ''' 100 up to 150 shows a message and skips the stock calculation, but the item-count boxes have
    ''' already been updated.
    ''' </summary>
    Private Sub 全在庫アイテム数設定Bt_Click(sender As Object, e As EventArgs) Handles 全在庫アイテム数設定Bt.Click
        全在庫アイテム数設定()

        If Tera計算k1.アイテム増分比率 <= 100 Then
            MsgBox("アイテム増分比率は100以上を設定してください")
            Exit Sub
        ElseIf Tera計算k1.アイテム増分比率 > 150 Then
            MsgBox("アイテム増分比率多過ぎるようです")
            Exit Sub
        End If
        在庫量計算()

    End Sub

    Private Sub 在庫量計算Bt_Click(sender As Object, e As EventArgs) Handles 在庫量計算Bt.Click
        在庫量計算()
    End Sub
    ''' <summary>
    ''' Stock items are the shipped items scaled by the growth ratio and truncated; for example,
    ''' 1234 × 120 / 100 = 1480.8 becomes 1480, which leaves 246 items with no shipment. Text that
    ''' cannot be converted to a number throws InvalidCastException.
    ''' </summary>
    Private Sub 全在庫アイテム数設定()
        Tera計算k1.アイテム増分比率 = アイテム増分比率Tb.Text
        出荷日数Tb.Text = Tera計算k1.全出荷日数
        Tera計算k1.全在庫アイテム数 = Int(Tera計算k1.全出荷アイテム数 * (Tera計算k1.アイテム増分比率 / 100))
        Tera計算k1.出荷無しアイテム数 = Tera計算k1.全在庫アイテム数 - Tera計算k1.全出荷アイテム数

        全出荷アイテム数Tb.Text = Tera計算k1.全出荷アイテム数
        全在庫アイテム数Tb.Text = Tera計算k1.全在庫アイテム数
        出荷無しアイテム数Tb.Text = Tera計算k1.出荷無しアイテム数

    End Sub

    ''' <summary>
    ''' Runs in this order: the stock-day settings, then the per-rank shipment summary, then the
    ''' stock volume estimate.
    ''' </summary>
    Private Sub 在庫量計算()
        設定在庫日数計算()
        出荷Iランク別集計Dgv作成()
        在庫物量推定Dgv作成()
    End Sub

    ''' <summary>
    ''' Fills the ship-date combo from the date list in T600 instead of the daily summary grid. The
    ''' data adapter opens and closes the connection itself during Fill.
    ''' </summary>
    Private Sub 全在庫アイテム数設定1()
        Dim con1 As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Tera計算k1.MyDB & ";")
        Dim cmd1 As OleDb.OleDbCommand = con1.CreateCommand
        Dim myDapter = New OleDb.OleDbDataAdapter(cmd1)
        Dim myTable = New DataTable

        cmd1.CommandText = "SELECT T600_全データ日数.出荷日 FROM T600_全データ日数;"
        myDapter.Fill(myTable)
        作業Dgv.DataSource = myTable

        With Me.出荷日ComB
            .Items.Clear()
            .Items.Add("全データ平均")
            .Items.Add("全データ")
            Dim データA As String = ""
            For Tera計算k1.i = 0 To 作業Dgv.RowCount - 2
                データA = 作業Dgv.Rows(Tera計算k1.i).Cells(0).Value
                .Items.Add(データA)
            Next
            .Text = "全データ平均"
        End With

    End Sub

    ''' <summary>
    ''' Computes the stock days for each of ranks A1, A2, B, C and D. The stable lower bound is
    ''' safety days plus Frz days. The stable operating days are the midpoint between that lower
    ''' bound and the maximum. The set days scale this by a percentage and truncate it to one
    ''' decimal.
    ''' </summary>
    Private Sub 設定在庫日数計算()
        Dim A1最大 As Double = I_A1最大在庫日数Tb.Text
        Dim A2最大 As Double = I_A2最大在庫日数Tb.Text
        Dim B最大 As Double = I_B最大在庫日数Tb.Text
        Dim C最大 As Double = I_C最大在庫日数Tb.Text
        Dim D最大 As Double = I_D最大在庫日数Tb.Text

        Dim A1安全 As Double = I_A1安全在庫日数Tb.Text
        Dim A2安全 As Double = I_A2安全在庫日数Tb.Text
        Dim B安全 As Double = I_B安全在庫日数Tb.Text
        Dim C安全 As Double = I_C安全在庫日数Tb.Text
        Dim D安全 As Double = I_D安全在庫日数Tb.Text

        Dim A1Frz As Double = I_A1_Frz在庫日数Tb.Text
        Dim A2Frz As Double = I_A2_Frz在庫日数Tb.Text
        Dim BFrz As Double = I_B_Frz在庫日数Tb.Text
        Dim CFrz As Double = I_C_Frz在庫日数Tb.Text
        Dim DFrz As Double = I_D_Frz在庫日数Tb.Text

        Dim A1安定下限 = A1安全 + A1Frz
        Dim A2安定下限 = A2安全 + A2Frz
        Dim B安定下限 = B安全 + BFrz
        Dim C安定下限 = C安全 + CFrz
        Dim D安定下限 = D安全 + DFrz

        Dim A1最大から安定下限 = A1最大 - A1安定下限
        Dim A2最大から安定下限 = A2最大 - A2安定下限
        Dim B最大から安定下限 = B最大 - B安定下限
        Dim C最大から安定下限 = C最大 - C安定下限
        Dim D最大から安定下限 = D最大 - D安定下限
        ' Worked example: with a maximum of 10, safety of 2 and Frz of 1, the lower bound is 3 and
        ' the stable value is 3 + (10 - 3) / 2 = 6.5.
        Dim A1安定運用日数 = A1安定下限 + (A1最大から安定下限 / 2)
        Dim A2安定運用日数 = A2安定下限 + (A2最大から安定下限 / 2)
        Dim B安定運用日数 = B安定下限 + (B最大から安定下限 / 2)
        Dim C安定運用日数 = C安定下限 + (C最大から安定下限 / 2)
        Dim D安定運用日数 = D安定下限 + (D最大から安定下限 / 2)

        I_A1安定運用時在庫日数Tb.Text = A1安定運用日数
        I_A2安定運用時在庫日数Tb.Text = A2安定運用日数
        I_B安定運用時在庫日数Tb.Text = B安定運用日数
        I_C安定運用時在庫日数Tb.Text = C安定運用日数
        I_D安定運用時在庫日数Tb.Text = D安定運用日数
        Dim 慣れ As Double = 安定運用時在庫の倍率Tb.Text
        ' Continuing the example, at 90%: 6.5 × 90 / 100 = 5.85, times 10 is 58.5, Int gives 58,
        ' and dividing by 10 gives 5.8.
        Dim A1設定日数 = Int(A1安定運用日数 * 慣れ / 100 * 10) / 10
        Dim A2設定日数 = Int(A2安定運用日数 * 慣れ / 100 * 10) / 10
        Dim B設定日数 = Int(B安定運用日数 * 慣れ / 100 * 10) / 10
        Dim C設定日数 = Int(C安定運用日数 * 慣れ / 100 * 10) / 10
        Dim D設定日数 = Int(D安定運用日数 * 慣れ / 100 * 10) / 10
        I_A1設定在庫日数Tb.Text = A1設定日数
        I_A2設定在庫日数Tb.Text = A2設定日数
        I_B設定在庫日数Tb.Text = B設定日数
        I_C設定在庫日数Tb.Text = C設定日数
        I_D設定在庫日数Tb.Text = D設定日数
    End Sub

    Private Sub 在庫物量推定Dgv表示()
        在庫物量推定Dgv作成()

    End Sub

    Private Sub 出荷Iランク別集計Dgv作成()
        Tera計算k1.出荷日 = 出荷日ComB.Text
        在庫量推定_出荷日Tb.Text = Tera計算k1.出荷日

        ' The full-data entry takes its day count from column 0 of the overall summary, and every
        ' other selection counts as one day.
        If 出荷日ComB.Text = "全データ" Then
            出荷日数Tb.Text = 出荷データ_全出荷集計1Dgv(0, 0).Value
            在庫計算データ内容Tb.Text = "  全データ確認の為出力（在庫計算不可）"

        Else
            出荷日数Tb.Text = 1
            在庫計算データ内容Tb.Text = "  １日分物量 在庫計算可）"

        End If

        ' If no radio button is checked, Tera計算k1.Dgv keeps whatever grid it pointed to before.
        If 在庫推定_全出荷Rb.Checked = True Then
            Tera計算k1.Dgv = TA10_ケースバラデータIQDgv
            在庫推定_ケースバラ区分L.Text = "全出荷（ケース+バラ）"
        End If
        If 在庫推定_ケース出荷Rb.Checked = True Then
            Tera計算k1.Dgv = TA20_ケースデータIQDgv
            在庫推定_ケースバラ区分L.Text = "ケース出荷分"
        End If
        If 在庫推定_バラ出荷Rb.Checked = True Then
            Tera計算k1.Dgv = TA30_バラデータIQDgv
            在庫推定_ケースバラ区分L.Text = "バラ出荷分"
        End If

        With Me.出荷Iランク別集計Dgv

            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim Margin As New DataGridViewCellStyle
            Dim h1ス As New DataGridViewCellStyle
            Dim h0ス As New DataGridViewCellStyle
            Dim hOス As New DataGridViewCellStyle
            Dim hNs As New DataGridViewCellStyle
            Margin.Alignment = DataGridViewContentAlignment.MiddleCenter
            h1ス.Alignment = DataGridViewContentAlignment.BottomRight
            h0ス.Alignment = DataGridViewContentAlignment.BottomRight
            h0ス.Format = "N0"
            hOス.Alignment = DataGridViewContentAlignment.BottomLeft

            ' Builds eight unnamed columns. The first is 80 wide and centred for labels, and the
            ' rest are 60 wide and formatted with thousands separators (N0).
            For Tera計算k1.j = 0 To 7
                .Columns.Add("test1", "")
                If Tera計算k1.j = 0 Then : .Columns(Tera計算k1.j).Width = 80 : .Columns(Tera計算k1.j).DefaultCellStyle = Margin
                Else : .Columns(Tera計算k1.j).Width = 60 : .Columns(Tera計算k1.j).DefaultCellStyle = h0ス
                End If
            Next
            ' Seven read-only rows: one header row and one row each for the six measures.
            For Tera計算k1.i = 0 To 6 : .Rows.Add() : .Rows(Tera計算k1.i).ReadOnly = True : Next
            .Item(0, 0).Value = "GPLIランク"
            .Item(1, 0).Value = "GPLI_A1"
            .Item(2, 0).Value = "GPLI_A2"
            .Item(3, 0).Value = "GPLI_B"
            .Item(4, 0).Value = "GPLI_C"
            .Item(5, 0).Value = "GPLI_D"
            .Item(6, 0).Value = "出荷無し"
            .Item(7, 0).Value = "横計"

            .Item(0, 1).Value = "アイテム数"
            .Item(0, 2).Value = "出庫回数"
            .Item(0, 3).Value = "バラ数"
            .Item(0, 4).Value = "ケース換算"
            .Item(0, 5).Value = "PL換算"
            .Item(0, 6).Value = "容積換算"

            Dim Datai As Integer = 0

            ' Finds the first row for the selected date. If no row matches, Datai stays 0 and the
            ' first rows of the grid are used.
            For Tera計算k1.i = 0 To Tera計算k1.Dgv.RowCount - 2
                If Tera計算k1.出荷日 = Tera計算k1.Dgv.Item(0, Tera計算k1.i).Value Then
                    Datai = Tera計算k1.i
                    Exit For
                End If
            Next

            ' Source columns 2 to 7 become summary rows 1 to 6. The five rows starting at Datai
            ' fill rank columns 1 to 5 in the rank order set by the query, and column 7 collects
            ' the row total.
            For Tera計算k1.j = 2 To 7
                For Tera計算k1.i = 0 To 4
                    .Item(Tera計算k1.i + 1, Tera計算k1.j - 1).Value = Tera計算k1.Dgv.Item(Tera計算k1.j, Tera計算k1.i + Datai).Value
                    .Item(7, Tera計算k1.j - 1).Value += .Item(Tera計算k1.i + 1, Tera計算k1.j - 1).Value
                Next
            Next
            ' The no-shipment and total item counts come from the text boxes that 全在庫アイテム数設定
            ' fills, so that method has to run first.
            .Item(6, 1).Value = 出荷無しアイテム数Tb.Text
            .Item(7, 1).Value = 全在庫アイテム数Tb.Text
        End With
    End Sub

End Class
