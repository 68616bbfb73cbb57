' Builds two read-only grids on the form that turn per-rank shipment and inventory figures into an
' inbound packing unit and inbound volumes. 入荷荷姿 or 入荷荷姿1 fills 入荷荷姿Dgv from 出荷Iランク別集計Dgv and
' 在庫物量推定Dgv, both of which must already hold data. They derive items per day, then per-item
' pallet, case, piece and volume ratios for rank columns 1 to 5, and label each rank PL, case or
' piece in row 22. 入荷物量確定 runs afterwards and reads fixed rows of 入荷荷姿Dgv. It sums those rows by
' unit into 入荷量計算Dgv, scaled by the percentage in 入荷量倍率Tb.
Partial Public Class 配送センター規模計算_改5From
    Inherits System.Windows.Forms.Form

#Region "入荷荷姿"
    ''' <summary>
    ''' Rebuilds 入荷荷姿Dgv from scratch on each call, so earlier contents are always discarded. Stock
    ''' days come from rows 4 to 6 of 在庫物量推定Dgv.
    ''' </summary>
    Private Sub 入荷荷姿()

        ' The copy loop below reads MyDgv1, so it must point at the rank summary grid before that
        ' loop runs.
        Tera計算k1.MyDgv1 = 出荷Iランク別集計Dgv
        Dim 出荷日数 As Integer = CInt(出荷日数Tb.Text)

        With 入荷荷姿Dgv

            .Columns.Clear()
            .Rows.Clear()

#Region "入荷荷姿計算 Dgvに貼り付け"

            Dim k_1 As New DataGridViewCellStyle()
            Dim k_2 As New DataGridViewCellStyle()
            Dim k_3 As New DataGridViewCellStyle()
            Dim k_5 As New DataGridViewCellStyle()
            Dim k_6 As New DataGridViewCellStyle()

            .RowHeadersVisible = False
            .ColumnHeadersVisible = False  '列名の非表示

            .AllowUserToAddRows = False    '行追加の禁止

            k_1.Alignment = DataGridViewContentAlignment.MiddleCenter
            k_2.Alignment = DataGridViewContentAlignment.BottomRight
            k_3.Alignment = DataGridViewContentAlignment.BottomRight
            k_3.Format = "N1"

            k_5.Alignment = DataGridViewContentAlignment.BottomLeft

            ' Column 0 holds row labels; columns 1 to 7 show numbers with one decimal place.
            For j = 0 To 7
                .Columns.Add("test1", "")
                If j = 0 Then
                    .Columns(j).Width = 140
                Else
                    .Columns(j).Width = 60
                    .Columns(j).DefaultCellStyle = k_3

                End If
            Next

            ' 23 rows cover indexes 0 to 22. Row 22 holds the unit label that 入荷物量確定 reads.
            For i = 0 To 22
                .Rows.Add()
                .Rows.Item(i).ReadOnly = True   '読み取り専用
            Next

            ' Copies label column 0 and rank columns 1 to 5 for rows 0 to 6. The source grid must
            ' have at least 6 columns and 7 rows.
            For j = 0 To 5
                For i = 0 To 6
                    .Item(j, i).Value = MyDgv1(j, i).Value
                Next
            Next

            .Item(6, 0).Value = "横計"


            ' Column 6 gets the sum of rank columns 1 to 5 for rows 1 to 6.
            For i = 1 To 6
                .Item(6, i).Value = .Item(1, i).Value + .Item(2, i).Value + .Item(3, i).Value + .Item(4, i).Value + .Item(5, i).Value
            Next

            ' Runs after the row totals, so the items without shipments raise only column 5 of row
            ' 1, not the column 6 total.
            .Item(5, 1).Value += 出荷無しアイテム数Tb.Text

            Dim j1 As Integer
            ' Every calculated row below is offset from 8. 入荷物量確定 hardcodes the resulting rows 12
            ' to 16 and 22, so changing this base breaks that method.
            j1 = 8

            .Item(0, j1).Value = "最大在庫日数"
            .Item(0, j1 + 1).Value = "変動しない在庫日数"

            For j = 1 To 5
                .Item(j, j1).Value = 在庫物量推定Dgv(j, 4).Value
                ' Fixed stock days are the sum of source rows 5 and 6.
                .Item(j, j1 + 1).Value = 在庫物量推定Dgv(j, 5).Value + 在庫物量推定Dgv(j, 6).Value

            Next

            .Item(0, j1 + 3).Value = "変動する在庫"
            For j = 1 To 5
                ' Row 11 is maximum days minus fixed days. It is the divisor for items per day, so
                ' equal source values give a zero divisor.
                .Item(j, j1 + 3).Value = .Item(j, j1).Value - .Item(j, j1 + 1).Value
            Next

            .Item(0, j1 + 4).Value = "アイテム数/日①"
            .Item(0, j1 + 5).Value = "バラ数/日②"
            .Item(0, j1 + 6).Value = "ケース換算/日③"
            .Item(0, j1 + 7).Value = "PL換算/日④"
            .Item(0, j1 + 8).Value = "容積換算/日⑤"

            .Item(0, j1 + 10).Value = "バラ数/ アイテム②/①"
            .Item(0, j1 + 11).Value = "ケース換算/ アイテム③/①"
            .Item(0, j1 + 12).Value = "PL換算/ アイテム④/①"
            .Item(0, j1 + 13).Value = "容積換算/ アイテム⑤/①"

            .Item(0, j1 + 14).Value = "入荷荷姿"
            For j = 1 To 5
                ' Items per day is the row 1 item count divided by row 11. For example, 300 items
                ' over 30 days gives 10.
                .Item(j, j1 + 4).Value = .Item(j, 1).Value / .Item(j, j1 + 3).Value
                ' Rows 13 to 16 take the copied rows 3 to 6 as they are. Only the item count is
                ' divided by days.
                .Item(j, j1 + 5).Value = .Item(j, 3).Value
                .Item(j, j1 + 6).Value = .Item(j, 4).Value
                .Item(j, j1 + 7).Value = .Item(j, 5).Value
                .Item(j, j1 + 8).Value = .Item(j, 6).Value
                ' Rows 18 to 21 are per-item ratios, each daily quantity divided by row 12.
                .Item(j, j1 + 10).Value = .Item(j, j1 + 5).Value / .Item(j, j1 + 4).Value
                .Item(j, j1 + 11).Value = .Item(j, j1 + 6).Value / .Item(j, j1 + 4).Value
                .Item(j, j1 + 12).Value = .Item(j, j1 + 7).Value / .Item(j, j1 + 4).Value
                .Item(j, j1 + 13).Value = .Item(j, j1 + 8).Value / .Item(j, j1 + 4).Value

                ' Pallet takes precedence over case. A PL ratio of 0.6 gives PL単位 even if the case
                ' ratio is higher. PL 0.3 with case 0.7 gives ケース単位, and both below 0.5 gives
                ' バラ単位.
                If .Item(j, j1 + 12).Value >= 0.5 Then
                    .Item(j, j1 + 14).Value = "PL単位"
                ElseIf .Item(j, j1 + 11).Value >= 0.5 Then
                    .Item(j, j1 + 14).Value = "ケース単位"
                Else
                    .Item(j, j1 + 14).Value = "バラ単位"
                End If



            Next
#End Region
            Dim i1, k2, k3 As Single
        End With
    End Sub

    ''' <summary>
    ''' Same layout and classification as 入荷荷姿, but with different row 0 and row 8 to 11 contents
    ''' and a different divisor row.
    ''' </summary>
    Private Sub 入荷荷姿1()

        Tera計算k1.MyDgv1 = 出荷Iランク別集計Dgv
        Dim 出荷日数 As Integer = CInt(出荷日数Tb.Text)
        With 入荷荷姿Dgv

            .Columns.Clear()
            .Rows.Clear()

#Region "入荷荷姿計算 Dgvに貼り付け"


            Dim k_1 As New DataGridViewCellStyle()
            Dim k_2 As New DataGridViewCellStyle()
            Dim k_3 As New DataGridViewCellStyle()
            Dim k_5 As New DataGridViewCellStyle()
            Dim k_6 As New DataGridViewCellStyle()


            .RowHeadersVisible = False
            .ColumnHeadersVisible = False  '列名の非表示

            .AllowUserToAddRows = False    '行追加の禁止

            k_1.Alignment = DataGridViewContentAlignment.MiddleCenter
            k_2.Alignment = DataGridViewContentAlignment.BottomRight
            k_3.Alignment = DataGridViewContentAlignment.BottomRight
            k_3.Format = "N1"

            k_5.Alignment = DataGridViewContentAlignment.BottomLeft

            For j = 0 To 7
                .Columns.Add("test1", "")
                If j = 0 Then
                    .Columns(j).Width = 140
                Else
                    .Columns(j).Width = 60
                    .Columns(j).DefaultCellStyle = k_3

                End If
            Next

            For i = 0 To 22
                .Rows.Add()
                .Rows.Item(i).ReadOnly = True   '読み取り専用
            Next

            For j = 0 To 5
                For i = 0 To 6
                    .Item(j, i).Value = MyDgv1(j, i).Value
                Next
            Next

            .Item(6, 0).Value = "横計"


            For i = 1 To 6
                .Item(6, i).Value = .Item(1, i).Value + .Item(2, i).Value + .Item(3, i).Value + .Item(4, i).Value + .Item(5, i).Value
            Next
            ' Overwrites the label copied into cell 0,0 with a caption built from the first cell
            ' of the full-shipment summary grid.
            .Item(0, 0).Value = "全GPLIランク " & 出荷データ_全出荷集計1Dgv(0, 0).Value & " 日分平均"
            .Item(5, 1).Value += 出荷無しアイテム数Tb.Text

            Dim j1 As Integer
            j1 = 8

            ' Starts at column 0, so the row labels for rows 8 and 9 come from source column 0.
            ' The values come from 在庫物量推定Dgv rows 6 and 10.
            For j = 0 To 5
                .Item(j, j1).Value = 在庫物量推定Dgv(j, 6).Value
                .Item(j, j1 + 1).Value = 在庫物量推定Dgv(j, 10).Value
            Next

            .Item(0, j1 + 3).Value = "入荷サイクル"
            For j = 1 To 5
                ' Row 11 here is row 8 minus row 9 and becomes the days divisor for items per day
                ' in row 12.
                .Item(j, j1 + 3).Value = .Item(j, j1).Value - .Item(j, j1 + 1).Value
            Next

            .Item(0, j1 + 4).Value = "アイテム数/日①"
            .Item(0, j1 + 5).Value = "バラ数/日②"
            .Item(0, j1 + 6).Value = "ケース換算/日③"
            .Item(0, j1 + 7).Value = "PL換算/日④"
            .Item(0, j1 + 8).Value = "容積換算/日⑤"

            .Item(0, j1 + 10).Value = "バラ数/ アイテム②/①"
            .Item(0, j1 + 11).Value = "ケース換算/ アイテム③/①"
            .Item(0, j1 + 12).Value = "PL換算/ アイテム④/①"
            .Item(0, j1 + 13).Value = "容積換算/ アイテム⑤/①"

            .Item(0, j1 + 14).Value = "入荷荷姿"
            For j = 1 To 5
                .Item(j, j1 + 4).Value = .Item(j, 1).Value / .Item(j, j1 + 3).Value
                .Item(j, j1 + 5).Value = .Item(j, 3).Value
                .Item(j, j1 + 6).Value = .Item(j, 4).Value
                .Item(j, j1 + 7).Value = .Item(j, 5).Value
                .Item(j, j1 + 8).Value = .Item(j, 6).Value
                .Item(j, j1 + 10).Value = .Item(j, j1 + 5).Value / .Item(j, j1 + 4).Value
                .Item(j, j1 + 11).Value = .Item(j, j1 + 6).Value / .Item(j, j1 + 4).Value
                .Item(j, j1 + 12).Value = .Item(j, j1 + 7).Value / .Item(j, j1 + 4).Value
                .Item(j, j1 + 13).Value = .Item(j, j1 + 8).Value / .Item(j, j1 + 4).Value

                If .Item(j, j1 + 12).Value >= 0.5 Then
                    .Item(j, j1 + 14).Value = "PL単位"
                ElseIf .Item(j, j1 + 11).Value >= 0.5 Then
                    .Item(j, j1 + 14).Value = "ケース単位"
                Else
                    .Item(j, j1 + 14).Value = "バラ単位"
                End If

            Next
#End Region
            Dim i1, k2, k3 As Single
        End With
    End Sub

#End Region

#Region "入荷物量確定"
    ''' <summary>
    ''' Totals the daily inbound figures of 入荷荷姿Dgv by the unit in its row 22, so one of the 入荷荷姿
    ''' methods must run first.
    ''' </summary>
    Private Sub 入荷物量確定()

        With 入荷量計算Dgv
            .Columns.Clear()
            .Rows.Clear()
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False  '列名の非表示

            .AllowUserToAddRows = False    '行追加の禁止

            ' Column 0 holds labels, columns 1 to 3 hold PL, case and piece, and column 4 holds
            ' the total.
            For j = 0 To 4
                .Columns.Add("test1", "")
                If j = 0 Then
                    .Columns(j).Width = 100
                Else
                    .Columns(j).Width = 60
                End If
            Next

            For i = 0 To 5
                .Rows.Add()
                .Rows.Item(i).ReadOnly = True   '読み取り専用
            Next
            Dim tokyu As New DataGridViewCellStyle
            Dim tokyu1 As New DataGridViewCellStyle()
            Dim tokyu2 As New DataGridViewCellStyle()
            Dim tokyu3 As New DataGridViewCellStyle()
            Dim Rtokyu As New DataGridViewCellStyle()

            tokyu.Alignment = DataGridViewContentAlignment.MiddleCenter
            tokyu1.Alignment = DataGridViewContentAlignment.BottomRight
            tokyu2.Alignment = DataGridViewContentAlignment.BottomRight
            tokyu2.Format = "N0"
            tokyu3.Alignment = DataGridViewContentAlignment.BottomLeft

            ' Every column shows whole numbers, so fractional sums display rounded even though the
            ' stored values keep their fractions.
            For j = 0 To 4
                .Columns(j).DefaultCellStyle = tokyu2
            Next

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

            For j = 1 To 5
                ' Each rank column adds to exactly one unit column, or to none if row 22 holds
                ' another value. Item count and volume always accumulate; only the matching
                ' pallet, case or piece row does too.
                If 入荷荷姿Dgv.Item(j, 22).Value = ("PL単位") Then
                    ' The multiplier is a percentage. A text of 120 gives 1.2, so 10 items per day
                    ' adds 12.
                    .Item(1, 1).Value += (入荷荷姿Dgv.Item(j, 12).Value) * (入荷量倍率Tb.Text / 100)
                    .Item(1, 4).Value += (入荷荷姿Dgv.Item(j, 15).Value) * (入荷量倍率Tb.Text / 100)
                    .Item(1, 5).Value += (入荷荷姿Dgv.Item(j, 16).Value) * (入荷量倍率Tb.Text / 100)
                ElseIf 入荷荷姿Dgv.Item(j, 22).Value = "ケース単位" Then
                    .Item(2, 1).Value += (入荷荷姿Dgv.Item(j, 12).Value) * (入荷量倍率Tb.Text / 100)
                    .Item(2, 3).Value += (入荷荷姿Dgv.Item(j, 14).Value) * (入荷量倍率Tb.Text / 100)
                    .Item(2, 5).Value += (入荷荷姿Dgv.Item(j, 16).Value) * (入荷量倍率Tb.Text / 100)
                ElseIf 入荷荷姿Dgv.Item(j, 22).Value = "バラ単位" Then
                    .Item(3, 1).Value += (入荷荷姿Dgv.Item(j, 12).Value) * (入荷量倍率Tb.Text / 100)
                    .Item(3, 2).Value += (入荷荷姿Dgv.Item(j, 13).Value) * (入荷量倍率Tb.Text / 100)
                    .Item(3, 5).Value += (入荷荷姿Dgv.Item(j, 16).Value) * (入荷量倍率Tb.Text / 100)
                End If
            Next

            ' Rows 1 to 5 of column 4 total columns 1 to 3. Cells left empty for a unit contribute
            ' 0 after rounding.
            For j = 1 To 3
                ' Each part is rounded half up before summing, so the total can differ from the
                ' rounded sum. For example, 1.4 in each of three columns totals 3, not 4.
                .Item(4, 1).Value += Int((.Item(j, 1).Value + 0.5))
                .Item(4, 2).Value += Int((.Item(j, 2).Value + 0.5))
                .Item(4, 3).Value += Int((.Item(j, 3).Value + 0.5))
                .Item(4, 4).Value += Int((.Item(j, 4).Value + 0.5))
                .Item(4, 5).Value += Int((.Item(j, 5).Value + 0.5))
            Next
        End With
    End Sub
#End Region

End Class
