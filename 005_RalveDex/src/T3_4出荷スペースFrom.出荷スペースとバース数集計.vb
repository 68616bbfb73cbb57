' Fills the shipping-space result grid by copying daily volumes, method shares and per-vehicle
' figures from three other grids and several input boxes. It then derives, for each of three
' shipping methods split into case, loose-container and loose-cardboard rows, the vehicles per
' day, peak vehicles per hour, dock minutes, berth counts and staging areas. Each derived column
' reads columns written earlier in the same pass, so the steps must run top to bottom. Rows 1 to 9
' are then totalled into row 10, and the berth and area totals are rounded up into 出荷バース数Tb and
' 出荷スペース面積Tb. The source grids must already hold their values when this runs, since fixed cells of
' them are read directly.
Partial Public Class T3_4出荷スペースFrom

    ''' <summary>
    ''' 配送センター規模計算_改5From の出荷スペースとバース数計算と同じ集計を、この画面のグリッドで行う
    ''' (出荷梱包計後の容積Dgv の物量、出荷段ボール計算Dgv と出荷コンテナ計算Dgv の車当たり値から)
    ''' </summary>
    Private Sub 出荷スペースとバース数集計()

        ' Cells are addressed as Item(column, row). Each column from 4 onward is one measure with
        ' its label in row 0, rows 1 to 9 are the nine method and category combinations, and row
        ' 10 holds totals. Columns 0 to 3 double as a side block for inputs and totals in the
        ' upper rows.
        With 出荷スペース計算結果Dgv

            ' Clearing the columns also empties the rows, so each call rebuilds the grid from
            ' nothing. The totals loop depends on this because it accumulates into row 10 with +=,
            ' and leftover values would be added again.
            .Columns.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False

            Dim dgvCellStyle1 As New DataGridViewCellStyle
            Dim dgvCellStyle2 As New DataGridViewCellStyle
            Dim dgvCellStyle3 As New DataGridViewCellStyle

            dgvCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvCellStyle2.Alignment = DataGridViewContentAlignment.MiddleRight
            dgvCellStyle2.Format = "N1"
            ' Only this three-decimal style is attached below, to every column. It affects numeric
            ' values only, so text labels show unchanged.
            dgvCellStyle3.Format = "N3"
            dgvCellStyle3.Alignment = DataGridViewContentAlignment.MiddleRight


            ' Indexes 0 to 23 reach the highest measure column written, 出荷スペース面積 in column 23.
            For T3_UtilitySoft.j = 0 To 23
                .Columns.Add("test1", "")
                .Columns(T3_UtilitySoft.j).DefaultCellStyle = dgvCellStyle3
                .Columns(T3_UtilitySoft.j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' Eleven read-only rows: the label row 0, nine data rows and the totals row 10.
            For T3_UtilitySoft.i = 0 To 10
                .Rows.Add()
                .Rows(T3_UtilitySoft.i).ReadOnly = True
            Next


            ' The side block shows the daily figures every later row is scaled from, all in row 3:
            ' case volume in column 0, loose container count in column 1 and loose cardboard
            ' volume in column 2.
            .Item(0, 0).Value = "物量＆出荷コンテナ数/日"
            .Item(0, 2).Value = "ケース単位物量m3"
            ' The container count is read from column 1, row 2 of 出荷梱包計後の容積Dgv, while both volumes
            ' come from its column 2.
            .Item(0, 3).Value = 出荷梱包計後の容積Dgv.Item(2, 1).Value
            .Item(1, 2).Value = "バラコンテナ数"
            .Item(1, 3).Value = 出荷梱包計後の容積Dgv.Item(1, 2).Value
            .Item(2, 2).Value = "バラ段ボール容積"
            .Item(2, 3).Value = 出荷梱包計後の容積Dgv.Item(2, 3).Value

            ' Work time and peak ratio are shown here as the entered text; the peak ratio is
            ' converted separately before the peak-hour column.
            .Item(0, 4).Value = "出荷作業時間"
            .Item(0, 5).Value = 出荷作業時間Tb.Text
            .Item(1, 4).Value = "ピーク時物量比%"
            .Item(1, 5).Value = 出荷ピーク物量比Tb.Text

            ' Rows 1 to 9 run methods 1, 2 and 3 in blocks of three, each ordered case, loose
            ' container, loose cardboard. So rows 1, 4, 7 are case rows, rows 2, 5, 8 container
            ' rows and rows 3, 6, 9 cardboard rows, a pattern every formula below follows.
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
            ' The method share is entered as a percentage and stored as a fraction, so 40 becomes
            ' 0.4. The text is converted implicitly, so a non-numeric entry throws here. All three
            ' rows of one method get the same share.
            .Item(6, 1).Value = 出荷方法1全体比Tb.Text / 100
            .Item(6, 2).Value = 出荷方法1全体比Tb.Text / 100
            .Item(6, 3).Value = 出荷方法1全体比Tb.Text / 100
            .Item(6, 4).Value = 出荷方法2全体比Tb.Text / 100
            .Item(6, 5).Value = 出荷方法2全体比Tb.Text / 100
            .Item(6, 6).Value = 出荷方法2全体比Tb.Text / 100
            .Item(6, 7).Value = 出荷方法3全体比Tb.Text / 100
            .Item(6, 8).Value = 出荷方法3全体比Tb.Text / 100
            .Item(6, 9).Value = 出荷方法3全体比Tb.Text / 100

            .Item(7, 0).Value = "容積m3"
            ' Volume applies only to case and cardboard rows: case rows scale the case volume,
            ' cardboard rows the loose cardboard volume. For example, 120 m3 of case volume with a
            ' 0.4 share gives 48 m3 in row 1. Container rows stay empty in this column.
            .Item(7, 1).Value = .Item(0, 3).Value * .Item(6, 1).Value
            .Item(7, 3).Value = .Item(2, 3).Value * .Item(6, 3).Value
            .Item(7, 4).Value = .Item(0, 3).Value * .Item(6, 4).Value
            .Item(7, 6).Value = .Item(2, 3).Value * .Item(6, 6).Value
            .Item(7, 7).Value = .Item(0, 3).Value * .Item(6, 7).Value
            .Item(7, 9).Value = .Item(2, 3).Value * .Item(6, 9).Value

            T3_UtilitySoft.j = 8
            .Item(8, 0).Value = "出荷コンテナ数"
            ' Container rows get a count instead of a volume: the daily loose container count
            ' times the method share.
            .Item(8, 2).Value = .Item(1, 3).Value * .Item(6, 2).Value
            .Item(8, 5).Value = .Item(1, 3).Value * .Item(6, 5).Value
            .Item(8, 8).Value = .Item(1, 3).Value * .Item(6, 8).Value


            T3_UtilitySoft.j = 9
            ' Truck type and equipment are copied as text for display; no formula below reads
            ' columns 9 or 10.
            .Item(T3_UtilitySoft.j, 0).Value = "トラック車種"
            .Item(T3_UtilitySoft.j, 1).Value = 出荷方法1トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 2).Value = 出荷方法1トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 3).Value = 出荷方法1トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 4).Value = 出荷方法2トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 5).Value = 出荷方法2トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 6).Value = 出荷方法2トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 7).Value = 出荷方法3トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 8).Value = 出荷方法3トラック車種Cb.Text
            .Item(T3_UtilitySoft.j, 9).Value = 出荷方法3トラック車種Cb.Text

            T3_UtilitySoft.j = 10
            .Item(T3_UtilitySoft.j, 0).Value = "輸送機器"
            .Item(T3_UtilitySoft.j, 1).Value = 出荷方法1輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 2).Value = 出荷方法1輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 3).Value = 出荷方法1輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 4).Value = 出荷方法2輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 5).Value = 出荷方法2輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 6).Value = 出荷方法2輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 7).Value = 出荷方法3輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 8).Value = 出荷方法3輸送機器Cb.Text
            .Item(T3_UtilitySoft.j, 9).Value = 出荷方法3輸送機器Cb.Text

            T3_UtilitySoft.j = 11
            .Item(T3_UtilitySoft.j, 0).Value = "計算容積/車"
            ' Per-vehicle capacity comes from column 4 of 出荷段ボール計算Dgv, whose row 1, 2 or 3 is the
            ' method number. The case and cardboard rows of one method therefore share the same
            ' capacity.
            .Item(T3_UtilitySoft.j, 1).Value = 出荷段ボール計算Dgv.Item(4, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = 出荷段ボール計算Dgv.Item(4, 1).Value
            .Item(T3_UtilitySoft.j, 4).Value = 出荷段ボール計算Dgv.Item(4, 2).Value
            .Item(T3_UtilitySoft.j, 6).Value = 出荷段ボール計算Dgv.Item(4, 2).Value
            .Item(T3_UtilitySoft.j, 7).Value = 出荷段ボール計算Dgv.Item(4, 3).Value
            .Item(T3_UtilitySoft.j, 9).Value = 出荷段ボール計算Dgv.Item(4, 3).Value

            T3_UtilitySoft.j = 12
            .Item(T3_UtilitySoft.j, 0).Value = "計算コンテナ数/車"
            ' Container rows take their per-vehicle container count from column 5 of 出荷コンテナ計算Dgv,
            ' again with the method number as the row.
            .Item(T3_UtilitySoft.j, 2).Value = 出荷コンテナ計算Dgv.Item(5, 1).Value
            .Item(T3_UtilitySoft.j, 5).Value = 出荷コンテナ計算Dgv.Item(5, 2).Value
            .Item(T3_UtilitySoft.j, 8).Value = 出荷コンテナ計算Dgv.Item(5, 3).Value

            T3_UtilitySoft.j = 13
            .Item(T3_UtilitySoft.j, 0).Value = "車台数/日"
            ' Vehicles per day divide the daily load by the per-vehicle capacity. Case and
            ' cardboard rows divide volume by volume, and container rows divide count by count.
            ' For example, 48 m3 at 12 m3 per vehicle gives 4 vehicles.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(7, 1).Value / .Item(11, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = .Item(7, 3).Value / .Item(11, 3).Value
            .Item(T3_UtilitySoft.j, 4).Value = .Item(7, 4).Value / .Item(11, 4).Value
            .Item(T3_UtilitySoft.j, 6).Value = .Item(7, 6).Value / .Item(11, 6).Value
            .Item(T3_UtilitySoft.j, 7).Value = .Item(7, 7).Value / .Item(11, 7).Value
            .Item(T3_UtilitySoft.j, 9).Value = .Item(7, 9).Value / .Item(11, 9).Value
            .Item(T3_UtilitySoft.j, 2).Value = .Item(8, 2).Value / .Item(12, 2).Value
            .Item(T3_UtilitySoft.j, 5).Value = .Item(8, 5).Value / .Item(12, 5).Value
            .Item(T3_UtilitySoft.j, 8).Value = .Item(8, 8).Value / .Item(12, 8).Value

            T3_UtilitySoft.j = 14
            ' The peak ratio is the share of a day's vehicles counted in the peak hour, entered as
            ' a percentage and converted to a fraction.
            Dim ピーク物量比 As Double = 出荷ピーク物量比Tb.Text / 100
            .Item(T3_UtilitySoft.j, 0).Value = "ピーク時台数/時"
            ' For example, 20 vehicles a day at 15% gives 3 vehicles in the peak hour.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(13, 1).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 3).Value = .Item(13, 3).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 4).Value = .Item(13, 4).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 6).Value = .Item(13, 6).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 7).Value = .Item(13, 7).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 9).Value = .Item(13, 9).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 2).Value = .Item(13, 2).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 5).Value = .Item(13, 5).Value * ピーク物量比
            .Item(T3_UtilitySoft.j, 8).Value = .Item(13, 8).Value * ピーク物量比

            T3_UtilitySoft.j = 15
            .Item(T3_UtilitySoft.j, 0).Value = "着床時間(分)"
            ' Dock minutes multiply peak vehicles per hour by the per-vehicle minutes in column 9
            ' of the matching source grid. Case and cardboard rows use the cardboard grid and
            ' container rows the container grid, with the method number as the row. For example, 3
            ' vehicles at 20 minutes gives 60 minutes.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(14, 1).Value * 出荷段ボール計算Dgv.Item(9, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = .Item(14, 3).Value * 出荷段ボール計算Dgv.Item(9, 1).Value
            .Item(T3_UtilitySoft.j, 4).Value = .Item(14, 4).Value * 出荷段ボール計算Dgv.Item(9, 2).Value
            .Item(T3_UtilitySoft.j, 6).Value = .Item(14, 6).Value * 出荷段ボール計算Dgv.Item(9, 2).Value
            .Item(T3_UtilitySoft.j, 7).Value = .Item(14, 7).Value * 出荷段ボール計算Dgv.Item(9, 3).Value
            .Item(T3_UtilitySoft.j, 9).Value = .Item(14, 9).Value * 出荷段ボール計算Dgv.Item(9, 3).Value
            .Item(T3_UtilitySoft.j, 2).Value = .Item(14, 2).Value * 出荷コンテナ計算Dgv.Item(9, 1).Value
            .Item(T3_UtilitySoft.j, 5).Value = .Item(14, 5).Value * 出荷コンテナ計算Dgv.Item(9, 2).Value
            .Item(T3_UtilitySoft.j, 8).Value = .Item(14, 8).Value * 出荷コンテナ計算Dgv.Item(9, 3).Value

            T3_UtilitySoft.j = 16
            .Item(T3_UtilitySoft.j, 0).Value = "バース数"
            ' Dividing the peak-hour dock minutes by the 60 minutes of that hour gives the berths
            ' kept busy at once, so 60 minutes gives 1.0 berth and 90 minutes gives 1.5. The
            ' fraction is kept here and only rounded up after totalling.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(15, 1).Value / 60
            .Item(T3_UtilitySoft.j, 3).Value = .Item(15, 3).Value / 60
            .Item(T3_UtilitySoft.j, 4).Value = .Item(15, 4).Value / 60
            .Item(T3_UtilitySoft.j, 6).Value = .Item(15, 6).Value / 60
            .Item(T3_UtilitySoft.j, 7).Value = .Item(15, 7).Value / 60
            .Item(T3_UtilitySoft.j, 9).Value = .Item(15, 9).Value / 60
            .Item(T3_UtilitySoft.j, 2).Value = .Item(15, 2).Value / 60
            .Item(T3_UtilitySoft.j, 5).Value = .Item(15, 5).Value / 60
            .Item(T3_UtilitySoft.j, 8).Value = .Item(15, 8).Value / 60


            T3_UtilitySoft.j = 18
            .Item(T3_UtilitySoft.j, 0).Value = "待機面積"
            ' Column 17 is left blank. The three area columns each scale peak vehicles per hour by
            ' a per-vehicle area from column 6, 7 or 8 of the matching source grid. They use the
            ' same method-to-row and category-to-grid choice as the dock minutes.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(14, 1).Value * 出荷段ボール計算Dgv.Item(6, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = .Item(14, 3).Value * 出荷段ボール計算Dgv.Item(6, 1).Value
            .Item(T3_UtilitySoft.j, 4).Value = .Item(14, 4).Value * 出荷段ボール計算Dgv.Item(6, 2).Value
            .Item(T3_UtilitySoft.j, 6).Value = .Item(14, 6).Value * 出荷段ボール計算Dgv.Item(6, 2).Value
            .Item(T3_UtilitySoft.j, 7).Value = .Item(14, 7).Value * 出荷段ボール計算Dgv.Item(6, 3).Value
            .Item(T3_UtilitySoft.j, 9).Value = .Item(14, 9).Value * 出荷段ボール計算Dgv.Item(6, 3).Value
            .Item(T3_UtilitySoft.j, 2).Value = .Item(14, 2).Value * 出荷コンテナ計算Dgv.Item(6, 1).Value
            .Item(T3_UtilitySoft.j, 5).Value = .Item(14, 5).Value * 出荷コンテナ計算Dgv.Item(6, 2).Value
            .Item(T3_UtilitySoft.j, 8).Value = .Item(14, 8).Value * 出荷コンテナ計算Dgv.Item(6, 3).Value


            T3_UtilitySoft.j = 19
            .Item(T3_UtilitySoft.j, 0).Value = "空輸送機器面積"
            ' Empty transport-equipment area uses column 7 of the source grids.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(14, 1).Value * 出荷段ボール計算Dgv.Item(7, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = .Item(14, 3).Value * 出荷段ボール計算Dgv.Item(7, 1).Value
            .Item(T3_UtilitySoft.j, 4).Value = .Item(14, 4).Value * 出荷段ボール計算Dgv.Item(7, 2).Value
            .Item(T3_UtilitySoft.j, 6).Value = .Item(14, 6).Value * 出荷段ボール計算Dgv.Item(7, 2).Value
            .Item(T3_UtilitySoft.j, 7).Value = .Item(14, 7).Value * 出荷段ボール計算Dgv.Item(7, 3).Value
            .Item(T3_UtilitySoft.j, 9).Value = .Item(14, 9).Value * 出荷段ボール計算Dgv.Item(7, 3).Value
            .Item(T3_UtilitySoft.j, 2).Value = .Item(14, 2).Value * 出荷コンテナ計算Dgv.Item(7, 1).Value
            .Item(T3_UtilitySoft.j, 5).Value = .Item(14, 5).Value * 出荷コンテナ計算Dgv.Item(7, 2).Value
            .Item(T3_UtilitySoft.j, 8).Value = .Item(14, 8).Value * 出荷コンテナ計算Dgv.Item(7, 3).Value

            T3_UtilitySoft.j = 20
            .Item(T3_UtilitySoft.j, 0).Value = "空コンテナ面積"
            ' Empty container area uses column 8; the cardboard grid supplies this figure for case
            ' and cardboard rows as well.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(14, 1).Value * 出荷段ボール計算Dgv.Item(8, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = .Item(14, 3).Value * 出荷段ボール計算Dgv.Item(8, 1).Value
            .Item(T3_UtilitySoft.j, 4).Value = .Item(14, 4).Value * 出荷段ボール計算Dgv.Item(8, 2).Value
            .Item(T3_UtilitySoft.j, 6).Value = .Item(14, 6).Value * 出荷段ボール計算Dgv.Item(8, 2).Value
            .Item(T3_UtilitySoft.j, 7).Value = .Item(14, 7).Value * 出荷段ボール計算Dgv.Item(8, 3).Value
            .Item(T3_UtilitySoft.j, 9).Value = .Item(14, 9).Value * 出荷段ボール計算Dgv.Item(8, 3).Value
            .Item(T3_UtilitySoft.j, 2).Value = .Item(14, 2).Value * 出荷コンテナ計算Dgv.Item(8, 1).Value
            .Item(T3_UtilitySoft.j, 5).Value = .Item(14, 5).Value * 出荷コンテナ計算Dgv.Item(8, 2).Value
            .Item(T3_UtilitySoft.j, 8).Value = .Item(14, 8).Value * 出荷コンテナ計算Dgv.Item(8, 3).Value

            T3_UtilitySoft.j = 21
            .Item(T3_UtilitySoft.j, 0).Value = "計算面積計"
            ' The computed area is the sum of the waiting, empty equipment and empty container
            ' areas for the row, before the factor is applied.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(18, 1).Value + .Item(19, 1).Value + .Item(20, 1).Value
            .Item(T3_UtilitySoft.j, 3).Value = .Item(18, 3).Value + .Item(19, 3).Value + .Item(20, 3).Value
            .Item(T3_UtilitySoft.j, 4).Value = .Item(18, 4).Value + .Item(19, 4).Value + .Item(20, 4).Value
            .Item(T3_UtilitySoft.j, 6).Value = .Item(18, 6).Value + .Item(19, 6).Value + .Item(20, 6).Value
            .Item(T3_UtilitySoft.j, 7).Value = .Item(18, 7).Value + .Item(19, 7).Value + .Item(20, 7).Value
            .Item(T3_UtilitySoft.j, 9).Value = .Item(18, 9).Value + .Item(19, 9).Value + .Item(20, 9).Value
            .Item(T3_UtilitySoft.j, 2).Value = .Item(18, 2).Value + .Item(19, 2).Value + .Item(20, 2).Value
            .Item(T3_UtilitySoft.j, 5).Value = .Item(18, 5).Value + .Item(19, 5).Value + .Item(20, 5).Value
            .Item(T3_UtilitySoft.j, 8).Value = .Item(18, 8).Value + .Item(19, 8).Value + .Item(20, 8).Value


            T3_UtilitySoft.j = 22
            ' The area factor is entered as a percentage, so 150 becomes 1.5. One value is shown
            ' in every data row and applies to all of them.
            Dim 面積倍率 As Double = 出荷面積倍率Tb.Text / 100
            .Item(T3_UtilitySoft.j, 0).Value = "面積倍率"
            .Item(T3_UtilitySoft.j, 1).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 3).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 4).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 6).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 7).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 9).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 2).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 5).Value = 面積倍率
            .Item(T3_UtilitySoft.j, 8).Value = 面積倍率


            'ここまでバース数計算
            '↓ここから出荷スペース面積計算

            T3_UtilitySoft.j = 23
            .Item(T3_UtilitySoft.j, 0).Value = "出荷スペース面積"
            ' Shipping space area is the computed area times the factor, so 40 m2 at 1.5 gives 60
            ' m2.
            .Item(T3_UtilitySoft.j, 1).Value = .Item(21, 1).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 3).Value = .Item(21, 3).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 4).Value = .Item(21, 4).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 6).Value = .Item(21, 6).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 7).Value = .Item(21, 7).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 9).Value = .Item(21, 9).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 2).Value = .Item(21, 2).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 5).Value = .Item(21, 5).Value * 面積倍率
            .Item(T3_UtilitySoft.j, 8).Value = .Item(21, 8).Value * 面積倍率

            ' Rows 1 to 9 are summed into row 10 for the vehicle, dock time, berth and area
            ' columns only, so columns 4 to 12 and 22 have no total. T3_UtilitySoft.i is left at 10 and
            ' T3_UtilitySoft.j at 23 afterwards.
            For T3_UtilitySoft.i = 1 To 9
                ' Row 10 cells start empty on each call. Visual Basic's late-bound addition treats
                ' that empty starting value as zero, so the first pass simply stores row 1's
                ' value.
                .Item(13, 10).Value += .Item(13, T3_UtilitySoft.i).Value
                .Item(14, 10).Value += .Item(14, T3_UtilitySoft.i).Value
                .Item(15, 10).Value += .Item(15, T3_UtilitySoft.i).Value
                .Item(16, 10).Value += .Item(16, T3_UtilitySoft.i).Value
                .Item(18, 10).Value += .Item(18, T3_UtilitySoft.i).Value
                .Item(19, 10).Value += .Item(19, T3_UtilitySoft.i).Value
                .Item(20, 10).Value += .Item(20, T3_UtilitySoft.i).Value
                .Item(21, 10).Value += .Item(21, T3_UtilitySoft.i).Value
                .Item(23, 10).Value += .Item(23, T3_UtilitySoft.i).Value
            Next



            ' The berth and space totals are echoed into the side block at row 8, columns 0 and 1,
            ' and the text-box updates below read them from there.
            .Item(0, 7).Value = "バース数計"
            .Item(1, 7).Value = "出荷スペース計"
            .Item(0, 8).Value = .Item(16, 10).Value
            ' The text boxes round these totals up with Int(x + 0.99999), so 3.2 berths become 4
            ' and 3.0 stays 3. A fraction below 0.00001 is dropped, so 3.000001 shows as 3.
            .Item(1, 8).Value = .Item(23, 10).Value

            出荷スペース面積Tb.Text = CStr(Int(.Item(1, 8).Value + 0.99999))
            出荷バース数Tb.Text = CStr(Int(.Item(0, 8).Value + 0.99999))

            ' Column widths are fitted after every cell is filled, so they size to the final
            ' contents, including the totals.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        End With
    End Sub

End Class
