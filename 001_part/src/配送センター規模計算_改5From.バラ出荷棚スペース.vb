' Sizes the piece-shipment shelf area for five item ranks, laid out as columns 3 to 7 of バラ棚集計1Dgv
' with a total in column 8. バラ出荷棚スペース計算 rebuilds that grid and copies the shipment day's per-rank
' item counts, volumes and pallet figures from TA30_バラデータIQDgv through Tera計算k1. It takes stock
' periods from 在庫物量推定Dgv, and per-shelf figures from text boxes chosen by each rank's flow-rack
' radio button. From these it derives shelf counts, storage volume, stock days and floor area row
' by row, and later rows read cells that earlier rows filled, so the blocks must keep their order.
' Results are split into flow-rack and medium-rack totals and written to result text boxes, and
' 出荷作業スペース計算の集計 runs last; a button handler separately reruns 検品梱包スペース計算.
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

    'バラ出荷棚面積計算
    Private Sub バラ出荷棚スペース計算()
        ' Running sum of the per-rank item counts in row 2, written to column 8 as that row's
        ' total.
        Dim 総横計 As Double = 0 '入庫点数の横計
        Dim myrow, myCol As Integer
        ' Points Tera計算k1 at the piece-data grid, so every later Tera計算k1.Dgv read in this method,
        ' including the shipment-day search, comes from that grid.
        Tera計算k1.Dgv = TA30_バラデータIQDgv
        With バラ棚集計1Dgv
            ' Columns and rows are cleared first so each run rebuilds the layout from nothing
            ' instead of appending to the previous result.
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .AllowUserToAddRows = False
            ' Nine columns: 0 is a narrow spacer, 1 holds small labels, 2 holds row captions, 3 to
            ' 7 hold the ranks A1, A2, B, C and D in that order, and 8 holds row totals.
            For myCol = 0 To 8
                .Columns.Add("test1", "")
                If myCol = 0 Then
                    .Columns(myCol).Width = 5
                ElseIf myCol = 2 Then
                    .Columns(myCol).Width = 100
                ElseIf myCol >= 3 And myCol <= 7 Then
                    .Columns(myCol).Width = 55
                ElseIf myCol = 8 Or myCol = 9 Then
                    .Columns(myCol).Width = 55
                Else
                    .Columns(myCol).Width = 60
                End If
            Next
            ' Thirty-one fixed read-only rows (0 to 30); every block below addresses them by
            ' literal index, so moving a block means changing each index that reads it.
            For myrow = 0 To 30
                .Rows.Add()
                .Rows(myrow).ReadOnly = True
            Next
            ' Freezing row 5 keeps it and the rows above it (rank labels, item counts, daily
            ' volumes and equipment names) in view when the grid scrolls vertically.
            .Rows(5).Frozen = True
            Dim スタイル中央 As New DataGridViewCellStyle
            Dim スタイルN2 As New DataGridViewCellStyle
            Dim スタイルN1 As New DataGridViewCellStyle
            Dim スタイル左 As New DataGridViewCellStyle
            スタイル中央.Alignment = DataGridViewContentAlignment.MiddleCenter
            スタイルN2.Alignment = DataGridViewContentAlignment.BottomRight
            スタイルN2.Format = "N2"
            スタイルN1.Alignment = DataGridViewContentAlignment.BottomRight
            スタイルN1.Format = "N1"
            スタイル左.Alignment = DataGridViewContentAlignment.BottomLeft
            総横計 = 0
            ' Converted with CDbl before anything else uses it, so a blank or non-numeric entry in
            ' the text box raises a conversion error at this point.
            Dim 出荷無しアイテム数Db As Double = CDbl(出荷無しアイテム数Tb.Text)
            .Item(1, 0).Value = "表示単位"
            .Item(2, 0).Value = "容積"
            .Item(2, 2).Value = "アイテム数"
            .Item(1, 2).Value = "出荷先数"
            ' Copies the value in column 1, row 8 of the source grid into the label column beside
            ' the 出荷先数 caption.
            .Item(1, 3).Value = Tera計算k1.Dgv(1, 8).Value
            .Item(2, 1).Value = "I_ランク"
            .Item(2, 3).Value = "I_ﾗﾝｸ容積計"
            Dim 出荷日行 As Integer = 0
            Dim 計 As Double
            ' Finds the first source row whose column 0 equals Tera計算k1.出荷日; the scan stops at
            ' RowCount - 2, leaving out the last row. If nothing matches, 出荷日行 stays 0, so the
            ' first five rows are used.
            For myrow = 0 To Tera計算k1.Dgv.RowCount - 2
                If Tera計算k1.出荷日 = Tera計算k1.Dgv(0, myrow).Value Then
                    出荷日行 = myrow
                    Exit For
                End If
            Next
            ' Reads five consecutive source rows starting at 出荷日行, one per rank, into columns 3 to
            ' 7. Source column 1 gives the rank label for row 1 and source column 2 the item count
            ' for row 2.
            For myrow = 0 To 4
                .Item(myrow + 3, 1).Value = Tera計算k1.Dgv(1, myrow + 出荷日行).Value
                If Not myrow > 3 Then
                    .Item(myrow + 3, 2).Value = Tera計算k1.Dgv(2, myrow + 出荷日行).Value
                Else
                    ' Only the fifth rank (D, column 7) gets 出荷無しアイテム数Db added, so items without
                    ' shipments are counted in D; e.g. 120 source items plus 30 entered gives 150.
                    .Item(myrow + 3, 2).Value = Tera計算k1.Dgv(2, myrow + 出荷日行).Value + 出荷無しアイテム数Db
                End If
                総横計 = 総横計 + .Item(myrow + 3, 2).Value
            Next
            .Item(8, 1).Value = "横計"
            .Item(8, 2).Value = 総横計
            計 = 0
            ' Row 3 takes source column 7 per rank: the daily volume that later scales stock
            ' volume and divides storage volume into stock days.
            For myrow = 0 To 4
                .Item(myrow + 3, 3).Value = Tera計算k1.Dgv(7, myrow + 出荷日行).Value
                計 = 計 + .Item(myrow + 3, 3).Value
            Next
            .Item(8, 3).Value = 計
            ' Row captions in column 2 for rows 5 to 19; rows 9 and 15 are left blank as
            ' separators.
            myCol = 2
            .Item(myCol, 5).Value = "設備名"
            .Item(myCol, 6).Value = "必要間口数"
            .Item(myCol, 7).Value = "全在庫期間"
            .Item(myCol, 8).Value = "全在庫容積"
            .Item(myCol, 9).Value = ""
            .Item(myCol, 10).Value = "バラ棚間口数/棚"
            .Item(myCol, 11).Value = "バラ棚容積/棚"
            .Item(myCol, 12).Value = "バラ棚棚必要台数"
            .Item(myCol, 13).Value = "バラ棚保管容積"
            .Item(myCol, 14).Value = "バラ棚在庫日数"
            .Item(myCol, 15).Value = ""
            .Item(myCol, 16).Value = "バラ棚当り面積"
            .Item(myCol, 17).Value = "バラ棚計算面積"
            .Item(myCol, 18).Value = "面積倍率%"
            .Item(myCol, 19).Value = "バラ棚必要面積"
            ' Each rank's radio button picks flow rack or medium rack. The same five checks repeat
            ' below to pick per-shelf inputs and to split rows 21 to 26, so all of them must stay
            ' in step.
            If A1フロー棚Rb.Checked Then
                .Item(3, 5).Value = "フロー棚"
            Else
                .Item(3, 5).Value = "中量棚"
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, 5).Value = "フロー棚"
            Else
                .Item(4, 5).Value = "中量棚"
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, 5).Value = "フロー棚"
            Else
                .Item(5, 5).Value = "中量棚"
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, 5).Value = "フロー棚"
            Else
                .Item(6, 5).Value = "中量棚"
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, 5).Value = "フロー棚"
            Else
                .Item(7, 5).Value = "中量棚"
            End If
            myrow = 6
            計 = 0
            ' Required frontage per rank equals its item count from row 2, one frontage per item.
            For myCol = 3 To 7
                .Item(myCol, myrow).Value = .Item(myCol, 2).Value
                計 = 計 + .Item(myCol, myrow).Value
            Next
            myrow = 7
            計 = 0
            For myCol = 3 To 7
                ' Stock period comes from row 9 of 在庫物量推定Dgv, whose columns 1 to 5 map to ranks A1
                ' to D through myCol - 2.
                .Item(myCol, myrow).Value = 在庫物量推定Dgv(myCol - 2, 9).Value
                計 = 計 + .Item(myCol, myrow).Value
            Next
            myrow = 8
            計 = 0
            For myCol = 3 To 7
                ' Total stock volume = daily volume (row 3) × stock period (row 7); e.g. 3 × 10 =
                ' 30, summed into column 8.
                .Item(myCol, myrow).Value = .Item(myCol, 3).Value * .Item(myCol, 7).Value
                計 = 計 + .Item(myCol, myrow).Value
            Next
            .Item(8, myrow).Value = 計
            myrow = 10
            ' Rows 10, 11, 16 and 18 store the text-box strings as they are; the arithmetic rows
            ' convert them through late-bound operators, so each selected box must hold a number.
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = A1フロー棚_棚当り計算間口数Tb.Text
            Else
                .Item(3, myrow).Value = A1中量棚_棚当り計算間口数Tb.Text
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = A2フロー棚_棚当り計算間口数Tb.Text
            Else
                .Item(4, myrow).Value = A2中量棚_棚当り計算間口数Tb.Text
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = Bフロー棚_棚当り計算間口数Tb.Text
            Else
                .Item(5, myrow).Value = B中量棚_棚当り計算間口数Tb.Text
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = Cフロー棚_棚当り計算間口数Tb.Text
            Else
                .Item(6, myrow).Value = C中量棚_棚当り計算間口数Tb.Text
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = Dフロー棚_棚当り計算間口数Tb.Text
            Else
                .Item(7, myrow).Value = D中量棚_棚当り計算間口数Tb.Text
            End If
            myrow = 11
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = A1フロー棚_棚当り計算容積Tb.Text
            Else
                .Item(3, myrow).Value = A1中量棚_棚当り計算容積Tb.Text
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = A2フロー棚_棚当り計算容積Tb.Text
            Else
                .Item(4, myrow).Value = A2中量棚_棚当り計算容積Tb.Text
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = Bフロー棚_棚当り計算容積Tb.Text
            Else
                .Item(5, myrow).Value = B中量棚_棚当り計算容積Tb.Text
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = Cフロー棚_棚当り計算容積Tb.Text
            Else
                .Item(6, myrow).Value = C中量棚_棚当り計算容積Tb.Text
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = Dフロー棚_棚当り計算容積Tb.Text
            Else
                .Item(7, myrow).Value = D中量棚_棚当り計算容積Tb.Text
            End If
            myrow = 12
            For myCol = 3 To 7
                ' Shelves needed = frontage ÷ frontage per shelf, left fractional rather than
                ' rounded up; e.g. 200 items at 20 per shelf gives 10, and 210 gives 10.5.
                .Item(myCol, myrow).Value = .Item(myCol, 6).Value / .Item(myCol, 10).Value
            Next
            myrow = 13
            For myCol = 3 To 7
                ' Storage volume = volume per shelf × shelves needed from row 12, so row 12 must
                ' already be filled; e.g. 1.5 × 10 = 15.
                .Item(myCol, myrow).Value = .Item(myCol, 11).Value * .Item(myCol, 12).Value
                ' Column 7 (rank D) storage volume is also copied to バラDランクバラ棚容積Tb as text.
                If myrow = 13 And myCol = 7 Then バラDランクバラ棚容積Tb.Text = CStr(.Item(myCol, myrow).Value)
            Next
            myrow = 14
            For myCol = 3 To 7
                ' Stock days = storage volume ÷ daily volume; 15 with a daily volume of 3 gives 5
                ' days, which row 29 later multiplies by daily pallets.
                .Item(myCol, myrow).Value = .Item(myCol, 13).Value / .Item(myCol, 3).Value
            Next
            myrow = 16
            計 = 0
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = A1フロー棚_棚当り平面積Tb.Text
            Else
                .Item(3, myrow).Value = A1中量棚_棚当り平面積Tb.Text
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = A2フロー棚_棚当り平面積Tb.Text
            Else
                .Item(4, myrow).Value = A2中量棚_棚当り平面積Tb.Text
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = Bフロー棚_棚当り平面積Tb.Text
            Else
                .Item(5, myrow).Value = B中量棚_棚当り平面積Tb.Text
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = Cフロー棚_棚当り平面積Tb.Text
            Else
                .Item(6, myrow).Value = C中量棚_棚当り平面積Tb.Text
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = Dフロー棚_棚当り平面積Tb.Text
            Else
                .Item(7, myrow).Value = D中量棚_棚当り平面積Tb.Text
            End If
            myrow = 17
            For myCol = 3 To 7
                ' Calculated area = area per shelf × shelves needed from row 12; e.g. 2 × 10 = 20.
                .Item(myCol, myrow).Value = .Item(myCol, 16).Value * .Item(myCol, 12).Value
            Next
            myrow = 18
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = A1フロー棚_面積倍率Tb.Text
            Else
                .Item(3, myrow).Value = A1中量棚_面積倍率Tb.Text
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = A2フロー棚_面積倍率Tb.Text
            Else
                .Item(4, myrow).Value = A2中量棚_面積倍率Tb.Text
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = Bフロー棚_面積倍率Tb.Text
            Else
                .Item(5, myrow).Value = B中量棚_面積倍率Tb.Text
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = Cフロー棚_面積倍率Tb.Text
            Else
                .Item(6, myrow).Value = C中量棚_面積倍率Tb.Text
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = Dフロー棚_面積倍率Tb.Text
            Else
                .Item(7, myrow).Value = D中量棚_面積倍率Tb.Text
            End If
            myrow = 19
            For myCol = 3 To 7
                ' Required area applies the percentage from row 18 as a factor: 20 with 150 gives
                ' 20 × 1.5 = 30.
                .Item(myCol, myrow).Value = .Item(myCol, 17).Value * (.Item(myCol, 18).Value / 100)
            Next
            myrow = 21
            計 = 0
            .Item(2, myrow).Value = "フロー棚面積"
            ' Rows 21 to 23 keep a rank's figure only when its flow-rack button is checked and put
            ' 0 otherwise; rows 24 to 26 do the opposite. Each rank therefore counts in exactly
            ' one group, and the two totals add up to the overall figure.
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = .Item(3, 19).Value
            Else
                .Item(3, myrow).Value = 0
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = .Item(4, 19).Value
            Else
                .Item(4, myrow).Value = 0
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = .Item(5, 19).Value
            Else
                .Item(5, myrow).Value = 0
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = .Item(6, 19).Value
            Else
                .Item(6, myrow).Value = 0
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = .Item(7, 19).Value
            Else
                .Item(7, myrow).Value = 0
            End If
            ' Column 8 total of flow-rack area, which is rounded for バラ単位出荷フロー棚面積Tb further down.
            For myCol = 3 To 7
                計 = 計 + .Item(myCol, myrow).Value
            Next
            .Item(8, myrow).Value = 計
            myrow = 22
            計 = 0
            .Item(2, myrow).Value = "フロー棚物量/日"
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = .Item(3, 3).Value
            Else
                .Item(3, myrow).Value = 0
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = .Item(4, 3).Value
            Else
                .Item(4, myrow).Value = 0
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = .Item(5, 3).Value
            Else
                .Item(5, myrow).Value = 0
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = .Item(6, 3).Value
            Else
                .Item(6, myrow).Value = 0
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = .Item(7, 3).Value
            Else
                .Item(7, myrow).Value = 0
            End If
            For myCol = 3 To 7
                計 = 計 + .Item(myCol, myrow).Value
            Next
            .Item(8, myrow).Value = 計
            myrow = 23
            計 = 0
            .Item(2, myrow).Value = "フロー棚保管容積"
            If A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = .Item(3, 13).Value
            Else
                .Item(3, myrow).Value = 0
            End If
            If A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = .Item(4, 13).Value
            Else
                .Item(4, myrow).Value = 0
            End If
            If Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = .Item(5, 13).Value
            Else
                .Item(5, myrow).Value = 0
            End If
            If Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = .Item(6, 13).Value
            Else
                .Item(6, myrow).Value = 0
            End If
            If Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = .Item(7, 13).Value
            Else
                .Item(7, myrow).Value = 0
            End If
            For myCol = 3 To 7
                計 = 計 + .Item(myCol, myrow).Value
            Next
            .Item(8, myrow).Value = 計
            myrow = 24
            計 = 0
            .Item(2, myrow).Value = "中量棚面積"
            If Not A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = .Item(3, 19).Value
            Else
                .Item(3, myrow).Value = 0
            End If
            If Not A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = .Item(4, 19).Value
            Else
                .Item(4, myrow).Value = 0
            End If
            If Not Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = .Item(5, 19).Value
            Else
                .Item(5, myrow).Value = 0
            End If
            If Not Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = .Item(6, 19).Value
            Else
                .Item(6, myrow).Value = 0
            End If
            If Not Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = .Item(7, 19).Value
            Else
                .Item(7, myrow).Value = 0
            End If
            For myCol = 3 To 7
                計 = 計 + .Item(myCol, myrow).Value
            Next
            .Item(8, myrow).Value = 計
            myrow = 25
            計 = 0
            .Item(2, myrow).Value = "中量棚物量/日"
            If Not A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = .Item(3, 3).Value
            Else
                .Item(3, myrow).Value = 0
            End If
            If Not A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = .Item(4, 3).Value
            Else
                .Item(4, myrow).Value = 0
            End If
            If Not Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = .Item(5, 3).Value
            Else
                .Item(5, myrow).Value = 0
            End If
            If Not Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = .Item(6, 3).Value
            Else
                .Item(6, myrow).Value = 0
            End If
            If Not Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = .Item(7, 3).Value
            Else
                .Item(7, myrow).Value = 0
            End If
            For myCol = 3 To 7
                計 = 計 + .Item(myCol, myrow).Value
            Next
            .Item(8, myrow).Value = 計
            myrow = 26
            計 = 0
            .Item(2, myrow).Value = "中量棚保管容積"
            If Not A1フロー棚Rb.Checked Then
                .Item(3, myrow).Value = .Item(3, 13).Value
            Else
                .Item(3, myrow).Value = 0
            End If
            If Not A2フロー棚Rb.Checked Then
                .Item(4, myrow).Value = .Item(4, 13).Value
            Else
                .Item(4, myrow).Value = 0
            End If
            If Not Bフロー棚Rb.Checked Then
                .Item(5, myrow).Value = .Item(5, 13).Value
            Else
                .Item(5, myrow).Value = 0
            End If
            If Not Cフロー棚Rb.Checked Then
                .Item(6, myrow).Value = .Item(6, 13).Value
            Else
                .Item(6, myrow).Value = 0
            End If
            If Not Dフロー棚Rb.Checked Then
                .Item(7, myrow).Value = .Item(7, 13).Value
            Else
                .Item(7, myrow).Value = 0
            End If
            For myCol = 3 To 7
                計 = 計 + .Item(myCol, myrow).Value
            Next
            ' After this total, the result boxes get area rounded half up to a whole number with
            ' Int(x + 0.5). Stock days are storage volume over daily volume, rounded to one
            ' decimal; e.g. 40 ÷ 6 = 6.666… gives Int(67.17) / 10 = 6.7.
            .Item(8, myrow).Value = 計
            バラ単位出荷フロー棚面積Tb.Text = CStr(Int(.Item(8, 21).Value + 0.5))
            計算結果表示_フロー棚在庫日数Tb.Text = CStr(Int(.Item(8, 23).Value / .Item(8, 22).Value * 10 + 0.5) / 10)
            バラ単位出荷中量棚面積Tb.Text = CStr(Int(.Item(8, 24).Value + 0.5))
            計算結果表示_中量棚在庫日数Tb.Text = CStr(Int(.Item(8, 26).Value / .Item(8, 25).Value * 10 + 0.5) / 10)
            myrow = 28
            計 = 0
            .Item(2, myrow).Value = "出荷PL換算/日"
            ' myrow is reused here as the rank index, which is why this loop writes row 28 by
            ' literal index instead of through myrow.
            For myrow = 0 To 4
                ' Row 28 takes source column 6, the daily pallet-equivalent per rank, from the
                ' same shipment-day rows as rows 1 to 3.
                .Item(myrow + 3, 28).Value = Tera計算k1.Dgv(6, myrow + 出荷日行).Value
                計 = 計 + .Item(myrow + 3, 28).Value
            Next
            .Item(8, 28).Value = 計
            myrow = 29
            計 = 0
            .Item(2, myrow).Value = "バラ棚在庫PL換算"
            For myCol = 3 To 7
                ' Stock pallets = daily pallets × stock days from row 14; e.g. 2 × 5 = 10, summed
                ' into column 8.
                .Item(myCol, myrow).Value = .Item(myCol, 28).Value * .Item(myCol, 14).Value
                計 = 計 + .Item(myCol, myrow).Value
            Next
            ' Every row of the grid is filled before the summary call after End With runs.
            .Item(8, myrow).Value = 計
        End With
        出荷作業スペース計算の集計()
    End Sub

    ''' <summary>
    ''' Reruns the inspection and packing space calculation; sender and e are not used.
    ''' </summary>
    Private Sub 検品梱包_再計算BtButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call 検品梱包スペース計算()
    End Sub

End Class
